Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxy038 As Label
    Friend WithEvents LBxy037 As Label
    Friend WithEvents LBxy035 As Label
    Friend WithEvents LBxy034 As Label
    Friend WithEvents LBxy033 As Label
    Friend WithEvents LBxy032 As Label
    Friend WithEvents LBxy031 As Label
    Friend WithEvents LBxy030 As Label
    Friend WithEvents LBxy049 As Label
    Friend WithEvents LBxy048 As Label
    Friend WithEvents LBxy047 As Label
    Friend WithEvents LBxy046 As Label
    Friend WithEvents LBxy045 As Label
    Friend WithEvents LBxy044 As Label
    Friend WithEvents LBxy043 As Label
    Friend WithEvents LBxy042 As Label
    Friend WithEvents LBxy041 As Label
    Friend WithEvents LBxy040 As Label
    Friend WithEvents LBxy059 As Label
    Friend WithEvents LBxy058 As Label
    Friend WithEvents LBxy057 As Label
    Friend WithEvents LBxy056 As Label
    Friend WithEvents LBxy055 As Label
    Friend WithEvents LBxy054 As Label
    Friend WithEvents LBxy053 As Label
    Friend WithEvents LBxy052 As Label
    Friend WithEvents LBxy051 As Label
    Friend WithEvents LBxy050 As Label
    Friend WithEvents RBxy08 As RadioButton
    Friend WithEvents RBxy07 As RadioButton
    Friend WithEvents RBxy06 As RadioButton
    Friend WithEvents RBxy05 As RadioButton
    Friend WithEvents LBxy069 As Label
    Friend WithEvents LBxy068 As Label
    Friend WithEvents LBxy067 As Label
    Friend WithEvents LBxy066 As Label
    Friend WithEvents LBxy065 As Label
    Friend WithEvents LBxy064 As Label
    Friend WithEvents LBxy062 As Label
    Friend WithEvents LBxy063 As Label
    Friend WithEvents LBxy061 As Label
    Friend WithEvents LBxy060 As Label
    Friend WithEvents LBxy079 As Label
End Class
