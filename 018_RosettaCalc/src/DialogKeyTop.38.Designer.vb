Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx179 As System.Windows.Forms.Label
    Friend WithEvents LBxx178 As System.Windows.Forms.Label
    Friend WithEvents LBxx177 As System.Windows.Forms.Label
    Friend WithEvents LBxx176 As System.Windows.Forms.Label
    Friend WithEvents LBxx175 As System.Windows.Forms.Label
    Friend WithEvents LBxx174 As System.Windows.Forms.Label
    Friend WithEvents LBxx173 As System.Windows.Forms.Label
    Friend WithEvents LBxx172 As System.Windows.Forms.Label
    Friend WithEvents LBxx171 As System.Windows.Forms.Label
    Friend WithEvents LBxx170 As System.Windows.Forms.Label
    Friend WithEvents LBxx169 As System.Windows.Forms.Label
    Friend WithEvents LBxx168 As System.Windows.Forms.Label
    Friend WithEvents LBxx167 As System.Windows.Forms.Label
    Friend WithEvents LBxx166 As System.Windows.Forms.Label
    Friend WithEvents LBxx165 As System.Windows.Forms.Label
    Friend WithEvents LBxx164 As System.Windows.Forms.Label
    Friend WithEvents LBxx163 As System.Windows.Forms.Label
    Friend WithEvents LBxx162 As System.Windows.Forms.Label
    Friend WithEvents LBxx161 As System.Windows.Forms.Label
    Friend WithEvents LBxx160 As System.Windows.Forms.Label
    Friend WithEvents LBxx159 As System.Windows.Forms.Label
    Friend WithEvents LBxx158 As System.Windows.Forms.Label
    Friend WithEvents LBxx157 As System.Windows.Forms.Label
    Friend WithEvents LBxx156 As System.Windows.Forms.Label
    Friend WithEvents LBxx155 As System.Windows.Forms.Label
    Friend WithEvents LBxx154 As System.Windows.Forms.Label
    Friend WithEvents LBxx153 As System.Windows.Forms.Label
    Friend WithEvents LBxx152 As System.Windows.Forms.Label
    Friend WithEvents LBxx151 As System.Windows.Forms.Label
    Friend WithEvents LBxx150 As System.Windows.Forms.Label
    Friend WithEvents LBxx149 As System.Windows.Forms.Label
    Friend WithEvents LBxx148 As System.Windows.Forms.Label
    Friend WithEvents LBxx147 As System.Windows.Forms.Label
    Friend WithEvents LBxx146 As System.Windows.Forms.Label
    Friend WithEvents LBxx145 As System.Windows.Forms.Label
    Friend WithEvents LBxx144 As System.Windows.Forms.Label
    Friend WithEvents LBxx143 As System.Windows.Forms.Label
    Friend WithEvents LBxx142 As System.Windows.Forms.Label
    Friend WithEvents LBxx141 As System.Windows.Forms.Label
    Friend WithEvents LBxx140 As System.Windows.Forms.Label
    Friend WithEvents LBxx139 As System.Windows.Forms.Label
    Friend WithEvents LBxx138 As System.Windows.Forms.Label
    Friend WithEvents LBxx137 As System.Windows.Forms.Label
    Friend WithEvents LBxx136 As System.Windows.Forms.Label
End Class
