Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx834 As System.Windows.Forms.Label
    Friend WithEvents LBxx833 As System.Windows.Forms.Label
    Friend WithEvents LBxx832 As System.Windows.Forms.Label
    Friend WithEvents LBxx831 As System.Windows.Forms.Label
    Friend WithEvents LBxx830 As System.Windows.Forms.Label
    Friend WithEvents LBxx829 As System.Windows.Forms.Label
    Friend WithEvents LBxx828 As System.Windows.Forms.Label
    Friend WithEvents LBxx827 As System.Windows.Forms.Label
    Friend WithEvents LBxx826 As System.Windows.Forms.Label
    Friend WithEvents LBxx825 As System.Windows.Forms.Label
    Friend WithEvents LBxx824 As System.Windows.Forms.Label
    Friend WithEvents LBxx823 As System.Windows.Forms.Label
    Friend WithEvents LBxx822 As System.Windows.Forms.Label
    Friend WithEvents LBxx821 As System.Windows.Forms.Label
    Friend WithEvents LBxx820 As System.Windows.Forms.Label
    Friend WithEvents LBxx819 As System.Windows.Forms.Label
    Friend WithEvents LBxx818 As System.Windows.Forms.Label
    Friend WithEvents LBxx817 As System.Windows.Forms.Label
    Friend WithEvents LBxx816 As System.Windows.Forms.Label
    Friend WithEvents LBxx815 As System.Windows.Forms.Label
    Friend WithEvents LBxx814 As System.Windows.Forms.Label
    Friend WithEvents LBxx813 As System.Windows.Forms.Label
    Friend WithEvents LBxx812 As System.Windows.Forms.Label
    Friend WithEvents LBxx811 As System.Windows.Forms.Label
    Friend WithEvents LBxx810 As System.Windows.Forms.Label
    Friend WithEvents RBxx86 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx859 As System.Windows.Forms.Label
    Friend WithEvents LBxx858 As System.Windows.Forms.Label
    Friend WithEvents LBxx857 As System.Windows.Forms.Label
    Friend WithEvents LBxx856 As System.Windows.Forms.Label
    Friend WithEvents LBxx855 As System.Windows.Forms.Label
    Friend WithEvents LBxx854 As System.Windows.Forms.Label
    Friend WithEvents LBxx853 As System.Windows.Forms.Label
    Friend WithEvents LBxx852 As System.Windows.Forms.Label
    Friend WithEvents LBxx851 As System.Windows.Forms.Label
    Friend WithEvents LBxx850 As System.Windows.Forms.Label
    Friend WithEvents RBxx85 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx860 As System.Windows.Forms.Label
    Friend WithEvents LBxx869 As System.Windows.Forms.Label
    Friend WithEvents LBxx868 As System.Windows.Forms.Label
    Friend WithEvents LBxx867 As System.Windows.Forms.Label
    Friend WithEvents LBxx866 As System.Windows.Forms.Label
    Friend WithEvents LBxx865 As System.Windows.Forms.Label
End Class
