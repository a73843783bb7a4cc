Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL112 As System.Windows.Forms.Label
    Friend WithEvents LBxL113 As System.Windows.Forms.Label
    Friend WithEvents LBxL114 As System.Windows.Forms.Label
    Friend WithEvents LBxL115 As System.Windows.Forms.Label
    Friend WithEvents LBxL116 As System.Windows.Forms.Label
    Friend WithEvents LBxL117 As System.Windows.Forms.Label
    Friend WithEvents LBxL118 As System.Windows.Forms.Label
    Friend WithEvents LBxL119 As System.Windows.Forms.Label
    Friend WithEvents LBxL100 As System.Windows.Forms.Label
    Friend WithEvents LBxL101 As System.Windows.Forms.Label
    Friend WithEvents LBxL102 As System.Windows.Forms.Label
    Friend WithEvents LBxL103 As System.Windows.Forms.Label
    Friend WithEvents LBxL104 As System.Windows.Forms.Label
    Friend WithEvents LBxL105 As System.Windows.Forms.Label
    Friend WithEvents LBxL106 As System.Windows.Forms.Label
    Friend WithEvents LBxL107 As System.Windows.Forms.Label
    Friend WithEvents LBxL108 As System.Windows.Forms.Label
    Friend WithEvents LBxL109 As System.Windows.Forms.Label
    Friend WithEvents LBxL090 As System.Windows.Forms.Label
    Friend WithEvents LBxL091 As System.Windows.Forms.Label
    Friend WithEvents LBxL092 As System.Windows.Forms.Label
    Friend WithEvents LBxL093 As System.Windows.Forms.Label
    Friend WithEvents LBxL094 As System.Windows.Forms.Label
    Friend WithEvents LBxL095 As System.Windows.Forms.Label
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

End Class
