Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx333 As System.Windows.Forms.Label
    Friend WithEvents LBxx332 As System.Windows.Forms.Label
    Friend WithEvents LBxx331 As System.Windows.Forms.Label
    Friend WithEvents LBxx329 As System.Windows.Forms.Label
    Friend WithEvents LBxx328 As System.Windows.Forms.Label
    Friend WithEvents LBxx327 As System.Windows.Forms.Label
    Friend WithEvents LBxx326 As System.Windows.Forms.Label
    Friend WithEvents LBxx325 As System.Windows.Forms.Label
    Friend WithEvents LBxx324 As System.Windows.Forms.Label
    Friend WithEvents LBxx323 As System.Windows.Forms.Label
    Friend WithEvents LBxx322 As System.Windows.Forms.Label
    Friend WithEvents LBxx321 As System.Windows.Forms.Label
    Friend WithEvents LBxx340 As System.Windows.Forms.Label
    Friend WithEvents LBxx330 As System.Windows.Forms.Label
    Friend WithEvents LBxx320 As System.Windows.Forms.Label
    Friend WithEvents RBxx34 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx33 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx32 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx319 As System.Windows.Forms.Label
    Friend WithEvents LBxx318 As System.Windows.Forms.Label
    Friend WithEvents LBxx317 As System.Windows.Forms.Label
    Friend WithEvents LBxx316 As System.Windows.Forms.Label
    Friend WithEvents LBxx315 As System.Windows.Forms.Label
    Friend WithEvents LBxx314 As System.Windows.Forms.Label
    Friend WithEvents LBxx313 As System.Windows.Forms.Label
    Friend WithEvents LBxx312 As System.Windows.Forms.Label
    Friend WithEvents LBxx311 As System.Windows.Forms.Label
    Friend WithEvents LBxx310 As System.Windows.Forms.Label
    Friend WithEvents LBxx309 As System.Windows.Forms.Label
    Friend WithEvents LBxx308 As System.Windows.Forms.Label
    Friend WithEvents LBxx307 As System.Windows.Forms.Label
    Friend WithEvents LBxx306 As System.Windows.Forms.Label
    Friend WithEvents LBxx305 As System.Windows.Forms.Label
    Friend WithEvents LBxx304 As System.Windows.Forms.Label
    Friend WithEvents LBxx303 As System.Windows.Forms.Label
    Friend WithEvents LBxx302 As System.Windows.Forms.Label
    Friend WithEvents LBxx301 As System.Windows.Forms.Label
    Friend WithEvents LBxx300 As System.Windows.Forms.Label
    Friend WithEvents RBxx31 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx30 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx299 As System.Windows.Forms.Label
    Friend WithEvents LBxx298 As System.Windows.Forms.Label
End Class
