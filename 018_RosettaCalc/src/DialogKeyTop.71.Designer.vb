Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx864 As System.Windows.Forms.Label
    Friend WithEvents LBxx863 As System.Windows.Forms.Label
    Friend WithEvents LBxx862 As System.Windows.Forms.Label
    Friend WithEvents LBxx861 As System.Windows.Forms.Label
    Friend WithEvents RBxx87 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx870 As System.Windows.Forms.Label
    Friend WithEvents RBxx88 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx899 As System.Windows.Forms.Label
    Friend WithEvents LBxx898 As System.Windows.Forms.Label
    Friend WithEvents LBxx897 As System.Windows.Forms.Label
    Friend WithEvents LBxx896 As System.Windows.Forms.Label
    Friend WithEvents LBxx895 As System.Windows.Forms.Label
    Friend WithEvents LBxx894 As System.Windows.Forms.Label
    Friend WithEvents LBxx893 As System.Windows.Forms.Label
    Friend WithEvents LBxx892 As System.Windows.Forms.Label
    Friend WithEvents LBxx891 As System.Windows.Forms.Label
    Friend WithEvents LBxx890 As System.Windows.Forms.Label
    Friend WithEvents RBxx89 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx889 As System.Windows.Forms.Label
    Friend WithEvents LBxx888 As System.Windows.Forms.Label
    Friend WithEvents LBxx887 As System.Windows.Forms.Label
    Friend WithEvents LBxx886 As System.Windows.Forms.Label
    Friend WithEvents LBxx885 As System.Windows.Forms.Label
    Friend WithEvents LBxx884 As System.Windows.Forms.Label
    Friend WithEvents LBxx883 As System.Windows.Forms.Label
    Friend WithEvents LBxx882 As System.Windows.Forms.Label
    Friend WithEvents LBxx881 As System.Windows.Forms.Label
    Friend WithEvents LBxx880 As System.Windows.Forms.Label
    Friend WithEvents LBxx879 As System.Windows.Forms.Label
    Friend WithEvents LBxx878 As System.Windows.Forms.Label
    Friend WithEvents LBxx877 As System.Windows.Forms.Label
    Friend WithEvents LBxx876 As System.Windows.Forms.Label
    Friend WithEvents LBxx875 As System.Windows.Forms.Label
    Friend WithEvents LBxx874 As System.Windows.Forms.Label
    Friend WithEvents LBxx873 As System.Windows.Forms.Label
    Friend WithEvents LBxx872 As System.Windows.Forms.Label
    Friend WithEvents LBxx871 As System.Windows.Forms.Label
    Friend WithEvents LBxy009 As System.Windows.Forms.Label
    Friend WithEvents LBxy008 As System.Windows.Forms.Label
    Friend WithEvents LBxy007 As System.Windows.Forms.Label
    Friend WithEvents LBxy006 As System.Windows.Forms.Label
    Friend WithEvents LBxy005 As System.Windows.Forms.Label
    Friend WithEvents LBxy004 As System.Windows.Forms.Label
End Class
