Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel_4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonMBR4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMRT4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTR4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTL4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMLF4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBL4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTP4 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBT4 As System.Windows.Forms.Button
    Friend WithEvents ButtonTargetScope4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RB_tif4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_png4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_jpg4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_gif4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_bmp4 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOpenFolder4 As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveFolder4 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownKeta4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxFileName4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNumbering4 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel_BR As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_TR As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelSize2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel_LB As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelSize3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel_RB As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelSize4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonExTimer1 As FrameCapture.ButtonEx
    Friend WithEvents ButtonExTimer2 As FrameCapture.ButtonEx
    Friend WithEvents ButtonExTimer3 As FrameCapture.ButtonEx
    Friend WithEvents ButtonExTimer4 As FrameCapture.ButtonEx
End Class
