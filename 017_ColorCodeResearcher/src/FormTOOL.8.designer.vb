Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownCMYK_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownCMYK_M As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownCMYK_Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarCMYK_C As System.Windows.Forms.TrackBar
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBox_DecimalPlaces As System.Windows.Forms.CheckBox
    Friend WithEvents DblBfrPanel1 As ColorCodeResearcher.dblBfrPanel
    Friend WithEvents TableLayoutPanel28 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelLab_b As System.Windows.Forms.Label
    Friend WithEvents LabelLab_a As System.Windows.Forms.Label
    Friend WithEvents TrackBarLab_b As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarLab_a As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownLab_L As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownLab_a As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownLab_b As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarLab_L As System.Windows.Forms.TrackBar
    Friend WithEvents LabelLab_L As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel27 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbXYZ_02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbXYZ_01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelXYZ_Z As System.Windows.Forms.Label
    Friend WithEvents LabelXYZ_Y As System.Windows.Forms.Label
    Friend WithEvents TrackBarXYZ_Z As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarXYZ_Y As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownXYZ_X As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownXYZ_Y As System.Windows.Forms.NumericUpDown

End Class
