Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LbsBina As System.Windows.Forms.Label
    Friend WithEvents ButtonBinOctHex As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel134 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel139 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbdBina00 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina01 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina05 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel141 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbdOcta05 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta00 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta01 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta02 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel142 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbdHexa01 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa05 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa00 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina08 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina07 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta08 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta07 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa08 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa11 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdHexa07 As System.Windows.Forms.RadioButton
    Friend WithEvents NumUpDnCmpl As System.Windows.Forms.NumericUpDown
    Friend WithEvents rbiCmpl0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina03 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina09 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdBina13 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta09 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdOcta03 As System.Windows.Forms.RadioButton
End Class
