Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL388 As System.Windows.Forms.Label
    Friend WithEvents LBxL387 As System.Windows.Forms.Label
    Friend WithEvents LBxL386 As System.Windows.Forms.Label
    Friend WithEvents LBxL385 As System.Windows.Forms.Label
    Friend WithEvents LBxL384 As System.Windows.Forms.Label
    Friend WithEvents LBxL383 As System.Windows.Forms.Label
    Friend WithEvents LBxL382 As System.Windows.Forms.Label
    Friend WithEvents LBxL381 As System.Windows.Forms.Label
    Friend WithEvents LBxL380 As System.Windows.Forms.Label
    Friend WithEvents RBxL38 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL469 As System.Windows.Forms.Label
    Friend WithEvents LBxL468 As System.Windows.Forms.Label
    Friend WithEvents LBxL467 As System.Windows.Forms.Label
    Friend WithEvents LBxL466 As System.Windows.Forms.Label
    Friend WithEvents LBxL465 As System.Windows.Forms.Label
    Friend WithEvents LBxL464 As System.Windows.Forms.Label
    Friend WithEvents LBxL463 As System.Windows.Forms.Label
    Friend WithEvents LBxL462 As System.Windows.Forms.Label
    Friend WithEvents LBxL461 As System.Windows.Forms.Label
    Friend WithEvents LBxL460 As System.Windows.Forms.Label
    Friend WithEvents RBxL46 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL449 As System.Windows.Forms.Label
    Friend WithEvents LBxL448 As System.Windows.Forms.Label
    Friend WithEvents LBxL447 As System.Windows.Forms.Label
    Friend WithEvents LBxL446 As System.Windows.Forms.Label
    Friend WithEvents LBxL445 As System.Windows.Forms.Label
    Friend WithEvents LBxL444 As System.Windows.Forms.Label
    Friend WithEvents LBxL443 As System.Windows.Forms.Label
    Friend WithEvents LBxL442 As System.Windows.Forms.Label
    Friend WithEvents LBxL441 As System.Windows.Forms.Label
    Friend WithEvents LBxL440 As System.Windows.Forms.Label
    Friend WithEvents RBxL44 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL429 As System.Windows.Forms.Label
    Friend WithEvents LBxL428 As System.Windows.Forms.Label
    Friend WithEvents LBxL427 As System.Windows.Forms.Label
    Friend WithEvents LBxL426 As System.Windows.Forms.Label
    Friend WithEvents LBxL425 As System.Windows.Forms.Label
    Friend WithEvents LBxL424 As System.Windows.Forms.Label
    Friend WithEvents LBxL423 As System.Windows.Forms.Label
    Friend WithEvents LBxL422 As System.Windows.Forms.Label
    Friend WithEvents LBxL421 As System.Windows.Forms.Label
    Friend WithEvents LBxL420 As System.Windows.Forms.Label
    Friend WithEvents RBxL42 As System.Windows.Forms.RadioButton
End Class
