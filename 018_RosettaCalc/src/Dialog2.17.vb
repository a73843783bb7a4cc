' Declares the controls of a Windows Forms dialog as fields: radio buttons, check boxes, buttons,
' labels, table layout panels and one combo box. Every field is Friend, so code elsewhere in the
' same assembly can read and replace it, and WithEvents, so any method of the class can handle
' that control's events with a Handles clause. Reassigning such a field detaches those handlers
' from the old control and attaches them to the new one. Each field holds Nothing until a control
' is assigned to it, and touching it before then throws a NullReferenceException. Nothing here
' creates, positions or groups the controls.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBcf02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelCuneiforms1 As System.Windows.Forms.Label
    Friend WithEvents ButtonCuneiforms As System.Windows.Forms.Button
    Friend WithEvents LabelHieroglyphs4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel203 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBhg25 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg20 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelHieroglyphs1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel207 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBhg01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg00 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNcun As System.Windows.Forms.Button
    Friend WithEvents BTNhie As System.Windows.Forms.Button
    Friend WithEvents BTNbri As System.Windows.Forms.Button
    Friend WithEvents LBcun As System.Windows.Forms.Label
    Friend WithEvents LBhie As System.Windows.Forms.Label
    Friend WithEvents LBbri As System.Windows.Forms.Label
    Friend WithEvents CBcun As System.Windows.Forms.CheckBox
    Friend WithEvents CBhie As System.Windows.Forms.CheckBox
    Friend WithEvents CBbri As System.Windows.Forms.CheckBox
    Friend WithEvents BAn020 As System.Windows.Forms.Button
    Friend WithEvents CAn020 As System.Windows.Forms.CheckBox
    Friend WithEvents CBXmk3 As System.Windows.Forms.ComboBox
    Friend WithEvents CBmk3 As System.Windows.Forms.CheckBox
    Friend WithEvents RBn020 As System.Windows.Forms.RadioButton
    Friend WithEvents BAnN5 As System.Windows.Forms.Button
    Friend WithEvents BAnN4 As System.Windows.Forms.Button
    Friend WithEvents BAnN3 As System.Windows.Forms.Button
    Friend WithEvents CAnN5 As System.Windows.Forms.CheckBox
    Friend WithEvents CAnN4 As System.Windows.Forms.CheckBox
    Friend WithEvents CAnN3 As System.Windows.Forms.CheckBox
    Friend WithEvents RBnN5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBnN4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBnN3 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel209 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonAegean As System.Windows.Forms.Button
    Friend WithEvents LabelHieroglyphs2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel208 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBhg11 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBbr13 As System.Windows.Forms.RadioButton
End Class
