Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx101 As System.Windows.Forms.Label
    Friend WithEvents LBxx100 As System.Windows.Forms.Label
    Friend WithEvents LBxx099 As System.Windows.Forms.Label
    Friend WithEvents LBxx098 As System.Windows.Forms.Label
    Friend WithEvents LBxx097 As System.Windows.Forms.Label
    Friend WithEvents LBxx096 As System.Windows.Forms.Label
    Friend WithEvents LBxx095 As System.Windows.Forms.Label
    Friend WithEvents LBxx094 As System.Windows.Forms.Label
    Friend WithEvents LBxx093 As System.Windows.Forms.Label
    Friend WithEvents LBxx092 As System.Windows.Forms.Label
    Friend WithEvents LBxx091 As System.Windows.Forms.Label
    Friend WithEvents LBxx090 As System.Windows.Forms.Label
    Friend WithEvents LBxx089 As System.Windows.Forms.Label
    Friend WithEvents LBxx088 As System.Windows.Forms.Label
    Friend WithEvents LBxx087 As System.Windows.Forms.Label
    Friend WithEvents LBxx086 As System.Windows.Forms.Label
    Friend WithEvents LBxx085 As System.Windows.Forms.Label
    Friend WithEvents LBxx084 As System.Windows.Forms.Label
    Friend WithEvents LBxx083 As System.Windows.Forms.Label
    Friend WithEvents LBxx082 As System.Windows.Forms.Label
    Friend WithEvents LBxx081 As System.Windows.Forms.Label
    Friend WithEvents LBxx080 As System.Windows.Forms.Label
    Friend WithEvents LBxx079 As System.Windows.Forms.Label
    Friend WithEvents LBxx078 As System.Windows.Forms.Label
    Friend WithEvents LBxx077 As System.Windows.Forms.Label
    Friend WithEvents LBxx076 As System.Windows.Forms.Label
    Friend WithEvents LBxx075 As System.Windows.Forms.Label
    Friend WithEvents LBxx074 As System.Windows.Forms.Label
    Friend WithEvents LBxx073 As System.Windows.Forms.Label
    Friend WithEvents LBxx072 As System.Windows.Forms.Label
    Friend WithEvents LBxx071 As System.Windows.Forms.Label
    Friend WithEvents LBxx070 As System.Windows.Forms.Label
    Friend WithEvents LBxx069 As System.Windows.Forms.Label
    Friend WithEvents LBxx068 As System.Windows.Forms.Label
    Friend WithEvents LBxx067 As System.Windows.Forms.Label
    Friend WithEvents LBxx066 As System.Windows.Forms.Label
    Friend WithEvents LBxx065 As System.Windows.Forms.Label
    Friend WithEvents LBxx064 As System.Windows.Forms.Label
    Friend WithEvents LBxx063 As System.Windows.Forms.Label
    Friend WithEvents LBxx062 As System.Windows.Forms.Label
    Friend WithEvents LBxx061 As System.Windows.Forms.Label
    Friend WithEvents LBxx060 As System.Windows.Forms.Label
    Friend WithEvents RBxx11 As System.Windows.Forms.RadioButton
End Class
