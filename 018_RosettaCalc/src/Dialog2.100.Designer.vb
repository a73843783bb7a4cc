Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents CBegy As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel228 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelCopticEpact As System.Windows.Forms.Label
    Friend WithEvents LBcpE As System.Windows.Forms.Label
    Friend WithEvents CBcpE As System.Windows.Forms.CheckBox
    Friend WithEvents RBcp13 As System.Windows.Forms.RadioButton
    Friend WithEvents RBdc2 As System.Windows.Forms.RadioButton
    Friend WithEvents CbxRumi3 As System.Windows.Forms.CheckBox
    Friend WithEvents RBrz2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrz1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrz0 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel235 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBc60 As System.Windows.Forms.RadioButton
    Friend WithEvents RBc61 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel234 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBc50 As System.Windows.Forms.RadioButton
    Friend WithEvents RBc51 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel233 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBc40 As System.Windows.Forms.RadioButton
    Friend WithEvents RBc41 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel232 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBc30 As System.Windows.Forms.RadioButton
    Friend WithEvents RBc31 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel231 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBc20 As System.Windows.Forms.RadioButton
    Friend WithEvents RBc21 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel238 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonEtruscans As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel237 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonLevantines As System.Windows.Forms.Button
    Friend WithEvents BTNetr As System.Windows.Forms.Button
    Friend WithEvents BTNlev As System.Windows.Forms.Button
    Friend WithEvents LBetr As System.Windows.Forms.Label
    Friend WithEvents LBlev As System.Windows.Forms.Label
    Friend WithEvents CBetr As System.Windows.Forms.CheckBox
    Friend WithEvents CBlev As System.Windows.Forms.CheckBox
    Friend WithEvents BTNbrh As System.Windows.Forms.Button
    Friend WithEvents LBbrh As System.Windows.Forms.Label
    Friend WithEvents CBbrh As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel240 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel239 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBlv20 As System.Windows.Forms.RadioButton
    Friend WithEvents RBlv30 As System.Windows.Forms.RadioButton
End Class
