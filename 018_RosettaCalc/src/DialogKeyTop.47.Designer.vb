Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL421 As System.Windows.Forms.Label
    Friend WithEvents LBxL420 As System.Windows.Forms.Label
    Friend WithEvents RBxL42 As System.Windows.Forms.RadioButton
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
    Friend WithEvents LBxL379 As System.Windows.Forms.Label
    Friend WithEvents LBxL378 As System.Windows.Forms.Label
    Friend WithEvents LBxL377 As System.Windows.Forms.Label
    Friend WithEvents LBxL376 As System.Windows.Forms.Label
    Friend WithEvents LBxL375 As System.Windows.Forms.Label
    Friend WithEvents LBxL374 As System.Windows.Forms.Label
    Friend WithEvents LBxL373 As System.Windows.Forms.Label
    Friend WithEvents LBxL372 As System.Windows.Forms.Label
    Friend WithEvents LBxL371 As System.Windows.Forms.Label
    Friend WithEvents LBxL370 As System.Windows.Forms.Label
    Friend WithEvents RBxL37 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL369 As System.Windows.Forms.Label
    Friend WithEvents RBxL33 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL32 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL35 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL34 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL36 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL269 As System.Windows.Forms.Label
    Friend WithEvents LBxL268 As System.Windows.Forms.Label
    Friend WithEvents LBxL267 As System.Windows.Forms.Label
    Friend WithEvents LBxL266 As System.Windows.Forms.Label
    Friend WithEvents LBxL265 As System.Windows.Forms.Label
    Friend WithEvents LBxL264 As System.Windows.Forms.Label
    Friend WithEvents LBxL263 As System.Windows.Forms.Label
    Friend WithEvents LBxL262 As System.Windows.Forms.Label
    Friend WithEvents LBxL261 As System.Windows.Forms.Label
    Friend WithEvents LBxL260 As System.Windows.Forms.Label
End Class
