Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL148 As System.Windows.Forms.Label
    Friend WithEvents LBxL149 As System.Windows.Forms.Label
    Friend WithEvents LBxL130 As System.Windows.Forms.Label
    Friend WithEvents LBxL131 As System.Windows.Forms.Label
    Friend WithEvents LBxL132 As System.Windows.Forms.Label
    Friend WithEvents LBxL133 As System.Windows.Forms.Label
    Friend WithEvents LBxL134 As System.Windows.Forms.Label
    Friend WithEvents LBxL135 As System.Windows.Forms.Label
    Friend WithEvents LBxL136 As System.Windows.Forms.Label
    Friend WithEvents LBxL137 As System.Windows.Forms.Label
    Friend WithEvents LBxL138 As System.Windows.Forms.Label
    Friend WithEvents LBxL139 As System.Windows.Forms.Label
    Friend WithEvents LBxL300 As System.Windows.Forms.Label
    Friend WithEvents LBxL301 As System.Windows.Forms.Label
    Friend WithEvents LBxL302 As System.Windows.Forms.Label
    Friend WithEvents LBxL303 As System.Windows.Forms.Label
    Friend WithEvents LBxL304 As System.Windows.Forms.Label
    Friend WithEvents LBxL305 As System.Windows.Forms.Label
    Friend WithEvents LBxL306 As System.Windows.Forms.Label
    Friend WithEvents LBxL307 As System.Windows.Forms.Label
    Friend WithEvents LBxL308 As System.Windows.Forms.Label
    Friend WithEvents LBxL309 As System.Windows.Forms.Label
    Friend WithEvents LBxL290 As System.Windows.Forms.Label
    Friend WithEvents LBxL291 As System.Windows.Forms.Label
    Friend WithEvents LBxL292 As System.Windows.Forms.Label
    Friend WithEvents LBxL293 As System.Windows.Forms.Label
    Friend WithEvents LBxL294 As System.Windows.Forms.Label
    Friend WithEvents LBxL295 As System.Windows.Forms.Label
    Friend WithEvents LBxL296 As System.Windows.Forms.Label
    Friend WithEvents LBxL297 As System.Windows.Forms.Label
    Friend WithEvents LBxL298 As System.Windows.Forms.Label
    Friend WithEvents LBxL299 As System.Windows.Forms.Label
    Friend WithEvents LBxL120 As System.Windows.Forms.Label
    Friend WithEvents LBxL121 As System.Windows.Forms.Label
    Friend WithEvents LBxL122 As System.Windows.Forms.Label
    Friend WithEvents LBxL123 As System.Windows.Forms.Label
    Friend WithEvents LBxL124 As System.Windows.Forms.Label
    Friend WithEvents LBxL125 As System.Windows.Forms.Label
    Friend WithEvents LBxL126 As System.Windows.Forms.Label
    Friend WithEvents LBxL127 As System.Windows.Forms.Label
    Friend WithEvents LBxL128 As System.Windows.Forms.Label
    Friend WithEvents LBxL129 As System.Windows.Forms.Label
    Friend WithEvents LBxL110 As System.Windows.Forms.Label
    Friend WithEvents LBxL111 As System.Windows.Forms.Label
End Class
