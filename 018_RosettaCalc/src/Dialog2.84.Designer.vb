Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL337 As System.Windows.Forms.Label
    Friend WithEvents LBxL338 As System.Windows.Forms.Label
    Friend WithEvents LBxL339 As System.Windows.Forms.Label
    Friend WithEvents LBxL340 As System.Windows.Forms.Label
    Friend WithEvents LBxL341 As System.Windows.Forms.Label
    Friend WithEvents LBxL342 As System.Windows.Forms.Label
    Friend WithEvents LBxL343 As System.Windows.Forms.Label
    Friend WithEvents LBxL344 As System.Windows.Forms.Label
    Friend WithEvents LBxL345 As System.Windows.Forms.Label
    Friend WithEvents LBxL346 As System.Windows.Forms.Label
    Friend WithEvents LBxL347 As System.Windows.Forms.Label
    Friend WithEvents LBxL348 As System.Windows.Forms.Label
    Friend WithEvents LBxL349 As System.Windows.Forms.Label
    Friend WithEvents LBxL350 As System.Windows.Forms.Label
    Friend WithEvents LBxL351 As System.Windows.Forms.Label
    Friend WithEvents LBxL352 As System.Windows.Forms.Label
    Friend WithEvents LBxL353 As System.Windows.Forms.Label
    Friend WithEvents LBxL354 As System.Windows.Forms.Label
    Friend WithEvents LBxL355 As System.Windows.Forms.Label
    Friend WithEvents LBxL356 As System.Windows.Forms.Label
    Friend WithEvents LBxL357 As System.Windows.Forms.Label
    Friend WithEvents LBxL358 As System.Windows.Forms.Label
    Friend WithEvents LBxL359 As System.Windows.Forms.Label
    Friend WithEvents LBxL360 As System.Windows.Forms.Label
    Friend WithEvents LBxL361 As System.Windows.Forms.Label
    Friend WithEvents LBxL362 As System.Windows.Forms.Label
    Friend WithEvents LBxL363 As System.Windows.Forms.Label
    Friend WithEvents LBxL364 As System.Windows.Forms.Label
    Friend WithEvents LBxL365 As System.Windows.Forms.Label
    Friend WithEvents LBxL366 As System.Windows.Forms.Label
    Friend WithEvents LBxL367 As System.Windows.Forms.Label
    Friend WithEvents LBxL368 As System.Windows.Forms.Label
    Friend WithEvents LBnN5 As System.Windows.Forms.Label
    Friend WithEvents LBnN4 As System.Windows.Forms.Label
    Friend WithEvents LBnN3 As System.Windows.Forms.Label
    Friend WithEvents LBnN2 As System.Windows.Forms.Label
    Friend WithEvents LBnN1 As System.Windows.Forms.Label
    Friend WithEvents CBnN5 As System.Windows.Forms.CheckBox
    Friend WithEvents CBnN4 As System.Windows.Forms.CheckBox
    Friend WithEvents CBnN3 As System.Windows.Forms.CheckBox
    Friend WithEvents CBnN2 As System.Windows.Forms.CheckBox
    Friend WithEvents CBnN1 As System.Windows.Forms.CheckBox
    Friend WithEvents BAlev As System.Windows.Forms.Button
End Class
