Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx499 As System.Windows.Forms.Label
    Friend WithEvents LBxx498 As System.Windows.Forms.Label
    Friend WithEvents LBxx497 As System.Windows.Forms.Label
    Friend WithEvents LBxx496 As System.Windows.Forms.Label
    Friend WithEvents LBxx495 As System.Windows.Forms.Label
    Friend WithEvents LBxx494 As System.Windows.Forms.Label
    Friend WithEvents LBxx493 As System.Windows.Forms.Label
    Friend WithEvents LBxx492 As System.Windows.Forms.Label
    Friend WithEvents LBxx491 As System.Windows.Forms.Label
    Friend WithEvents LBxx510 As System.Windows.Forms.Label
    Friend WithEvents LBxx509 As System.Windows.Forms.Label
    Friend WithEvents LBxx508 As System.Windows.Forms.Label
    Friend WithEvents LBxx507 As System.Windows.Forms.Label
    Friend WithEvents LBxx506 As System.Windows.Forms.Label
    Friend WithEvents LBxx505 As System.Windows.Forms.Label
    Friend WithEvents LBxx504 As System.Windows.Forms.Label
    Friend WithEvents LBxx503 As System.Windows.Forms.Label
    Friend WithEvents LBxx502 As System.Windows.Forms.Label
    Friend WithEvents LBxx501 As System.Windows.Forms.Label
    Friend WithEvents LBxx530 As System.Windows.Forms.Label
    Friend WithEvents LBxx529 As System.Windows.Forms.Label
    Friend WithEvents LBxx528 As System.Windows.Forms.Label
    Friend WithEvents LBxx527 As System.Windows.Forms.Label
    Friend WithEvents LBxx526 As System.Windows.Forms.Label
    Friend WithEvents LBxx525 As System.Windows.Forms.Label
    Friend WithEvents LBxx524 As System.Windows.Forms.Label
    Friend WithEvents LBxx523 As System.Windows.Forms.Label
    Friend WithEvents LBxx522 As System.Windows.Forms.Label
    Friend WithEvents LBxx521 As System.Windows.Forms.Label
    Friend WithEvents LBxx520 As System.Windows.Forms.Label
    Friend WithEvents LBxx519 As System.Windows.Forms.Label
    Friend WithEvents LBxx518 As System.Windows.Forms.Label
    Friend WithEvents LBxx517 As System.Windows.Forms.Label
    Friend WithEvents LBxx516 As System.Windows.Forms.Label
    Friend WithEvents LBxx515 As System.Windows.Forms.Label
    Friend WithEvents LBxx514 As System.Windows.Forms.Label
    Friend WithEvents LBxx513 As System.Windows.Forms.Label
    Friend WithEvents LBxx512 As System.Windows.Forms.Label
    Friend WithEvents LBxx511 As System.Windows.Forms.Label
    Friend WithEvents LBxx540 As System.Windows.Forms.Label
    Friend WithEvents LBxx539 As System.Windows.Forms.Label
    Friend WithEvents LBxx538 As System.Windows.Forms.Label
    Friend WithEvents LBxx537 As System.Windows.Forms.Label
    Friend WithEvents LBxx536 As System.Windows.Forms.Label
End Class
