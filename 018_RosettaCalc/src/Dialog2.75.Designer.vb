Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonAryabhata As System.Windows.Forms.Button
    Friend WithEvents BTNary As System.Windows.Forms.Button
    Friend WithEvents LBary As System.Windows.Forms.Label
    Friend WithEvents CBary As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonAryabh As System.Windows.Forms.Button
    Friend WithEvents RBay10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBay11 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAryabhata4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel130 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel131 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel132 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBay00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBay01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAryabhata3 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel121 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBay20 As System.Windows.Forms.RadioButton
    Friend WithEvents RBay21 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAryabhata2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel122 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBay30 As System.Windows.Forms.RadioButton
    Friend WithEvents RBay31 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelAryabhata1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel123 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents RBky0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBky1 As System.Windows.Forms.RadioButton
    Friend WithEvents LBkcD As System.Windows.Forms.Label
    Friend WithEvents CBkcD As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents RBkn4_9 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_9 As System.Windows.Forms.RadioButton
    Friend WithEvents LBkcE As System.Windows.Forms.Label
    Friend WithEvents CBkcE As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonKanji1 As System.Windows.Forms.Button
    Friend WithEvents ButtonKanji2 As System.Windows.Forms.Button
    Friend WithEvents ButtonKanji3 As System.Windows.Forms.Button
    Friend WithEvents LBkcF As System.Windows.Forms.Label
    Friend WithEvents CBkcF As System.Windows.Forms.CheckBox
    Friend WithEvents LBn020 As System.Windows.Forms.Label
    Friend WithEvents CBn020 As System.Windows.Forms.CheckBox
    Friend WithEvents RBrum As System.Windows.Forms.RadioButton
    Friend WithEvents LBn160 As System.Windows.Forms.Label
    Friend WithEvents LBn080 As System.Windows.Forms.Label
End Class
