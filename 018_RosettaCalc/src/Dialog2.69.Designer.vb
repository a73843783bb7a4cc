Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBknV_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmH_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmG_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmC_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmF_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmE_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmD_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmB_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmL_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmK_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmR_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmJ_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmI_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmP_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmM_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmQ_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmO_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmN_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmX_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmW_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmU_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmV_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmS_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmT_C As System.Windows.Forms.RadioButton
    Friend WithEvents LBkc6 As System.Windows.Forms.Label
    Friend WithEvents CBkc6 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel93 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkd4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkd2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkd1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKanjiDecimals As System.Windows.Forms.Label
    Friend WithEvents RBkd0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkd3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
End Class
