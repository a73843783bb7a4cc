Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBkp23 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel271 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp90 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp92 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp91 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp93 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel270 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp80 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp82 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp81 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp83 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel269 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp70 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp72 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp71 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp73 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel268 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp60 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp62 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp61 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp63 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel267 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp50 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp52 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp51 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp53 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel266 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp40 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp42 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp41 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp43 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel265 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp30 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp32 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp31 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp33 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel272 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkp01 As System.Windows.Forms.RadioButton

End Class
