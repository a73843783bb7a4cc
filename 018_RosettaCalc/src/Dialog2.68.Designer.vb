Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkn4_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBknC_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBknB_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBknA_F As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_G As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn0_G As System.Windows.Forms.RadioButton
    Friend WithEvents RBknT_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkc3 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelKNJsmpN As System.Windows.Forms.Label
    Friend WithEvents RBkSN As System.Windows.Forms.RadioButton
    Friend WithEvents LBxL269 As System.Windows.Forms.Label
    Friend WithEvents LBxL268 As System.Windows.Forms.Label
    Friend WithEvents LBxL267 As System.Windows.Forms.Label
    Friend WithEvents LBxL266 As System.Windows.Forms.Label
    Friend WithEvents LBxL265 As System.Windows.Forms.Label
    Friend WithEvents LBxL264 As System.Windows.Forms.Label
    Friend WithEvents LBxL263 As System.Windows.Forms.Label
    Friend WithEvents LBxL262 As System.Windows.Forms.Label
    Friend WithEvents LBxL261 As System.Windows.Forms.Label
    Friend WithEvents LBxL260 As System.Windows.Forms.Label
    Friend WithEvents RBxL26 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_9 As System.Windows.Forms.RadioButton
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents LabelTaisuu As System.Windows.Forms.Label
    Friend WithEvents LabelMuryou As System.Windows.Forms.Label
    Friend WithEvents RBknT_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel64 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknU_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel86 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknV_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknV_1 As System.Windows.Forms.RadioButton
    Friend WithEvents CBkc7 As System.Windows.Forms.CheckBox
    Friend WithEvents RBknU_C As System.Windows.Forms.RadioButton
End Class
