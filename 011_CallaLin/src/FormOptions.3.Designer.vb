Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents CheckBoxOptionHINT As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonWindow As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel28 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxFrameHINT As System.Windows.Forms.CheckBox
    Friend WithEvents LabelColorSample As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Bx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Gx As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_Rx As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ColorB As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_ColorG As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ColorR As System.Windows.Forms.TrackBar
    Friend WithEvents Button_ColorTrackSync As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents ButtonColorDialog As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TrackBar_ColorA As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown_A As System.Windows.Forms.NumericUpDown

End Class
