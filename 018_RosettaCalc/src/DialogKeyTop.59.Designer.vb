Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx435 As System.Windows.Forms.Label
    Friend WithEvents LBxx434 As System.Windows.Forms.Label
    Friend WithEvents LBxx433 As System.Windows.Forms.Label
    Friend WithEvents LBxx432 As System.Windows.Forms.Label
    Friend WithEvents LBxx431 As System.Windows.Forms.Label
    Friend WithEvents LBxx430 As System.Windows.Forms.Label
    Friend WithEvents LBxx450 As System.Windows.Forms.Label
    Friend WithEvents LBxx449 As System.Windows.Forms.Label
    Friend WithEvents LBxx448 As System.Windows.Forms.Label
    Friend WithEvents LBxx447 As System.Windows.Forms.Label
    Friend WithEvents LBxx446 As System.Windows.Forms.Label
    Friend WithEvents LBxx445 As System.Windows.Forms.Label
    Friend WithEvents LBxx444 As System.Windows.Forms.Label
    Friend WithEvents LBxx443 As System.Windows.Forms.Label
    Friend WithEvents LBxx442 As System.Windows.Forms.Label
    Friend WithEvents LBxx441 As System.Windows.Forms.Label
    Friend WithEvents LBxx460 As System.Windows.Forms.Label
    Friend WithEvents LBxx459 As System.Windows.Forms.Label
    Friend WithEvents LBxx458 As System.Windows.Forms.Label
    Friend WithEvents LBxx457 As System.Windows.Forms.Label
    Friend WithEvents LBxx456 As System.Windows.Forms.Label
    Friend WithEvents LBxx455 As System.Windows.Forms.Label
    Friend WithEvents LBxx454 As System.Windows.Forms.Label
    Friend WithEvents LBxx453 As System.Windows.Forms.Label
    Friend WithEvents LBxx452 As System.Windows.Forms.Label
    Friend WithEvents LBxx451 As System.Windows.Forms.Label
    Friend WithEvents LBxx470 As System.Windows.Forms.Label
    Friend WithEvents LBxx469 As System.Windows.Forms.Label
    Friend WithEvents LBxx468 As System.Windows.Forms.Label
    Friend WithEvents LBxx467 As System.Windows.Forms.Label
    Friend WithEvents LBxx466 As System.Windows.Forms.Label
    Friend WithEvents LBxx465 As System.Windows.Forms.Label
    Friend WithEvents LBxx464 As System.Windows.Forms.Label
    Friend WithEvents LBxx463 As System.Windows.Forms.Label
    Friend WithEvents LBxx462 As System.Windows.Forms.Label
    Friend WithEvents LBxx461 As System.Windows.Forms.Label
    Friend WithEvents RBxx48 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx480 As System.Windows.Forms.Label
    Friend WithEvents LBxx479 As System.Windows.Forms.Label
    Friend WithEvents LBxx478 As System.Windows.Forms.Label
    Friend WithEvents LBxx477 As System.Windows.Forms.Label
    Friend WithEvents LBxx476 As System.Windows.Forms.Label
    Friend WithEvents LBxx475 As System.Windows.Forms.Label
End Class
