Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkm2_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkSB As System.Windows.Forms.RadioButton
    Friend WithEvents RBkS3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkS1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkSZ As System.Windows.Forms.RadioButton
    Friend WithEvents RBkS2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkSH As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel29 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmD_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmD_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel28 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkmC_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmC_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents RBkn9_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn9_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn7_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn8_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn5_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn6_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn4_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn3_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn2_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkn1_6 As System.Windows.Forms.RadioButton
End Class
