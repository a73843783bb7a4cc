Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx256 As System.Windows.Forms.Label
    Friend WithEvents LBxx255 As System.Windows.Forms.Label
    Friend WithEvents LBxx254 As System.Windows.Forms.Label
    Friend WithEvents LBxx253 As System.Windows.Forms.Label
    Friend WithEvents LBxx252 As System.Windows.Forms.Label
    Friend WithEvents LBxx251 As System.Windows.Forms.Label
    Friend WithEvents LBxx260 As System.Windows.Forms.Label
    Friend WithEvents LBxx250 As System.Windows.Forms.Label
    Friend WithEvents RBxx26 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx25 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx249 As System.Windows.Forms.Label
    Friend WithEvents LBxx248 As System.Windows.Forms.Label
    Friend WithEvents LBxx247 As System.Windows.Forms.Label
    Friend WithEvents LBxx246 As System.Windows.Forms.Label
    Friend WithEvents LBxx245 As System.Windows.Forms.Label
    Friend WithEvents LBxx244 As System.Windows.Forms.Label
    Friend WithEvents LBxx243 As System.Windows.Forms.Label
    Friend WithEvents LBxx242 As System.Windows.Forms.Label
    Friend WithEvents LBxx241 As System.Windows.Forms.Label
    Friend WithEvents LBxx239 As System.Windows.Forms.Label
    Friend WithEvents LBxx238 As System.Windows.Forms.Label
    Friend WithEvents LBxx237 As System.Windows.Forms.Label
    Friend WithEvents LBxx236 As System.Windows.Forms.Label
    Friend WithEvents LBxx235 As System.Windows.Forms.Label
    Friend WithEvents LBxx234 As System.Windows.Forms.Label
    Friend WithEvents LBxx233 As System.Windows.Forms.Label
    Friend WithEvents LBxx232 As System.Windows.Forms.Label
    Friend WithEvents LBxx231 As System.Windows.Forms.Label
    Friend WithEvents LBxx240 As System.Windows.Forms.Label
    Friend WithEvents LBxx230 As System.Windows.Forms.Label
    Friend WithEvents RBxx24 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx23 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx229 As System.Windows.Forms.Label
    Friend WithEvents LBxx228 As System.Windows.Forms.Label
    Friend WithEvents LBxx227 As System.Windows.Forms.Label
    Friend WithEvents LBxx226 As System.Windows.Forms.Label
    Friend WithEvents LBxx225 As System.Windows.Forms.Label
    Friend WithEvents LBxx224 As System.Windows.Forms.Label
    Friend WithEvents LBxx223 As System.Windows.Forms.Label
    Friend WithEvents LBxx222 As System.Windows.Forms.Label
    Friend WithEvents LBxx221 As System.Windows.Forms.Label
    Friend WithEvents LBxx220 As System.Windows.Forms.Label
End Class
