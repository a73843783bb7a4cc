Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelDravidians1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel212 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBdv00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBdv01 As System.Windows.Forms.RadioButton
    Friend WithEvents BAn160 As System.Windows.Forms.Button
    Friend WithEvents BAn100 As System.Windows.Forms.Button
    Friend WithEvents BAn080 As System.Windows.Forms.Button
    Friend WithEvents CAn160 As System.Windows.Forms.CheckBox
    Friend WithEvents CAn100 As System.Windows.Forms.CheckBox
    Friend WithEvents CAn080 As System.Windows.Forms.CheckBox
    Friend WithEvents BFn160 As System.Windows.Forms.Button
    Friend WithEvents BFn100 As System.Windows.Forms.Button
    Friend WithEvents BFn080 As System.Windows.Forms.Button
    Friend WithEvents RBn160 As System.Windows.Forms.RadioButton
    Friend WithEvents RBn100 As System.Windows.Forms.RadioButton
    Friend WithEvents RBn080 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonEgyptianHieroglyphs As System.Windows.Forms.Button
    Friend WithEvents RBhg02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBhg22 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel214 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonGothic As System.Windows.Forms.Button
    Friend WithEvents BTNgth As System.Windows.Forms.Button
    Friend WithEvents LBgth As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel215 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxRoman2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRoman1 As System.Windows.Forms.CheckBox
    Friend WithEvents RBro0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBro1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBro2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBro3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBro4 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel170 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBrx4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx8 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrx0 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel153 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBrt7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrt6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrt5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrt3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrt1 As System.Windows.Forms.RadioButton

End Class
