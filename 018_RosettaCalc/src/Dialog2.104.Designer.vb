Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBxL58 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL57 As System.Windows.Forms.RadioButton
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
    Friend WithEvents LBxL629 As System.Windows.Forms.Label
    Friend WithEvents LBxL628 As System.Windows.Forms.Label
    Friend WithEvents LBxL627 As System.Windows.Forms.Label
    Friend WithEvents LBxL626 As System.Windows.Forms.Label
    Friend WithEvents LBxL625 As System.Windows.Forms.Label
    Friend WithEvents LBxL624 As System.Windows.Forms.Label
    Friend WithEvents LBxL623 As System.Windows.Forms.Label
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
    Friend WithEvents LBxL609 As System.Windows.Forms.Label
End Class
