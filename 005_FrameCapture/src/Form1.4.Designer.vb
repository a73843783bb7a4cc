Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel_1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonMBR1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMRT1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTR1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTL1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMLF1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBL1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMTP1 As System.Windows.Forms.Button
    Friend WithEvents ButtonMBT1 As System.Windows.Forms.Button
    Friend WithEvents LabelSize1 As System.Windows.Forms.Label
    Friend WithEvents ButtonTargetScope1 As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveFolder1 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownKeta1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFileName1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNumbering1 As System.Windows.Forms.TextBox
    Friend WithEvents SplitContainer_B As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer_T As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel_T As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonOTD As System.Windows.Forms.Button
    Friend WithEvents ButtonOTU As System.Windows.Forms.Button
    Friend WithEvents ButtonITU As System.Windows.Forms.Button
    Friend WithEvents ButtonITD As System.Windows.Forms.Button
    Friend WithEvents SplitContainer_L As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel_L As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonOLL As System.Windows.Forms.Button
    Friend WithEvents ButtonOLR As System.Windows.Forms.Button
    Friend WithEvents ButtonILL As System.Windows.Forms.Button
    Friend WithEvents ButtonILR As System.Windows.Forms.Button
    Friend WithEvents SplitContainer_R As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
