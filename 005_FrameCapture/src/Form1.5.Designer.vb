Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel_R As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonORR As System.Windows.Forms.Button
    Friend WithEvents ButtonORL As System.Windows.Forms.Button
    Friend WithEvents ButtonIRL As System.Windows.Forms.Button
    Friend WithEvents ButtonIRR As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel_B As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonOBU As System.Windows.Forms.Button
    Friend WithEvents ButtonOBD As System.Windows.Forms.Button
    Friend WithEvents ButtonIBU As System.Windows.Forms.Button
    Friend WithEvents ButtonIBD As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonOpenFolder1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RB_tif1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_png1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_jpg1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_gif1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_bmp1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_R1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_L1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_B1 As System.Windows.Forms.RadioButton
    Friend WithEvents SplitContainerBase_B As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerBase_T As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel_2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonMBR2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMRT2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTR2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTL2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMLF2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBL2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTP2 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBT2 As System.Windows.Forms.Button
    Friend WithEvents ButtonTargetScope2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
End Class
