Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkp03 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0h As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0g As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0f As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0e As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0d As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0c As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0b As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0a As System.Windows.Forms.RadioButton
    Friend WithEvents CBXkp1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RBkp0p As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0o As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0n As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0m As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0l As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0k As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0j As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0i As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0t As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0s As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0r As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp0q As System.Windows.Forms.RadioButton
    Friend WithEvents CBXkp0 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp9 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp8 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp7 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp6 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp5 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp4 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp3 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkp2 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt6 As System.Windows.Forms.ComboBox

End Class
