Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL417 As System.Windows.Forms.Label
    Friend WithEvents LBxL416 As System.Windows.Forms.Label
    Friend WithEvents LBxL415 As System.Windows.Forms.Label
    Friend WithEvents LBxL414 As System.Windows.Forms.Label
    Friend WithEvents LBxL413 As System.Windows.Forms.Label
    Friend WithEvents LBxL412 As System.Windows.Forms.Label
    Friend WithEvents LBxL411 As System.Windows.Forms.Label
    Friend WithEvents LBxL410 As System.Windows.Forms.Label
    Friend WithEvents RBxL41 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL459 As System.Windows.Forms.Label
    Friend WithEvents LBxL458 As System.Windows.Forms.Label
    Friend WithEvents LBxL457 As System.Windows.Forms.Label
    Friend WithEvents LBxL456 As System.Windows.Forms.Label
    Friend WithEvents LBxL455 As System.Windows.Forms.Label
    Friend WithEvents LBxL454 As System.Windows.Forms.Label
    Friend WithEvents LBxL453 As System.Windows.Forms.Label
    Friend WithEvents LBxL452 As System.Windows.Forms.Label
    Friend WithEvents LBxL451 As System.Windows.Forms.Label
    Friend WithEvents LBxL450 As System.Windows.Forms.Label
    Friend WithEvents RBxL45 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL489 As System.Windows.Forms.Label
    Friend WithEvents LBxL488 As System.Windows.Forms.Label
    Friend WithEvents LBxL487 As System.Windows.Forms.Label
    Friend WithEvents LBxL486 As System.Windows.Forms.Label
    Friend WithEvents LBxL485 As System.Windows.Forms.Label
    Friend WithEvents LBxL484 As System.Windows.Forms.Label
    Friend WithEvents LBxL483 As System.Windows.Forms.Label
    Friend WithEvents LBxL482 As System.Windows.Forms.Label
    Friend WithEvents LBxL481 As System.Windows.Forms.Label
    Friend WithEvents LBxL480 As System.Windows.Forms.Label
    Friend WithEvents RBxL48 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL399 As System.Windows.Forms.Label
    Friend WithEvents LBxL398 As System.Windows.Forms.Label
    Friend WithEvents LBxL397 As System.Windows.Forms.Label
    Friend WithEvents LBxL396 As System.Windows.Forms.Label
    Friend WithEvents LBxL395 As System.Windows.Forms.Label
    Friend WithEvents LBxL394 As System.Windows.Forms.Label
    Friend WithEvents LBxL393 As System.Windows.Forms.Label
    Friend WithEvents LBxL392 As System.Windows.Forms.Label
    Friend WithEvents LBxL391 As System.Windows.Forms.Label
    Friend WithEvents LBxL390 As System.Windows.Forms.Label
    Friend WithEvents RBxL39 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL389 As System.Windows.Forms.Label
End Class
