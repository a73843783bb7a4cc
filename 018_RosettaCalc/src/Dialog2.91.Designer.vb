Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL505 As System.Windows.Forms.Label
    Friend WithEvents LBxL504 As System.Windows.Forms.Label
    Friend WithEvents LBxL503 As System.Windows.Forms.Label
    Friend WithEvents LBxL502 As System.Windows.Forms.Label
    Friend WithEvents LBxL501 As System.Windows.Forms.Label
    Friend WithEvents LBxL500 As System.Windows.Forms.Label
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
    Friend WithEvents LBxL559 As System.Windows.Forms.Label
    Friend WithEvents LBxL558 As System.Windows.Forms.Label
    Friend WithEvents LBxL557 As System.Windows.Forms.Label
    Friend WithEvents LBxL556 As System.Windows.Forms.Label
    Friend WithEvents LBxL555 As System.Windows.Forms.Label
    Friend WithEvents LBxL554 As System.Windows.Forms.Label
    Friend WithEvents LBxL553 As System.Windows.Forms.Label
    Friend WithEvents LBxL552 As System.Windows.Forms.Label
    Friend WithEvents LBxL551 As System.Windows.Forms.Label
End Class
