Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL168 As System.Windows.Forms.Label
    Friend WithEvents LBxL169 As System.Windows.Forms.Label
    Friend WithEvents LBxL150 As System.Windows.Forms.Label
    Friend WithEvents LBxL151 As System.Windows.Forms.Label
    Friend WithEvents LBxL152 As System.Windows.Forms.Label
    Friend WithEvents LBxL153 As System.Windows.Forms.Label
    Friend WithEvents LBxL154 As System.Windows.Forms.Label
    Friend WithEvents LBxL155 As System.Windows.Forms.Label
    Friend WithEvents LBxL156 As System.Windows.Forms.Label
    Friend WithEvents LBxL157 As System.Windows.Forms.Label
    Friend WithEvents LBxL158 As System.Windows.Forms.Label
    Friend WithEvents LBxL159 As System.Windows.Forms.Label
    Friend WithEvents LBxL140 As System.Windows.Forms.Label
    Friend WithEvents LBxL141 As System.Windows.Forms.Label
    Friend WithEvents LBxL142 As System.Windows.Forms.Label
    Friend WithEvents LBxL143 As System.Windows.Forms.Label
    Friend WithEvents LBxL144 As System.Windows.Forms.Label
    Friend WithEvents LBxL145 As System.Windows.Forms.Label
    Friend WithEvents LBxL146 As System.Windows.Forms.Label
    Friend WithEvents LBxL147 As System.Windows.Forms.Label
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
End Class
