Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL096 As System.Windows.Forms.Label
    Friend WithEvents LBxL097 As System.Windows.Forms.Label
    Friend WithEvents LBxL098 As System.Windows.Forms.Label
    Friend WithEvents LBxL099 As System.Windows.Forms.Label
    Friend WithEvents LBxL080 As System.Windows.Forms.Label
    Friend WithEvents LBxL081 As System.Windows.Forms.Label
    Friend WithEvents LBxL082 As System.Windows.Forms.Label
    Friend WithEvents LBxL083 As System.Windows.Forms.Label
    Friend WithEvents LBxL084 As System.Windows.Forms.Label
    Friend WithEvents LBxL085 As System.Windows.Forms.Label
    Friend WithEvents LBxL086 As System.Windows.Forms.Label
    Friend WithEvents LBxL087 As System.Windows.Forms.Label
    Friend WithEvents LBxL088 As System.Windows.Forms.Label
    Friend WithEvents LBxL089 As System.Windows.Forms.Label
    Friend WithEvents LBxL280 As System.Windows.Forms.Label
    Friend WithEvents LBxL281 As System.Windows.Forms.Label
    Friend WithEvents LBxL282 As System.Windows.Forms.Label
    Friend WithEvents LBxL283 As System.Windows.Forms.Label
    Friend WithEvents LBxL284 As System.Windows.Forms.Label
    Friend WithEvents LBxL285 As System.Windows.Forms.Label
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
End Class
