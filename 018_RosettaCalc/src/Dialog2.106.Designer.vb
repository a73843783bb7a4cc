Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel244 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel254 As Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxKatapayadi As Windows.Forms.CheckBox
    Friend WithEvents LabelKatapayadi1 As Windows.Forms.Label
    Friend WithEvents ButtonKatapayadi As Windows.Forms.Button
    Friend WithEvents RBlv40 As Windows.Forms.RadioButton
    Friend WithEvents LBxc7 As Windows.Forms.Label
    Friend WithEvents RBxc7 As Windows.Forms.RadioButton
    Friend WithEvents LBxpA As Windows.Forms.Label
    Friend WithEvents RBxpA As Windows.Forms.RadioButton
    Friend WithEvents CbxOldSouthArabian3 As Windows.Forms.CheckBox
    Friend WithEvents CbxOldSouthArabian4 As Windows.Forms.CheckBox
    Friend WithEvents LabelLevantines2 As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel260 As Windows.Forms.TableLayoutPanel
    Friend WithEvents RBlvX1 As Windows.Forms.RadioButton
    Friend WithEvents RBlvX2 As Windows.Forms.RadioButton
    Friend WithEvents RBlvX0 As Windows.Forms.RadioButton
    Friend WithEvents LabelLevantines3 As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel261 As Windows.Forms.TableLayoutPanel
    Friend WithEvents CbxLevantines2 As Windows.Forms.CheckBox
    Friend WithEvents RBlvX3 As Windows.Forms.RadioButton
    Friend WithEvents RBbh11 As Windows.Forms.RadioButton
    Friend WithEvents RBbh10 As Windows.Forms.RadioButton
    Friend WithEvents LabelKatapayadi2 As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel262 As Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp13 As Windows.Forms.RadioButton
    Friend WithEvents RBkp12 As Windows.Forms.RadioButton
    Friend WithEvents RBkp10 As Windows.Forms.RadioButton
    Friend WithEvents RBkp11 As Windows.Forms.RadioButton
    Friend WithEvents RBlv90 As Windows.Forms.RadioButton
    Friend WithEvents CbxDravidians As Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel263 As Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel264 As Windows.Forms.TableLayoutPanel
    Friend WithEvents RBkp20 As Windows.Forms.RadioButton
    Friend WithEvents RBkp22 As Windows.Forms.RadioButton
    Friend WithEvents RBkp21 As Windows.Forms.RadioButton
End Class
