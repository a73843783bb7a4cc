Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBknH_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknL_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknL_2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxUserAddFont As System.Windows.Forms.ComboBox
    Friend WithEvents BTN3WP3 As System.Windows.Forms.Button
    Friend WithEvents ComboBoxSyoGengoFont As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel225 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBoxStayDisp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAddThruInn As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel32 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel51 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel133 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel151 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBmay3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBmay2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBmay0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBmay1 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelMaya1 As System.Windows.Forms.Label
    Friend WithEvents ButtonMaya As System.Windows.Forms.Button
    Friend WithEvents ButtonRumi As System.Windows.Forms.Button
    Friend WithEvents LBrum As System.Windows.Forms.Label
    Friend WithEvents LBmay As System.Windows.Forms.Label
    Friend WithEvents BTNrum As System.Windows.Forms.Button
    Friend WithEvents CBrum As System.Windows.Forms.CheckBox
    Friend WithEvents CBmay As System.Windows.Forms.CheckBox
    Friend WithEvents BTNmay As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel148 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel218 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxMaya20 As System.Windows.Forms.CheckBox
    Friend WithEvents CbxRumi1 As System.Windows.Forms.CheckBox
    Friend WithEvents RBhg23 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel227 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonEgyptians As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel226 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelRumi2 As System.Windows.Forms.Label
    Friend WithEvents CbxRumi2 As System.Windows.Forms.CheckBox
    Friend WithEvents BTNegy As System.Windows.Forms.Button
    Friend WithEvents LBegy As System.Windows.Forms.Label
End Class
