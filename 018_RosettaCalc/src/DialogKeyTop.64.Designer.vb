Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx663 As System.Windows.Forms.Label
    Friend WithEvents LBxx662 As System.Windows.Forms.Label
    Friend WithEvents LBxx661 As System.Windows.Forms.Label
    Friend WithEvents LBxx660 As System.Windows.Forms.Label
    Friend WithEvents LBxx659 As System.Windows.Forms.Label
    Friend WithEvents LBxx658 As System.Windows.Forms.Label
    Friend WithEvents LBxx657 As System.Windows.Forms.Label
    Friend WithEvents LBxx656 As System.Windows.Forms.Label
    Friend WithEvents LBxx655 As System.Windows.Forms.Label
    Friend WithEvents LBxx654 As System.Windows.Forms.Label
    Friend WithEvents LBxx653 As System.Windows.Forms.Label
    Friend WithEvents LBxx652 As System.Windows.Forms.Label
    Friend WithEvents LBxx651 As System.Windows.Forms.Label
    Friend WithEvents LBxx700 As System.Windows.Forms.Label
    Friend WithEvents LBxx690 As System.Windows.Forms.Label
    Friend WithEvents LBxx689 As System.Windows.Forms.Label
    Friend WithEvents LBxx688 As System.Windows.Forms.Label
    Friend WithEvents LBxx687 As System.Windows.Forms.Label
    Friend WithEvents LBxx686 As System.Windows.Forms.Label
    Friend WithEvents LBxx685 As System.Windows.Forms.Label
    Friend WithEvents LBxx684 As System.Windows.Forms.Label
    Friend WithEvents LBxx683 As System.Windows.Forms.Label
    Friend WithEvents LBxx682 As System.Windows.Forms.Label
    Friend WithEvents LBxx681 As System.Windows.Forms.Label
    Friend WithEvents LBxx710 As System.Windows.Forms.Label
    Friend WithEvents LBxx709 As System.Windows.Forms.Label
    Friend WithEvents LBxx708 As System.Windows.Forms.Label
    Friend WithEvents LBxx707 As System.Windows.Forms.Label
    Friend WithEvents LBxx706 As System.Windows.Forms.Label
    Friend WithEvents LBxx705 As System.Windows.Forms.Label
    Friend WithEvents LBxx704 As System.Windows.Forms.Label
    Friend WithEvents LBxx703 As System.Windows.Forms.Label
    Friend WithEvents LBxx702 As System.Windows.Forms.Label
    Friend WithEvents LBxx701 As System.Windows.Forms.Label
    Friend WithEvents LBxx699 As System.Windows.Forms.Label
    Friend WithEvents LBxx698 As System.Windows.Forms.Label
    Friend WithEvents LBxx697 As System.Windows.Forms.Label
    Friend WithEvents LBxx696 As System.Windows.Forms.Label
    Friend WithEvents LBxx695 As System.Windows.Forms.Label
    Friend WithEvents LBxx694 As System.Windows.Forms.Label
    Friend WithEvents LBxx693 As System.Windows.Forms.Label
    Friend WithEvents LBxx692 As System.Windows.Forms.Label
    Friend WithEvents LBxx691 As System.Windows.Forms.Label
    Friend WithEvents LBxx719 As System.Windows.Forms.Label
End Class
