Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBoxResetter As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel46 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonRestart As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPrior As System.Windows.Forms.CheckBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ButtonFontAllReset As System.Windows.Forms.Button
    Friend WithEvents RBdc3 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel137 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxMendeCombi As System.Windows.Forms.CheckBox
    Friend WithEvents CbxLevantines3 As System.Windows.Forms.CheckBox
    Friend WithEvents CbxCountingRods As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel140 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBet10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBet20 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel143 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonMiderixFntDL As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel145 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmC_D As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmA_D As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RBmay6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg43 As System.Windows.Forms.RadioButton
End Class
