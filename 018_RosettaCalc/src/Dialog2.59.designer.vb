Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL050 As Label
    Friend WithEvents LBxL051 As Label
    Friend WithEvents LBxL052 As Label
    Friend WithEvents LBxL053 As Label
    Friend WithEvents LBxL054 As Label
    Friend WithEvents LBxL055 As Label
    Friend WithEvents LBxL056 As Label
    Friend WithEvents LBxL057 As Label
    Friend WithEvents LBxL058 As Label
    Friend WithEvents LBxL059 As Label
    Friend WithEvents LBxL040 As Label
    Friend WithEvents LBxL041 As Label
    Friend WithEvents LBxL042 As Label
    Friend WithEvents LBxL043 As Label
    Friend WithEvents LBxL044 As Label
    Friend WithEvents LBxL045 As Label
    Friend WithEvents LBxL046 As Label
    Friend WithEvents LBxL047 As Label
    Friend WithEvents LBxL048 As Label
    Friend WithEvents LBxL049 As Label
    Friend WithEvents LBxL030 As Label
    Friend WithEvents LBxL031 As Label
    Friend WithEvents LBxL032 As Label
    Friend WithEvents LBxL033 As Label
    Friend WithEvents LBxL034 As Label
    Friend WithEvents LBxL035 As Label
    Friend WithEvents LBxL036 As Label
    Friend WithEvents LBxL037 As Label
    Friend WithEvents LBxL038 As Label
    Friend WithEvents LBxL039 As Label
    Friend WithEvents LBxL010 As Label
    Friend WithEvents LBxL011 As Label
    Friend WithEvents LBxL012 As Label
    Friend WithEvents LBxL013 As Label
    Friend WithEvents LBxL014 As Label
    Friend WithEvents LBxL015 As Label
    Friend WithEvents LBxL016 As Label
    Friend WithEvents LBxL017 As Label
    Friend WithEvents LBxL018 As Label
    Friend WithEvents LBxL019 As Label
    Friend WithEvents RBxL02 As RadioButton
    Friend WithEvents LBxL190 As Label
    Friend WithEvents LBxL191 As Label
End Class
