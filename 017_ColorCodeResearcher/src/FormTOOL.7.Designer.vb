Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownHSV_V As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarHSV_H As System.Windows.Forms.TrackBar
    Friend WithEvents LabelHSV_H As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelHSI_I As System.Windows.Forms.Label
    Friend WithEvents LabelHSI_S As System.Windows.Forms.Label
    Friend WithEvents TrackBarHSI_I As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarHSI_S As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownHSI_H As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHSI_S As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHSI_I As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarHSI_H As System.Windows.Forms.TrackBar
    Friend WithEvents LabelHSI_H As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Bx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Gx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Rx As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbHSV_H3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_H1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbHSL_L9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_V2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_V1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbHSL_S9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_S2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_S1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSL_H9 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_H4 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_H5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbHSV_H2 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
End Class
