Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL546 As System.Windows.Forms.Label
    Friend WithEvents LBxL545 As System.Windows.Forms.Label
    Friend WithEvents LBxL544 As System.Windows.Forms.Label
    Friend WithEvents LBxL543 As System.Windows.Forms.Label
    Friend WithEvents LBxL542 As System.Windows.Forms.Label
    Friend WithEvents LBxL541 As System.Windows.Forms.Label
    Friend WithEvents LBxL540 As System.Windows.Forms.Label
    Friend WithEvents RBxL55 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL54 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL529 As System.Windows.Forms.Label
    Friend WithEvents LBxL528 As System.Windows.Forms.Label
    Friend WithEvents LBxL527 As System.Windows.Forms.Label
    Friend WithEvents LBxL526 As System.Windows.Forms.Label
    Friend WithEvents LBxL525 As System.Windows.Forms.Label
    Friend WithEvents LBxL524 As System.Windows.Forms.Label
    Friend WithEvents LBxL523 As System.Windows.Forms.Label
    Friend WithEvents LBxL522 As System.Windows.Forms.Label
    Friend WithEvents LBxL521 As System.Windows.Forms.Label
    Friend WithEvents LBxL520 As System.Windows.Forms.Label
    Friend WithEvents LBxL519 As System.Windows.Forms.Label
    Friend WithEvents LBxL518 As System.Windows.Forms.Label
    Friend WithEvents LBxL517 As System.Windows.Forms.Label
    Friend WithEvents LBxL516 As System.Windows.Forms.Label
    Friend WithEvents LBxL515 As System.Windows.Forms.Label
    Friend WithEvents LBxL514 As System.Windows.Forms.Label
    Friend WithEvents LBxL513 As System.Windows.Forms.Label
    Friend WithEvents LBxL512 As System.Windows.Forms.Label
    Friend WithEvents LBxL511 As System.Windows.Forms.Label
    Friend WithEvents LBxL510 As System.Windows.Forms.Label
    Friend WithEvents LBxL539 As System.Windows.Forms.Label
    Friend WithEvents LBxL538 As System.Windows.Forms.Label
    Friend WithEvents LBxL537 As System.Windows.Forms.Label
    Friend WithEvents LBxL536 As System.Windows.Forms.Label
    Friend WithEvents LBxL535 As System.Windows.Forms.Label
    Friend WithEvents LBxL534 As System.Windows.Forms.Label
    Friend WithEvents LBxL533 As System.Windows.Forms.Label
    Friend WithEvents LBxL532 As System.Windows.Forms.Label
    Friend WithEvents LBxL531 As System.Windows.Forms.Label
    Friend WithEvents LBxL530 As System.Windows.Forms.Label
    Friend WithEvents LBxL509 As System.Windows.Forms.Label
    Friend WithEvents LBxL508 As System.Windows.Forms.Label
    Friend WithEvents LBxL507 As System.Windows.Forms.Label
    Friend WithEvents LBxL506 As System.Windows.Forms.Label
End Class
