Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx541 As System.Windows.Forms.Label
    Friend WithEvents LBxx620 As System.Windows.Forms.Label
    Friend WithEvents LBxx619 As System.Windows.Forms.Label
    Friend WithEvents LBxx618 As System.Windows.Forms.Label
    Friend WithEvents LBxx617 As System.Windows.Forms.Label
    Friend WithEvents LBxx616 As System.Windows.Forms.Label
    Friend WithEvents LBxx615 As System.Windows.Forms.Label
    Friend WithEvents LBxx614 As System.Windows.Forms.Label
    Friend WithEvents LBxx613 As System.Windows.Forms.Label
    Friend WithEvents LBxx612 As System.Windows.Forms.Label
    Friend WithEvents LBxx611 As System.Windows.Forms.Label
    Friend WithEvents LBxx610 As System.Windows.Forms.Label
    Friend WithEvents LBxx609 As System.Windows.Forms.Label
    Friend WithEvents LBxx608 As System.Windows.Forms.Label
    Friend WithEvents LBxx607 As System.Windows.Forms.Label
    Friend WithEvents LBxx606 As System.Windows.Forms.Label
    Friend WithEvents LBxx605 As System.Windows.Forms.Label
    Friend WithEvents LBxx604 As System.Windows.Forms.Label
    Friend WithEvents LBxx603 As System.Windows.Forms.Label
    Friend WithEvents LBxx602 As System.Windows.Forms.Label
    Friend WithEvents LBxx601 As System.Windows.Forms.Label
    Friend WithEvents LBxx600 As System.Windows.Forms.Label
    Friend WithEvents LBxx599 As System.Windows.Forms.Label
    Friend WithEvents LBxx598 As System.Windows.Forms.Label
    Friend WithEvents LBxx597 As System.Windows.Forms.Label
    Friend WithEvents LBxx596 As System.Windows.Forms.Label
    Friend WithEvents LBxx595 As System.Windows.Forms.Label
    Friend WithEvents LBxx594 As System.Windows.Forms.Label
    Friend WithEvents LBxx593 As System.Windows.Forms.Label
    Friend WithEvents LBxx592 As System.Windows.Forms.Label
    Friend WithEvents LBxx591 As System.Windows.Forms.Label
    Friend WithEvents LBxx590 As System.Windows.Forms.Label
    Friend WithEvents LBxx589 As System.Windows.Forms.Label
    Friend WithEvents LBxx588 As System.Windows.Forms.Label
    Friend WithEvents LBxx587 As System.Windows.Forms.Label
    Friend WithEvents LBxx586 As System.Windows.Forms.Label
    Friend WithEvents LBxx585 As System.Windows.Forms.Label
    Friend WithEvents LBxx584 As System.Windows.Forms.Label
    Friend WithEvents LBxx583 As System.Windows.Forms.Label
    Friend WithEvents LBxx582 As System.Windows.Forms.Label
    Friend WithEvents LBxx581 As System.Windows.Forms.Label
    Friend WithEvents LBxx640 As System.Windows.Forms.Label
    Friend WithEvents LBxx639 As System.Windows.Forms.Label
    Friend WithEvents LBxx638 As System.Windows.Forms.Label
End Class
