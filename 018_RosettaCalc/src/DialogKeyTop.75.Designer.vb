Partial Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxx901 As System.Windows.Forms.Label
    Friend WithEvents LBxx900 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBExBS2 As RadioButtonExSS
    Friend WithEvents RBExBS1 As RadioButtonExSS
    Friend WithEvents RBExBS0 As RadioButtonExSS
    Friend WithEvents RBExCA2 As RadioButtonExSS
    Friend WithEvents RBExCA1 As RadioButtonExSS
    Friend WithEvents RBExCA0 As RadioButtonExSS
    Friend WithEvents RBExCL1 As RadioButtonExSS
    Friend WithEvents RBExCL2 As RadioButtonExSS
    Friend WithEvents RBExCL0 As RadioButtonExSS
    Friend WithEvents ExButtonL_AC As ExButtonL
    Friend WithEvents ExButtonL_BS As ExButtonL
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxBaseFont As System.Windows.Forms.CheckBox
End Class
