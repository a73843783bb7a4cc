Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx297 As System.Windows.Forms.Label
    Friend WithEvents LBxx296 As System.Windows.Forms.Label
    Friend WithEvents LBxx295 As System.Windows.Forms.Label
    Friend WithEvents LBxx294 As System.Windows.Forms.Label
    Friend WithEvents LBxx293 As System.Windows.Forms.Label
    Friend WithEvents LBxx292 As System.Windows.Forms.Label
    Friend WithEvents LBxx291 As System.Windows.Forms.Label
    Friend WithEvents LBxx290 As System.Windows.Forms.Label
    Friend WithEvents RBxx29 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx289 As System.Windows.Forms.Label
    Friend WithEvents LBxx288 As System.Windows.Forms.Label
    Friend WithEvents LBxx287 As System.Windows.Forms.Label
    Friend WithEvents LBxx286 As System.Windows.Forms.Label
    Friend WithEvents LBxx285 As System.Windows.Forms.Label
    Friend WithEvents LBxx284 As System.Windows.Forms.Label
    Friend WithEvents LBxx283 As System.Windows.Forms.Label
    Friend WithEvents LBxx282 As System.Windows.Forms.Label
    Friend WithEvents LBxx281 As System.Windows.Forms.Label
    Friend WithEvents LBxx280 As System.Windows.Forms.Label
    Friend WithEvents RBxx28 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx279 As System.Windows.Forms.Label
    Friend WithEvents LBxx278 As System.Windows.Forms.Label
    Friend WithEvents LBxx277 As System.Windows.Forms.Label
    Friend WithEvents LBxx276 As System.Windows.Forms.Label
    Friend WithEvents LBxx275 As System.Windows.Forms.Label
    Friend WithEvents LBxx274 As System.Windows.Forms.Label
    Friend WithEvents LBxx273 As System.Windows.Forms.Label
    Friend WithEvents LBxx272 As System.Windows.Forms.Label
    Friend WithEvents LBxx271 As System.Windows.Forms.Label
    Friend WithEvents LBxx270 As System.Windows.Forms.Label
    Friend WithEvents RBxx27 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx269 As System.Windows.Forms.Label
    Friend WithEvents LBxx268 As System.Windows.Forms.Label
    Friend WithEvents LBxx267 As System.Windows.Forms.Label
    Friend WithEvents LBxx266 As System.Windows.Forms.Label
    Friend WithEvents LBxx265 As System.Windows.Forms.Label
    Friend WithEvents LBxx264 As System.Windows.Forms.Label
    Friend WithEvents LBxx263 As System.Windows.Forms.Label
    Friend WithEvents LBxx262 As System.Windows.Forms.Label
    Friend WithEvents LBxx261 As System.Windows.Forms.Label
    Friend WithEvents LBxx259 As System.Windows.Forms.Label
    Friend WithEvents LBxx258 As System.Windows.Forms.Label
    Friend WithEvents LBxx257 As System.Windows.Forms.Label

End Class
