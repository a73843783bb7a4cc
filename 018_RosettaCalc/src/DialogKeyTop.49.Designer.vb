Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL314 As System.Windows.Forms.Label
    Friend WithEvents LBxL315 As System.Windows.Forms.Label
    Friend WithEvents LBxL316 As System.Windows.Forms.Label
    Friend WithEvents LBxL317 As System.Windows.Forms.Label
    Friend WithEvents LBxL318 As System.Windows.Forms.Label
    Friend WithEvents LBxL319 As System.Windows.Forms.Label
    Friend WithEvents LBxL170 As System.Windows.Forms.Label
    Friend WithEvents LBxL171 As System.Windows.Forms.Label
    Friend WithEvents LBxL172 As System.Windows.Forms.Label
    Friend WithEvents LBxL173 As System.Windows.Forms.Label
    Friend WithEvents LBxL174 As System.Windows.Forms.Label
    Friend WithEvents LBxL175 As System.Windows.Forms.Label
    Friend WithEvents LBxL176 As System.Windows.Forms.Label
    Friend WithEvents LBxL177 As System.Windows.Forms.Label
    Friend WithEvents LBxL178 As System.Windows.Forms.Label
    Friend WithEvents LBxL179 As System.Windows.Forms.Label
    Friend WithEvents LBxL160 As System.Windows.Forms.Label
    Friend WithEvents LBxL161 As System.Windows.Forms.Label
    Friend WithEvents LBxL162 As System.Windows.Forms.Label
    Friend WithEvents LBxL163 As System.Windows.Forms.Label
    Friend WithEvents LBxL164 As System.Windows.Forms.Label
    Friend WithEvents LBxL165 As System.Windows.Forms.Label
    Friend WithEvents LBxL166 As System.Windows.Forms.Label
    Friend WithEvents LBxL167 As System.Windows.Forms.Label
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
End Class
