Partial Class FormTOOL
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownXYZ_Z As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarXYZ_X As System.Windows.Forms.TrackBar
    Friend WithEvents LabelXYZ_X As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel_Base As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbLab_01 As System.Windows.Forms.RadioButton
    Friend WithEvents rbLab_02 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbALPHA2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbALPHA1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbYUV_02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbYUV_01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelYUV_V As System.Windows.Forms.Label
    Friend WithEvents LabelYUV_U As System.Windows.Forms.Label
    Friend WithEvents TrackBarYUV_V As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarYUV_U As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownYUV_Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownYUV_U As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownYUV_V As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarYUV_Y As System.Windows.Forms.TrackBar
    Friend WithEvents LabelYUV_Y As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel22 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbYCbCr_02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbYCbCr_01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelYCbCr_r As System.Windows.Forms.Label
    Friend WithEvents LabelYCbCr_b As System.Windows.Forms.Label
    Friend WithEvents TrackBarYCbCr_r As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarYCbCr_b As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownYCbCr_Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownYCbCr_b As System.Windows.Forms.NumericUpDown

End Class
