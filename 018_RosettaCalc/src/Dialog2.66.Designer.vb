Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label789 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel105 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmW_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label791 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel106 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmU_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmU_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmU_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel109 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmV_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel87 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmP_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel88 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmT_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmT_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel89 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmS_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmS_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label770 As System.Windows.Forms.Label
    Friend WithEvents Label771 As System.Windows.Forms.Label
    Friend WithEvents Label772 As System.Windows.Forms.Label
    Friend WithEvents Label773 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel90 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmR_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmR_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label774 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel91 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmQ_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmQ_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label777 As System.Windows.Forms.Label
    Friend WithEvents Label778 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel92 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmN_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel94 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmO_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknK_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel82 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknT_D As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel79 As System.Windows.Forms.TableLayoutPanel

End Class
