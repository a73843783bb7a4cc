Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LBxL608 As System.Windows.Forms.Label
    Friend WithEvents LBxL607 As System.Windows.Forms.Label
    Friend WithEvents LBxL606 As System.Windows.Forms.Label
    Friend WithEvents LBxL605 As System.Windows.Forms.Label
    Friend WithEvents LBxL604 As System.Windows.Forms.Label
    Friend WithEvents LBxL603 As System.Windows.Forms.Label
    Friend WithEvents LBxL602 As System.Windows.Forms.Label
    Friend WithEvents LBxL601 As System.Windows.Forms.Label
    Friend WithEvents LBxL600 As System.Windows.Forms.Label
    Friend WithEvents CbxOldNorthArabian As System.Windows.Forms.CheckBox
    Friend WithEvents CbxOldSouthArabian1 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelOldArabians2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel248 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBoa10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBoa00 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelOldArabians1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel256 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxOldSouthArabian2 As System.Windows.Forms.CheckBox
    Friend WithEvents RBknN_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknM_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknL_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknK_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknO_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknJ_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknP_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknG_W As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents RBknE_W As System.Windows.Forms.RadioButton
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents RBknQ_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknR_Z As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel229 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknV_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknU_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknS_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_Z As System.Windows.Forms.RadioButton
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel196 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel111 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxLevantines1 As System.Windows.Forms.CheckBox
End Class
