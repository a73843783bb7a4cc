Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBlv10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBlv00 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelLevantines1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxGaiji As System.Windows.Forms.CheckBox
    Friend WithEvents LabelEgyptians1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel213 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBeg03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBeg02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBeg01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBeg00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBeg04 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel178 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgAd As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAc As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAb As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAi As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAa As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGreekAttic2 As System.Windows.Forms.Label
    Friend WithEvents RBgAk As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAj As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAh As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAg As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAf As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAe As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf04 As System.Windows.Forms.RadioButton
    Friend WithEvents RBmay4 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel195 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelDravidians2 As System.Windows.Forms.Label
    Friend WithEvents LabelEtruscans As System.Windows.Forms.Label
    Friend WithEvents RBet21 As System.Windows.Forms.RadioButton
    Friend WithEvents RBet11 As System.Windows.Forms.RadioButton
    Friend WithEvents RBet01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBet00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBmay5 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonGaijiFont As System.Windows.Forms.Button
End Class
