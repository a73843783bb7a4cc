Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx022 As System.Windows.Forms.Label
    Friend WithEvents LBxx021 As System.Windows.Forms.Label
    Friend WithEvents LBxx020 As System.Windows.Forms.Label
    Friend WithEvents LBxx019 As System.Windows.Forms.Label
    Friend WithEvents LBxx018 As System.Windows.Forms.Label
    Friend WithEvents LBxx017 As System.Windows.Forms.Label
    Friend WithEvents LBxx016 As System.Windows.Forms.Label
    Friend WithEvents LBxx015 As System.Windows.Forms.Label
    Friend WithEvents LBxx014 As System.Windows.Forms.Label
    Friend WithEvents LBxx013 As System.Windows.Forms.Label
    Friend WithEvents LBxx012 As System.Windows.Forms.Label
    Friend WithEvents LBxx011 As System.Windows.Forms.Label
    Friend WithEvents LBxx010 As System.Windows.Forms.Label
    Friend WithEvents RBxx05 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx04 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx01 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL569 As System.Windows.Forms.Label
    Friend WithEvents LBxL568 As System.Windows.Forms.Label
    Friend WithEvents LBxL567 As System.Windows.Forms.Label
    Friend WithEvents LBxL566 As System.Windows.Forms.Label
    Friend WithEvents LBxL565 As System.Windows.Forms.Label
    Friend WithEvents LBxL564 As System.Windows.Forms.Label
    Friend WithEvents LBxL563 As System.Windows.Forms.Label
    Friend WithEvents LBxL562 As System.Windows.Forms.Label
    Friend WithEvents LBxL561 As System.Windows.Forms.Label
    Friend WithEvents LBxL560 As System.Windows.Forms.Label
    Friend WithEvents RBxL56 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL559 As System.Windows.Forms.Label
    Friend WithEvents LBxL558 As System.Windows.Forms.Label
    Friend WithEvents LBxL557 As System.Windows.Forms.Label
    Friend WithEvents LBxL556 As System.Windows.Forms.Label
    Friend WithEvents LBxL555 As System.Windows.Forms.Label
    Friend WithEvents LBxL554 As System.Windows.Forms.Label
    Friend WithEvents LBxL553 As System.Windows.Forms.Label
    Friend WithEvents LBxL552 As System.Windows.Forms.Label
    Friend WithEvents LBxL551 As System.Windows.Forms.Label
    Friend WithEvents LBxL550 As System.Windows.Forms.Label
    Friend WithEvents LBxL549 As System.Windows.Forms.Label
    Friend WithEvents LBxL548 As System.Windows.Forms.Label
    Friend WithEvents LBxL547 As System.Windows.Forms.Label
End Class
