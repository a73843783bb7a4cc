Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents rbCmplD As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel310 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbCmplO As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel309 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel308 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel283 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel318 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelBODH05 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel316 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbdpCmplPOSITIVE As System.Windows.Forms.RadioButton
    Friend WithEvents LabelBODH04 As System.Windows.Forms.Label
    Friend WithEvents LabelBODH03 As System.Windows.Forms.Label
    Friend WithEvents BTNbodh4 As System.Windows.Forms.Button
    Friend WithEvents BTNrdx5 As System.Windows.Forms.Button
    Friend WithEvents BTNrdx4 As System.Windows.Forms.Button
    Friend WithEvents BTNrdx3 As System.Windows.Forms.Button
    Friend WithEvents BTNrdx2 As System.Windows.Forms.Button
    Friend WithEvents rbdpCmplNEGATIVE As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel22 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxCmplALL As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonCmplQword As System.Windows.Forms.Button
    Friend WithEvents ButtonCmplDword As System.Windows.Forms.Button
    Friend WithEvents ButtonCmplWord As System.Windows.Forms.Button
    Friend WithEvents ButtonCmplByte As System.Windows.Forms.Button
    Friend WithEvents LBsmlRadix5 As System.Windows.Forms.Label
    Friend WithEvents LBsmlRadix4 As System.Windows.Forms.Label
    Friend WithEvents LBsmlRadix3 As System.Windows.Forms.Label
    Friend WithEvents LBsmlRadix2 As System.Windows.Forms.Label
    Friend WithEvents LBsmlRadix1 As System.Windows.Forms.Label
    Friend WithEvents cbdpCmplSyousu As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel117 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelRadix03 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRdixALL As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel118 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel136 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbdpRdixNEGATIVE As System.Windows.Forms.RadioButton
    Friend WithEvents rbdpRdixPOSITIVE As System.Windows.Forms.RadioButton
    Friend WithEvents cbdpRdixSyousu As System.Windows.Forms.CheckBox
    Friend WithEvents LabelRadix04 As System.Windows.Forms.Label
End Class
