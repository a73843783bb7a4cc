Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents RBgAn As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAm As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAl As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAo As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel245 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBrm02 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrm01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBrm00 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelRumi1 As System.Windows.Forms.Label
    Friend WithEvents RBlv50 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAq As System.Windows.Forms.RadioButton
    Friend WithEvents RBgAp As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel230 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel236 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBbh01 As System.Windows.Forms.RadioButton
    Friend WithEvents RBbh00 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelBrahmi As System.Windows.Forms.Label
    Friend WithEvents CbxBrahmi As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonBrahmis As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel243 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel246 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel247 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelEgyptians2 As System.Windows.Forms.Label
    Friend WithEvents LabelMaya2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel249 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonGlagolitic As System.Windows.Forms.Button
    Friend WithEvents LabelCuneiforms2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel250 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBcf14 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf13 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf12 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf10 As System.Windows.Forms.RadioButton
    Friend WithEvents RBcf11 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel251 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgl00 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgl01 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelGlagolitic As System.Windows.Forms.Label
    Friend WithEvents RBcf05 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel253 As System.Windows.Forms.TableLayoutPanel
End Class
