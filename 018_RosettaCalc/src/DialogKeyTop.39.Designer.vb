Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx135 As System.Windows.Forms.Label
    Friend WithEvents LBxx134 As System.Windows.Forms.Label
    Friend WithEvents LBxx133 As System.Windows.Forms.Label
    Friend WithEvents LBxx132 As System.Windows.Forms.Label
    Friend WithEvents LBxx131 As System.Windows.Forms.Label
    Friend WithEvents LBxx130 As System.Windows.Forms.Label
    Friend WithEvents LBxx129 As System.Windows.Forms.Label
    Friend WithEvents LBxx128 As System.Windows.Forms.Label
    Friend WithEvents LBxx127 As System.Windows.Forms.Label
    Friend WithEvents LBxx126 As System.Windows.Forms.Label
    Friend WithEvents LBxx125 As System.Windows.Forms.Label
    Friend WithEvents LBxx124 As System.Windows.Forms.Label
    Friend WithEvents LBxx123 As System.Windows.Forms.Label
    Friend WithEvents LBxx122 As System.Windows.Forms.Label
    Friend WithEvents LBxx121 As System.Windows.Forms.Label
    Friend WithEvents LBxx120 As System.Windows.Forms.Label
    Friend WithEvents RBxx19 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx18 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx17 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx16 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx15 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx14 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx13 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx12 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx119 As System.Windows.Forms.Label
    Friend WithEvents LBxx118 As System.Windows.Forms.Label
    Friend WithEvents LBxx117 As System.Windows.Forms.Label
    Friend WithEvents LBxx116 As System.Windows.Forms.Label
    Friend WithEvents LBxx115 As System.Windows.Forms.Label
    Friend WithEvents LBxx114 As System.Windows.Forms.Label
    Friend WithEvents LBxx113 As System.Windows.Forms.Label
    Friend WithEvents LBxx112 As System.Windows.Forms.Label
    Friend WithEvents LBxx111 As System.Windows.Forms.Label
    Friend WithEvents LBxx110 As System.Windows.Forms.Label
    Friend WithEvents LBxx109 As System.Windows.Forms.Label
    Friend WithEvents LBxx108 As System.Windows.Forms.Label
    Friend WithEvents LBxx107 As System.Windows.Forms.Label
    Friend WithEvents LBxx106 As System.Windows.Forms.Label
    Friend WithEvents LBxx105 As System.Windows.Forms.Label
    Friend WithEvents LBxx104 As System.Windows.Forms.Label
    Friend WithEvents LBxx103 As System.Windows.Forms.Label
    Friend WithEvents LBxx102 As System.Windows.Forms.Label
End Class
