Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents CBXkt0 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt9 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt1 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt8 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt4 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt2 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt3 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt5 As System.Windows.Forms.ComboBox
    Friend WithEvents CBXkt7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboKatapaya As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel280 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel281 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonEnglish As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel278 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel279 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxMendeKikakui As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonMendeKikakui As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel276 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel277 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxPahawhHmong As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonPahawhHmong As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel274 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel275 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxWarangCiti As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonWarangCiti As System.Windows.Forms.Button
    Friend WithEvents BAeg1 As System.Windows.Forms.Button
    Friend WithEvents BAmnd As System.Windows.Forms.Button
    Friend WithEvents CAeg1 As System.Windows.Forms.CheckBox
    Friend WithEvents CAmnd As System.Windows.Forms.CheckBox
    Friend WithEvents BTNeng As System.Windows.Forms.Button
    Friend WithEvents BTNmnd As System.Windows.Forms.Button
    Friend WithEvents BFeg1 As System.Windows.Forms.Button
    Friend WithEvents BFmnd As System.Windows.Forms.Button
    Friend WithEvents LBeg1 As System.Windows.Forms.Label
    Friend WithEvents LBmnd As System.Windows.Forms.Label
    Friend WithEvents CBeg1 As System.Windows.Forms.CheckBox
    Friend WithEvents CBmnd As System.Windows.Forms.CheckBox
    Friend WithEvents RBeg1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBmnd As System.Windows.Forms.RadioButton
    Friend WithEvents BAphm As System.Windows.Forms.Button
    Friend WithEvents CAphm As System.Windows.Forms.CheckBox
    Friend WithEvents BTNphm As System.Windows.Forms.Button
End Class
