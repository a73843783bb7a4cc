Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents rbdHexa03 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa09 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa13 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa14 As System.Windows.Forms.RadioButton
    Friend WithEvents LbkCmpl As System.Windows.Forms.Label
    Friend WithEvents rbdBina14 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina04 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta04 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa10 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa04 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel138 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbkCmpl1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbkCmpl0 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelBODH01 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel144 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelBODH02 As System.Windows.Forms.Label
    Friend WithEvents rbiCmpl1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina06 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta06 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa06 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel150 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_IntCmpl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LBLUpDnCmpl As System.Windows.Forms.Label
    Friend WithEvents rbmnCmpl2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbmnCmpl3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbmnCmpl1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbmnCmpl0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBkmA_C As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel152 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBknH_K As System.Windows.Forms.RadioButton
    Friend WithEvents RBknR_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RBknQ_2 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNbodh1 As System.Windows.Forms.Button
End Class
