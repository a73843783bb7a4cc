Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL286 As System.Windows.Forms.Label
    Friend WithEvents LBxL287 As System.Windows.Forms.Label
    Friend WithEvents LBxL288 As System.Windows.Forms.Label
    Friend WithEvents LBxL289 As System.Windows.Forms.Label
    Friend WithEvents LBxL070 As System.Windows.Forms.Label
    Friend WithEvents LBxL071 As System.Windows.Forms.Label
    Friend WithEvents LBxL072 As System.Windows.Forms.Label
    Friend WithEvents LBxL073 As System.Windows.Forms.Label
    Friend WithEvents LBxL074 As System.Windows.Forms.Label
    Friend WithEvents LBxL075 As System.Windows.Forms.Label
    Friend WithEvents LBxL076 As System.Windows.Forms.Label
    Friend WithEvents LBxL077 As System.Windows.Forms.Label
    Friend WithEvents LBxL078 As System.Windows.Forms.Label
    Friend WithEvents LBxL079 As System.Windows.Forms.Label
    Friend WithEvents LBxL060 As System.Windows.Forms.Label
    Friend WithEvents LBxL061 As System.Windows.Forms.Label
    Friend WithEvents LBxL062 As System.Windows.Forms.Label
    Friend WithEvents LBxL063 As System.Windows.Forms.Label
    Friend WithEvents LBxL064 As System.Windows.Forms.Label
    Friend WithEvents LBxL065 As System.Windows.Forms.Label
    Friend WithEvents LBxL066 As System.Windows.Forms.Label
    Friend WithEvents LBxL067 As System.Windows.Forms.Label
    Friend WithEvents LBxL068 As System.Windows.Forms.Label
    Friend WithEvents LBxL069 As System.Windows.Forms.Label
    Friend WithEvents LBxL050 As System.Windows.Forms.Label
    Friend WithEvents LBxL051 As System.Windows.Forms.Label
    Friend WithEvents LBxL052 As System.Windows.Forms.Label
    Friend WithEvents LBxL053 As System.Windows.Forms.Label
    Friend WithEvents LBxL054 As System.Windows.Forms.Label
    Friend WithEvents LBxL055 As System.Windows.Forms.Label
    Friend WithEvents LBxL056 As System.Windows.Forms.Label
    Friend WithEvents LBxL057 As System.Windows.Forms.Label
    Friend WithEvents LBxL058 As System.Windows.Forms.Label
    Friend WithEvents LBxL059 As System.Windows.Forms.Label
    Friend WithEvents LBxL040 As System.Windows.Forms.Label
    Friend WithEvents LBxL041 As System.Windows.Forms.Label
    Friend WithEvents LBxL042 As System.Windows.Forms.Label
    Friend WithEvents LBxL043 As System.Windows.Forms.Label
    Friend WithEvents LBxL044 As System.Windows.Forms.Label
    Friend WithEvents LBxL045 As System.Windows.Forms.Label
    Friend WithEvents LBxL046 As System.Windows.Forms.Label
    Friend WithEvents LBxL047 As System.Windows.Forms.Label
    Friend WithEvents LBxL048 As System.Windows.Forms.Label
    Friend WithEvents LBxL049 As System.Windows.Forms.Label
End Class
