Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx718 As System.Windows.Forms.Label
    Friend WithEvents LBxx717 As System.Windows.Forms.Label
    Friend WithEvents LBxx716 As System.Windows.Forms.Label
    Friend WithEvents LBxx715 As System.Windows.Forms.Label
    Friend WithEvents LBxx714 As System.Windows.Forms.Label
    Friend WithEvents LBxx713 As System.Windows.Forms.Label
    Friend WithEvents LBxx712 As System.Windows.Forms.Label
    Friend WithEvents LBxx711 As System.Windows.Forms.Label
    Friend WithEvents LBxx739 As System.Windows.Forms.Label
    Friend WithEvents LBxx738 As System.Windows.Forms.Label
    Friend WithEvents LBxx737 As System.Windows.Forms.Label
    Friend WithEvents LBxx736 As System.Windows.Forms.Label
    Friend WithEvents LBxx735 As System.Windows.Forms.Label
    Friend WithEvents LBxx734 As System.Windows.Forms.Label
    Friend WithEvents LBxx733 As System.Windows.Forms.Label
    Friend WithEvents LBxx732 As System.Windows.Forms.Label
    Friend WithEvents LBxx731 As System.Windows.Forms.Label
    Friend WithEvents LBxx730 As System.Windows.Forms.Label
    Friend WithEvents LBxx729 As System.Windows.Forms.Label
    Friend WithEvents LBxx728 As System.Windows.Forms.Label
    Friend WithEvents LBxx727 As System.Windows.Forms.Label
    Friend WithEvents LBxx726 As System.Windows.Forms.Label
    Friend WithEvents LBxx725 As System.Windows.Forms.Label
    Friend WithEvents LBxx724 As System.Windows.Forms.Label
    Friend WithEvents LBxx723 As System.Windows.Forms.Label
    Friend WithEvents LBxx722 As System.Windows.Forms.Label
    Friend WithEvents LBxx721 As System.Windows.Forms.Label
    Friend WithEvents LBxx720 As System.Windows.Forms.Label
    Friend WithEvents RBxx73 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxx72 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL64 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL63 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL62 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL61 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL60 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL59 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL58 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxL57 As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL579 As System.Windows.Forms.Label
    Friend WithEvents LBxL578 As System.Windows.Forms.Label
    Friend WithEvents LBxL577 As System.Windows.Forms.Label
End Class
