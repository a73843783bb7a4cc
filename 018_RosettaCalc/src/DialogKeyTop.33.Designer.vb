Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx374 As System.Windows.Forms.Label
    Friend WithEvents LBxx373 As System.Windows.Forms.Label
    Friend WithEvents LBxx372 As System.Windows.Forms.Label
    Friend WithEvents LBxx371 As System.Windows.Forms.Label
    Friend WithEvents LBxx370 As System.Windows.Forms.Label
    Friend WithEvents RBxx37 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx369 As System.Windows.Forms.Label
    Friend WithEvents LBxx368 As System.Windows.Forms.Label
    Friend WithEvents LBxx367 As System.Windows.Forms.Label
    Friend WithEvents LBxx366 As System.Windows.Forms.Label
    Friend WithEvents LBxx365 As System.Windows.Forms.Label
    Friend WithEvents LBxx364 As System.Windows.Forms.Label
    Friend WithEvents LBxx363 As System.Windows.Forms.Label
    Friend WithEvents LBxx362 As System.Windows.Forms.Label
    Friend WithEvents LBxx361 As System.Windows.Forms.Label
    Friend WithEvents LBxx360 As System.Windows.Forms.Label
    Friend WithEvents RBxx36 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx359 As System.Windows.Forms.Label
    Friend WithEvents LBxx358 As System.Windows.Forms.Label
    Friend WithEvents LBxx357 As System.Windows.Forms.Label
    Friend WithEvents LBxx356 As System.Windows.Forms.Label
    Friend WithEvents LBxx355 As System.Windows.Forms.Label
    Friend WithEvents LBxx354 As System.Windows.Forms.Label
    Friend WithEvents LBxx353 As System.Windows.Forms.Label
    Friend WithEvents LBxx352 As System.Windows.Forms.Label
    Friend WithEvents LBxx351 As System.Windows.Forms.Label
    Friend WithEvents LBxx350 As System.Windows.Forms.Label
    Friend WithEvents RBxx35 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx349 As System.Windows.Forms.Label
    Friend WithEvents LBxx348 As System.Windows.Forms.Label
    Friend WithEvents LBxx347 As System.Windows.Forms.Label
    Friend WithEvents LBxx346 As System.Windows.Forms.Label
    Friend WithEvents LBxx345 As System.Windows.Forms.Label
    Friend WithEvents LBxx344 As System.Windows.Forms.Label
    Friend WithEvents LBxx343 As System.Windows.Forms.Label
    Friend WithEvents LBxx342 As System.Windows.Forms.Label
    Friend WithEvents LBxx341 As System.Windows.Forms.Label
    Friend WithEvents LBxx339 As System.Windows.Forms.Label
    Friend WithEvents LBxx338 As System.Windows.Forms.Label
    Friend WithEvents LBxx337 As System.Windows.Forms.Label
    Friend WithEvents LBxx336 As System.Windows.Forms.Label
    Friend WithEvents LBxx335 As System.Windows.Forms.Label
    Friend WithEvents LBxx334 As System.Windows.Forms.Label
End Class
