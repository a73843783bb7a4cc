Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx748 As System.Windows.Forms.Label
    Friend WithEvents LBxx747 As System.Windows.Forms.Label
    Friend WithEvents LBxx746 As System.Windows.Forms.Label
    Friend WithEvents LBxx745 As System.Windows.Forms.Label
    Friend WithEvents LBxx744 As System.Windows.Forms.Label
    Friend WithEvents LBxx743 As System.Windows.Forms.Label
    Friend WithEvents LBxx742 As System.Windows.Forms.Label
    Friend WithEvents LBxx741 As System.Windows.Forms.Label
    Friend WithEvents LBxx740 As System.Windows.Forms.Label
    Friend WithEvents RBxx75 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx74 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx77 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx76 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxx779 As System.Windows.Forms.Label
    Friend WithEvents LBxx778 As System.Windows.Forms.Label
    Friend WithEvents LBxx777 As System.Windows.Forms.Label
    Friend WithEvents LBxx776 As System.Windows.Forms.Label
    Friend WithEvents LBxx775 As System.Windows.Forms.Label
    Friend WithEvents LBxx774 As System.Windows.Forms.Label
    Friend WithEvents LBxx773 As System.Windows.Forms.Label
    Friend WithEvents LBxx772 As System.Windows.Forms.Label
    Friend WithEvents LBxx771 As System.Windows.Forms.Label
    Friend WithEvents LBxx770 As System.Windows.Forms.Label
    Friend WithEvents LBxx769 As System.Windows.Forms.Label
    Friend WithEvents LBxx768 As System.Windows.Forms.Label
    Friend WithEvents LBxx767 As System.Windows.Forms.Label
    Friend WithEvents LBxx766 As System.Windows.Forms.Label
    Friend WithEvents LBxx765 As System.Windows.Forms.Label
    Friend WithEvents LBxx764 As System.Windows.Forms.Label
    Friend WithEvents LBxx763 As System.Windows.Forms.Label
    Friend WithEvents LBxx762 As System.Windows.Forms.Label
    Friend WithEvents LBxx761 As System.Windows.Forms.Label
    Friend WithEvents LBxx760 As System.Windows.Forms.Label
    Friend WithEvents LBxx789 As System.Windows.Forms.Label
    Friend WithEvents LBxx788 As System.Windows.Forms.Label
    Friend WithEvents LBxx787 As System.Windows.Forms.Label
    Friend WithEvents LBxx786 As System.Windows.Forms.Label
    Friend WithEvents LBxx785 As System.Windows.Forms.Label
    Friend WithEvents LBxx784 As System.Windows.Forms.Label
    Friend WithEvents LBxx783 As System.Windows.Forms.Label
    Friend WithEvents LBxx782 As System.Windows.Forms.Label
    Friend WithEvents LBxx781 As System.Windows.Forms.Label
    Friend WithEvents LBxx780 As System.Windows.Forms.Label
End Class
