Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL622 As System.Windows.Forms.Label
    Friend WithEvents LBxL621 As System.Windows.Forms.Label
    Friend WithEvents LBxL620 As System.Windows.Forms.Label
    Friend WithEvents LBxL619 As System.Windows.Forms.Label
    Friend WithEvents LBxL618 As System.Windows.Forms.Label
    Friend WithEvents LBxL617 As System.Windows.Forms.Label
    Friend WithEvents LBxL616 As System.Windows.Forms.Label
    Friend WithEvents LBxL615 As System.Windows.Forms.Label
    Friend WithEvents LBxL614 As System.Windows.Forms.Label
    Friend WithEvents LBxL613 As System.Windows.Forms.Label
    Friend WithEvents LBxL612 As System.Windows.Forms.Label
    Friend WithEvents LBxL611 As System.Windows.Forms.Label
    Friend WithEvents LBxL610 As System.Windows.Forms.Label
    Friend WithEvents LBxL649 As System.Windows.Forms.Label
    Friend WithEvents LBxL648 As System.Windows.Forms.Label
    Friend WithEvents LBxL647 As System.Windows.Forms.Label
    Friend WithEvents LBxL646 As System.Windows.Forms.Label
    Friend WithEvents LBxL645 As System.Windows.Forms.Label
    Friend WithEvents LBxL644 As System.Windows.Forms.Label
    Friend WithEvents LBxL643 As System.Windows.Forms.Label
    Friend WithEvents LBxL642 As System.Windows.Forms.Label
    Friend WithEvents LBxL641 As System.Windows.Forms.Label
    Friend WithEvents LBxL640 As System.Windows.Forms.Label
    Friend WithEvents LBxL639 As System.Windows.Forms.Label
    Friend WithEvents LBxL638 As System.Windows.Forms.Label
    Friend WithEvents LBxL637 As System.Windows.Forms.Label
    Friend WithEvents LBxL636 As System.Windows.Forms.Label
    Friend WithEvents LBxL635 As System.Windows.Forms.Label
    Friend WithEvents LBxL634 As System.Windows.Forms.Label
    Friend WithEvents LBxL633 As System.Windows.Forms.Label
    Friend WithEvents LBxL632 As System.Windows.Forms.Label
    Friend WithEvents LBxL631 As System.Windows.Forms.Label
    Friend WithEvents LBxL630 As System.Windows.Forms.Label
    Friend WithEvents LBxx759 As System.Windows.Forms.Label
    Friend WithEvents LBxx758 As System.Windows.Forms.Label
    Friend WithEvents LBxx757 As System.Windows.Forms.Label
    Friend WithEvents LBxx756 As System.Windows.Forms.Label
    Friend WithEvents LBxx755 As System.Windows.Forms.Label
    Friend WithEvents LBxx754 As System.Windows.Forms.Label
    Friend WithEvents LBxx753 As System.Windows.Forms.Label
    Friend WithEvents LBxx752 As System.Windows.Forms.Label
    Friend WithEvents LBxx751 As System.Windows.Forms.Label
    Friend WithEvents LBxx750 As System.Windows.Forms.Label
    Friend WithEvents LBxx749 As System.Windows.Forms.Label
End Class
