Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBxx22 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx219 As System.Windows.Forms.Label
    Friend WithEvents LBxx218 As System.Windows.Forms.Label
    Friend WithEvents LBxx217 As System.Windows.Forms.Label
    Friend WithEvents LBxx216 As System.Windows.Forms.Label
    Friend WithEvents LBxx215 As System.Windows.Forms.Label
    Friend WithEvents LBxx214 As System.Windows.Forms.Label
    Friend WithEvents LBxx213 As System.Windows.Forms.Label
    Friend WithEvents LBxx212 As System.Windows.Forms.Label
    Friend WithEvents LBxx211 As System.Windows.Forms.Label
    Friend WithEvents LBxx210 As System.Windows.Forms.Label
    Friend WithEvents RBxx21 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx209 As System.Windows.Forms.Label
    Friend WithEvents LBxx208 As System.Windows.Forms.Label
    Friend WithEvents LBxx207 As System.Windows.Forms.Label
    Friend WithEvents LBxx206 As System.Windows.Forms.Label
    Friend WithEvents LBxx205 As System.Windows.Forms.Label
    Friend WithEvents LBxx204 As System.Windows.Forms.Label
    Friend WithEvents LBxx203 As System.Windows.Forms.Label
    Friend WithEvents LBxx202 As System.Windows.Forms.Label
    Friend WithEvents LBxx201 As System.Windows.Forms.Label
    Friend WithEvents LBxx200 As System.Windows.Forms.Label
    Friend WithEvents RBxx20 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx199 As System.Windows.Forms.Label
    Friend WithEvents LBxx198 As System.Windows.Forms.Label
    Friend WithEvents LBxx197 As System.Windows.Forms.Label
    Friend WithEvents LBxx196 As System.Windows.Forms.Label
    Friend WithEvents LBxx195 As System.Windows.Forms.Label
    Friend WithEvents LBxx194 As System.Windows.Forms.Label
    Friend WithEvents LBxx193 As System.Windows.Forms.Label
    Friend WithEvents LBxx192 As System.Windows.Forms.Label
    Friend WithEvents LBxx191 As System.Windows.Forms.Label
    Friend WithEvents LBxx190 As System.Windows.Forms.Label
    Friend WithEvents LBxx189 As System.Windows.Forms.Label
    Friend WithEvents LBxx188 As System.Windows.Forms.Label
    Friend WithEvents LBxx187 As System.Windows.Forms.Label
    Friend WithEvents LBxx186 As System.Windows.Forms.Label
    Friend WithEvents LBxx185 As System.Windows.Forms.Label
    Friend WithEvents LBxx184 As System.Windows.Forms.Label
    Friend WithEvents LBxx183 As System.Windows.Forms.Label
    Friend WithEvents LBxx182 As System.Windows.Forms.Label
    Friend WithEvents LBxx181 As System.Windows.Forms.Label
    Friend WithEvents LBxx180 As System.Windows.Forms.Label
End Class
