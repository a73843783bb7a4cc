Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL505 As System.Windows.Forms.Label
    Friend WithEvents LBxL504 As System.Windows.Forms.Label
    Friend WithEvents LBxL503 As System.Windows.Forms.Label
    Friend WithEvents LBxL502 As System.Windows.Forms.Label
    Friend WithEvents LBxL501 As System.Windows.Forms.Label
    Friend WithEvents LBxL500 As System.Windows.Forms.Label
    Friend WithEvents RBxL52 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL51 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL53 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL50 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL479 As System.Windows.Forms.Label
    Friend WithEvents LBxL478 As System.Windows.Forms.Label
    Friend WithEvents LBxL477 As System.Windows.Forms.Label
    Friend WithEvents LBxL476 As System.Windows.Forms.Label
    Friend WithEvents LBxL475 As System.Windows.Forms.Label
    Friend WithEvents LBxL474 As System.Windows.Forms.Label
    Friend WithEvents LBxL473 As System.Windows.Forms.Label
    Friend WithEvents LBxL472 As System.Windows.Forms.Label
    Friend WithEvents LBxL471 As System.Windows.Forms.Label
    Friend WithEvents LBxL470 As System.Windows.Forms.Label
    Friend WithEvents RBxL47 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL499 As System.Windows.Forms.Label
    Friend WithEvents LBxL498 As System.Windows.Forms.Label
    Friend WithEvents LBxL497 As System.Windows.Forms.Label
    Friend WithEvents LBxL496 As System.Windows.Forms.Label
    Friend WithEvents LBxL495 As System.Windows.Forms.Label
    Friend WithEvents LBxL494 As System.Windows.Forms.Label
    Friend WithEvents LBxL493 As System.Windows.Forms.Label
    Friend WithEvents LBxL492 As System.Windows.Forms.Label
    Friend WithEvents LBxL491 As System.Windows.Forms.Label
    Friend WithEvents LBxL490 As System.Windows.Forms.Label
    Friend WithEvents RBxL49 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL409 As System.Windows.Forms.Label
    Friend WithEvents LBxL408 As System.Windows.Forms.Label
    Friend WithEvents LBxL407 As System.Windows.Forms.Label
    Friend WithEvents LBxL406 As System.Windows.Forms.Label
    Friend WithEvents LBxL405 As System.Windows.Forms.Label
    Friend WithEvents LBxL404 As System.Windows.Forms.Label
    Friend WithEvents LBxL403 As System.Windows.Forms.Label
    Friend WithEvents LBxL402 As System.Windows.Forms.Label
    Friend WithEvents LBxL401 As System.Windows.Forms.Label
    Friend WithEvents LBxL400 As System.Windows.Forms.Label
End Class
