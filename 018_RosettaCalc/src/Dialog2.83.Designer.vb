Partial Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumUpDnRdix As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel161 As System.Windows.Forms.TableLayoutPanel

    Friend WithEvents rbdRadix5 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdRadix0 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdRadix6 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdRadix2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdRadix3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdRadix1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbdRadix4 As System.Windows.Forms.RadioButton
    Friend WithEvents BTNrdx1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel163 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbsRdix1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbsRdix0 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanelRadix As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelRoman2 As System.Windows.Forms.Label
    Friend WithEvents NumUpDnRadix4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumUpDnRadix3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumUpDnRadix2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumUpDnRadix1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelRoman1 As System.Windows.Forms.Label
    Friend WithEvents LabelAryabhata5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel171 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBays3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBays2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBays0 As System.Windows.Forms.RadioButton
    Friend WithEvents RBays1 As System.Windows.Forms.RadioButton
    Friend WithEvents NumUpDnRadix5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents rbhxCmpl1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbhxCmpl0 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel173 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RBgt1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBgt0 As System.Windows.Forms.RadioButton
End Class
