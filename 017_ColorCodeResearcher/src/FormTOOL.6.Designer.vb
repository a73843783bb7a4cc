Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TrackBar_ColorB As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_ColorG As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ColorR As System.Windows.Forms.TrackBar
    Friend WithEvents Button_ColorTrackSync As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanelHSL As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelHSL_L As System.Windows.Forms.Label
    Friend WithEvents LabelHSL_S As System.Windows.Forms.Label
    Friend WithEvents TrackBarHSL_L As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarHSL_S As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownHSL_H As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHSL_S As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHSL_L As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarHSL_H As System.Windows.Forms.TrackBar
    Friend WithEvents LabelHSL_H As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelHSV_V As System.Windows.Forms.Label
    Friend WithEvents LabelHSV_S As System.Windows.Forms.Label
    Friend WithEvents TrackBarHSV_V As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarHSV_S As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownHSV_H As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHSV_S As System.Windows.Forms.NumericUpDown
End Class
