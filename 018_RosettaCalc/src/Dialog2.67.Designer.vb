Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBknS_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknS_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label735 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel78 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknR_C As System.Windows.Forms.RadioButton
    Friend WithEvents RBknR_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel81 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel99 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmM_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel98 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmL_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label782 As System.Windows.Forms.Label
    Friend WithEvents Label781 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel97 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmK_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel96 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmJ_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label780 As System.Windows.Forms.Label
    Friend WithEvents Label779 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel85 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmI_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel84 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmH_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label769 As System.Windows.Forms.Label
    Friend WithEvents Label768 As System.Windows.Forms.Label
    Friend WithEvents Label765 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel80 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmE_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label767 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel83 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmF_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknN_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknL_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknJ_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknG_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknG_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknI_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknO_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_E As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_F As System.Windows.Forms.RadioButton
End Class
