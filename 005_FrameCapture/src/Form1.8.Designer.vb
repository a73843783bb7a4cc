Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDownSec1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSec2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSec3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSec4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxCursor1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCursor2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCursor3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCursor4 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel_BL As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_TL As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_LT As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_RT As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelCursor1 As System.Windows.Forms.Label
    Friend WithEvents LabelCursor2 As System.Windows.Forms.Label
    Friend WithEvents LabelCursor3 As System.Windows.Forms.Label
    Friend WithEvents LabelCursor4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxFullScreen1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullScreen2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullScreen3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFullScreen4 As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_L2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_T2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_B2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_R2 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonShutter1 As System.Windows.Forms.Button
End Class
