Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBxx78 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx80 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx79 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx790 As System.Windows.Forms.Label
    Friend WithEvents LBxx800 As System.Windows.Forms.Label
    Friend WithEvents LBxx799 As System.Windows.Forms.Label
    Friend WithEvents LBxx798 As System.Windows.Forms.Label
    Friend WithEvents LBxx797 As System.Windows.Forms.Label
    Friend WithEvents LBxx796 As System.Windows.Forms.Label
    Friend WithEvents LBxx795 As System.Windows.Forms.Label
    Friend WithEvents LBxx794 As System.Windows.Forms.Label
    Friend WithEvents LBxx793 As System.Windows.Forms.Label
    Friend WithEvents LBxx792 As System.Windows.Forms.Label
    Friend WithEvents LBxx791 As System.Windows.Forms.Label
    Friend WithEvents RBxx81 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx82 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx83 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx809 As System.Windows.Forms.Label
    Friend WithEvents LBxx808 As System.Windows.Forms.Label
    Friend WithEvents LBxx807 As System.Windows.Forms.Label
    Friend WithEvents LBxx806 As System.Windows.Forms.Label
    Friend WithEvents LBxx805 As System.Windows.Forms.Label
    Friend WithEvents LBxx804 As System.Windows.Forms.Label
    Friend WithEvents LBxx803 As System.Windows.Forms.Label
    Friend WithEvents LBxx802 As System.Windows.Forms.Label
    Friend WithEvents LBxx801 As System.Windows.Forms.Label
    Friend WithEvents RBxx84 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx849 As System.Windows.Forms.Label
    Friend WithEvents LBxx848 As System.Windows.Forms.Label
    Friend WithEvents LBxx847 As System.Windows.Forms.Label
    Friend WithEvents LBxx846 As System.Windows.Forms.Label
    Friend WithEvents LBxx845 As System.Windows.Forms.Label
    Friend WithEvents LBxx844 As System.Windows.Forms.Label
    Friend WithEvents LBxx843 As System.Windows.Forms.Label
    Friend WithEvents LBxx842 As System.Windows.Forms.Label
    Friend WithEvents LBxx841 As System.Windows.Forms.Label
    Friend WithEvents LBxx840 As System.Windows.Forms.Label
    Friend WithEvents LBxx839 As System.Windows.Forms.Label
    Friend WithEvents LBxx838 As System.Windows.Forms.Label
    Friend WithEvents LBxx837 As System.Windows.Forms.Label
    Friend WithEvents LBxx836 As System.Windows.Forms.Label
    Friend WithEvents LBxx835 As System.Windows.Forms.Label
End Class
