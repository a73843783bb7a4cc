Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx418 As System.Windows.Forms.Label
    Friend WithEvents LBxx417 As System.Windows.Forms.Label
    Friend WithEvents LBxx416 As System.Windows.Forms.Label
    Friend WithEvents LBxx415 As System.Windows.Forms.Label
    Friend WithEvents LBxx414 As System.Windows.Forms.Label
    Friend WithEvents LBxx413 As System.Windows.Forms.Label
    Friend WithEvents LBxx412 As System.Windows.Forms.Label
    Friend WithEvents LBxx411 As System.Windows.Forms.Label
    Friend WithEvents LBxx410 As System.Windows.Forms.Label
    Friend WithEvents RBxx41 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx409 As System.Windows.Forms.Label
    Friend WithEvents LBxx408 As System.Windows.Forms.Label
    Friend WithEvents LBxx407 As System.Windows.Forms.Label
    Friend WithEvents LBxx406 As System.Windows.Forms.Label
    Friend WithEvents LBxx405 As System.Windows.Forms.Label
    Friend WithEvents LBxx404 As System.Windows.Forms.Label
    Friend WithEvents LBxx403 As System.Windows.Forms.Label
    Friend WithEvents LBxx402 As System.Windows.Forms.Label
    Friend WithEvents LBxx401 As System.Windows.Forms.Label
    Friend WithEvents LBxx400 As System.Windows.Forms.Label
    Friend WithEvents RBxx40 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx42 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx429 As System.Windows.Forms.Label
    Friend WithEvents LBxx428 As System.Windows.Forms.Label
    Friend WithEvents LBxx427 As System.Windows.Forms.Label
    Friend WithEvents LBxx426 As System.Windows.Forms.Label
    Friend WithEvents LBxx425 As System.Windows.Forms.Label
    Friend WithEvents LBxx424 As System.Windows.Forms.Label
    Friend WithEvents LBxx423 As System.Windows.Forms.Label
    Friend WithEvents LBxx422 As System.Windows.Forms.Label
    Friend WithEvents LBxx421 As System.Windows.Forms.Label
    Friend WithEvents LBxx420 As System.Windows.Forms.Label
    Friend WithEvents RBxx43 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx47 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx46 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx45 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx44 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx440 As System.Windows.Forms.Label
    Friend WithEvents LBxx439 As System.Windows.Forms.Label
    Friend WithEvents LBxx438 As System.Windows.Forms.Label
    Friend WithEvents LBxx437 As System.Windows.Forms.Label
    Friend WithEvents LBxx436 As System.Windows.Forms.Label
End Class
