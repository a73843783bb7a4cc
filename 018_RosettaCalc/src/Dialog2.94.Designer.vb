Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBcf03 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL569 As System.Windows.Forms.Label
    Friend WithEvents LBxL568 As System.Windows.Forms.Label
    Friend WithEvents LBxL567 As System.Windows.Forms.Label
    Friend WithEvents LBxL566 As System.Windows.Forms.Label
    Friend WithEvents LBxL565 As System.Windows.Forms.Label
    Friend WithEvents LBxL564 As System.Windows.Forms.Label
    Friend WithEvents LBxL563 As System.Windows.Forms.Label
    Friend WithEvents LBxL562 As System.Windows.Forms.Label
    Friend WithEvents LBxL561 As System.Windows.Forms.Label
    Friend WithEvents LBxL560 As System.Windows.Forms.Label
    Friend WithEvents RBxL56 As System.Windows.Forms.RadioButton
    Friend WithEvents BFx01 As System.Windows.Forms.Button
    Friend WithEvents BFx05 As System.Windows.Forms.Button
    Friend WithEvents BFx04 As System.Windows.Forms.Button
    Friend WithEvents BFx03 As System.Windows.Forms.Button
    Friend WithEvents BFx02 As System.Windows.Forms.Button
    Friend WithEvents BFn020 As System.Windows.Forms.Button
    Friend WithEvents BFnN5 As System.Windows.Forms.Button
    Friend WithEvents BFnN4 As System.Windows.Forms.Button
    Friend WithEvents BFnN3 As System.Windows.Forms.Button
    Friend WithEvents BFnN2 As System.Windows.Forms.Button
    Friend WithEvents BFnN1 As System.Windows.Forms.Button
    Friend WithEvents BFmk3 As System.Windows.Forms.Button
    Friend WithEvents BFmk2 As System.Windows.Forms.Button
    Friend WithEvents BFmk1 As System.Windows.Forms.Button
    Friend WithEvents BFmk0 As System.Windows.Forms.Button
    Friend WithEvents BFdra As System.Windows.Forms.Button
    Friend WithEvents BFary As System.Windows.Forms.Button
    Friend WithEvents BFbrh As System.Windows.Forms.Button
    Friend WithEvents BFcrd As System.Windows.Forms.Button
    Friend WithEvents BFaeg As System.Windows.Forms.Button
    Friend WithEvents BFrum As System.Windows.Forms.Button
    Friend WithEvents BFmay As System.Windows.Forms.Button
    Friend WithEvents BFetr As System.Windows.Forms.Button
    Friend WithEvents BFegy As System.Windows.Forms.Button
End Class
