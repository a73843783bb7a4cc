Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkn0_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknB_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknB_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknC_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknC_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknD_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknD_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm2_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm2_6 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel27 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmB_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmB_1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmp3 As System.Windows.Forms.Label
    Friend WithEvents LabelKNJsmp1 As System.Windows.Forms.Label
    Friend WithEvents LBkc5 As System.Windows.Forms.Label
    Friend WithEvents CBkc5 As System.Windows.Forms.CheckBox
    Friend WithEvents RBkS5 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmp2 As System.Windows.Forms.Label
    Friend WithEvents LabelKNJsmpH As System.Windows.Forms.Label
    Friend WithEvents LabelKNJsmpB As System.Windows.Forms.Label
    Friend WithEvents LabelKNJsmp5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel30 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkm0_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkm0_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel34 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknE_Z As System.Windows.Forms.RadioButton
    Friend WithEvents RBknE_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel35 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBxc0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBxc3 As System.Windows.Forms.RadioButton
End Class
