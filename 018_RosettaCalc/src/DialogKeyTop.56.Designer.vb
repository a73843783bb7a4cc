Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL322 As System.Windows.Forms.Label
    Friend WithEvents LBxL323 As System.Windows.Forms.Label
    Friend WithEvents LBxL324 As System.Windows.Forms.Label
    Friend WithEvents LBxL325 As System.Windows.Forms.Label
    Friend WithEvents LBxL326 As System.Windows.Forms.Label
    Friend WithEvents LBxL327 As System.Windows.Forms.Label
    Friend WithEvents LBxL328 As System.Windows.Forms.Label
    Friend WithEvents LBxL329 As System.Windows.Forms.Label
    Friend WithEvents LBxL330 As System.Windows.Forms.Label
    Friend WithEvents LBxL331 As System.Windows.Forms.Label
    Friend WithEvents LBxL332 As System.Windows.Forms.Label
    Friend WithEvents LBxL333 As System.Windows.Forms.Label
    Friend WithEvents LBxL334 As System.Windows.Forms.Label
    Friend WithEvents LBxL335 As System.Windows.Forms.Label
    Friend WithEvents LBxL336 As System.Windows.Forms.Label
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
End Class
