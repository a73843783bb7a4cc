Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents RB_tif2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_png2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_jpg2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_gif2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_bmp2 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOpenFolder2 As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveFolder2 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownKeta2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFileName2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNumbering2 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainerBase_L As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerBase_R As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel_3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonMBR3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMRT3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTR3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTL3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMLF3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBL3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTP3 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBT3 As System.Windows.Forms.Button
    Friend WithEvents ButtonTargetScope3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RB_tif3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_png3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_jpg3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_gif3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_bmp3 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonOpenFolder3 As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveFolder3 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownKeta3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBoxFileName3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNumbering3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
