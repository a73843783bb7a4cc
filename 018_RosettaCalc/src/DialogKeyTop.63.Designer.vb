Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx637 As System.Windows.Forms.Label
    Friend WithEvents LBxx636 As System.Windows.Forms.Label
    Friend WithEvents LBxx635 As System.Windows.Forms.Label
    Friend WithEvents LBxx634 As System.Windows.Forms.Label
    Friend WithEvents LBxx633 As System.Windows.Forms.Label
    Friend WithEvents LBxx632 As System.Windows.Forms.Label
    Friend WithEvents LBxx631 As System.Windows.Forms.Label
    Friend WithEvents LBxx630 As System.Windows.Forms.Label
    Friend WithEvents LBxx629 As System.Windows.Forms.Label
    Friend WithEvents LBxx628 As System.Windows.Forms.Label
    Friend WithEvents LBxx627 As System.Windows.Forms.Label
    Friend WithEvents LBxx626 As System.Windows.Forms.Label
    Friend WithEvents LBxx625 As System.Windows.Forms.Label
    Friend WithEvents LBxx624 As System.Windows.Forms.Label
    Friend WithEvents LBxx623 As System.Windows.Forms.Label
    Friend WithEvents LBxx622 As System.Windows.Forms.Label
    Friend WithEvents LBxx621 As System.Windows.Forms.Label
    Friend WithEvents LBxx650 As System.Windows.Forms.Label
    Friend WithEvents LBxx649 As System.Windows.Forms.Label
    Friend WithEvents LBxx648 As System.Windows.Forms.Label
    Friend WithEvents LBxx647 As System.Windows.Forms.Label
    Friend WithEvents LBxx646 As System.Windows.Forms.Label
    Friend WithEvents LBxx645 As System.Windows.Forms.Label
    Friend WithEvents LBxx644 As System.Windows.Forms.Label
    Friend WithEvents LBxx643 As System.Windows.Forms.Label
    Friend WithEvents LBxx642 As System.Windows.Forms.Label
    Friend WithEvents LBxx641 As System.Windows.Forms.Label
    Friend WithEvents LBxx680 As System.Windows.Forms.Label
    Friend WithEvents LBxx679 As System.Windows.Forms.Label
    Friend WithEvents LBxx678 As System.Windows.Forms.Label
    Friend WithEvents LBxx677 As System.Windows.Forms.Label
    Friend WithEvents LBxx676 As System.Windows.Forms.Label
    Friend WithEvents LBxx675 As System.Windows.Forms.Label
    Friend WithEvents LBxx674 As System.Windows.Forms.Label
    Friend WithEvents LBxx673 As System.Windows.Forms.Label
    Friend WithEvents LBxx672 As System.Windows.Forms.Label
    Friend WithEvents LBxx671 As System.Windows.Forms.Label
    Friend WithEvents LBxx670 As System.Windows.Forms.Label
    Friend WithEvents LBxx669 As System.Windows.Forms.Label
    Friend WithEvents LBxx668 As System.Windows.Forms.Label
    Friend WithEvents LBxx667 As System.Windows.Forms.Label
    Friend WithEvents LBxx666 As System.Windows.Forms.Label
    Friend WithEvents LBxx665 As System.Windows.Forms.Label
    Friend WithEvents LBxx664 As System.Windows.Forms.Label
End Class
