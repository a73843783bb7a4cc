Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxy003 As System.Windows.Forms.Label
    Friend WithEvents LBxy002 As System.Windows.Forms.Label
    Friend WithEvents LBxy001 As System.Windows.Forms.Label
    Friend WithEvents LBxy000 As System.Windows.Forms.Label
    Friend WithEvents RBxy00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx91 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx910 As System.Windows.Forms.Label
    Friend WithEvents LBxx919 As System.Windows.Forms.Label
    Friend WithEvents LBxx918 As System.Windows.Forms.Label
    Friend WithEvents LBxx917 As System.Windows.Forms.Label
    Friend WithEvents LBxx916 As System.Windows.Forms.Label
    Friend WithEvents LBxx915 As System.Windows.Forms.Label
    Friend WithEvents LBxx914 As System.Windows.Forms.Label
    Friend WithEvents LBxx913 As System.Windows.Forms.Label
    Friend WithEvents LBxx912 As System.Windows.Forms.Label
    Friend WithEvents LBxx911 As System.Windows.Forms.Label
    Friend WithEvents LBxy029 As System.Windows.Forms.Label
    Friend WithEvents LBxy028 As System.Windows.Forms.Label
    Friend WithEvents LBxy027 As System.Windows.Forms.Label
    Friend WithEvents LBxy026 As System.Windows.Forms.Label
    Friend WithEvents LBxy025 As System.Windows.Forms.Label
    Friend WithEvents LBxy024 As System.Windows.Forms.Label
    Friend WithEvents LBxy023 As System.Windows.Forms.Label
    Friend WithEvents LBxy022 As System.Windows.Forms.Label
    Friend WithEvents LBxy021 As System.Windows.Forms.Label
    Friend WithEvents LBxy020 As System.Windows.Forms.Label
    Friend WithEvents LBxy019 As System.Windows.Forms.Label
    Friend WithEvents LBxy018 As System.Windows.Forms.Label
    Friend WithEvents LBxy017 As System.Windows.Forms.Label
    Friend WithEvents LBxy016 As System.Windows.Forms.Label
    Friend WithEvents LBxy015 As System.Windows.Forms.Label
    Friend WithEvents LBxy014 As System.Windows.Forms.Label
    Friend WithEvents LBxy013 As System.Windows.Forms.Label
    Friend WithEvents LBxy012 As System.Windows.Forms.Label
    Friend WithEvents LBxy011 As System.Windows.Forms.Label
    Friend WithEvents LBxy010 As System.Windows.Forms.Label
    Friend WithEvents RBxy03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxy04 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxy02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxy01 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxy036 As System.Windows.Forms.Label
    Friend WithEvents LBxy039 As System.Windows.Forms.Label
End Class
