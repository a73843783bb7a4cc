Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL439 As System.Windows.Forms.Label
    Friend WithEvents LBxL438 As System.Windows.Forms.Label
    Friend WithEvents LBxL437 As System.Windows.Forms.Label
    Friend WithEvents LBxL436 As System.Windows.Forms.Label
    Friend WithEvents LBxL435 As System.Windows.Forms.Label
    Friend WithEvents LBxL434 As System.Windows.Forms.Label
    Friend WithEvents LBxL433 As System.Windows.Forms.Label
    Friend WithEvents LBxL432 As System.Windows.Forms.Label
    Friend WithEvents LBxL431 As System.Windows.Forms.Label
    Friend WithEvents LBxL430 As System.Windows.Forms.Label
    Friend WithEvents RBxL43 As System.Windows.Forms.RadioButton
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
    Friend WithEvents LBxL479 As System.Windows.Forms.Label
    Friend WithEvents LBxL478 As System.Windows.Forms.Label
    Friend WithEvents LBxL477 As System.Windows.Forms.Label
    Friend WithEvents LBxL476 As System.Windows.Forms.Label
    Friend WithEvents LBxL475 As System.Windows.Forms.Label
    Friend WithEvents LBxL474 As System.Windows.Forms.Label
    Friend WithEvents LBxL473 As System.Windows.Forms.Label
    Friend WithEvents LBxL472 As System.Windows.Forms.Label
    Friend WithEvents LBxL471 As System.Windows.Forms.Label
    Friend WithEvents RBxL52 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL51 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL53 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL50 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL530 As System.Windows.Forms.Label
    Friend WithEvents LBxL509 As System.Windows.Forms.Label
    Friend WithEvents LBxL508 As System.Windows.Forms.Label
    Friend WithEvents LBxL507 As System.Windows.Forms.Label
    Friend WithEvents LBxL506 As System.Windows.Forms.Label

End Class
