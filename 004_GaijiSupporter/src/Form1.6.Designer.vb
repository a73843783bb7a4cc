Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button_EudcReset4 As System.Windows.Forms.Button
    Friend WithEvents Button_EudcOFF4 As System.Windows.Forms.Button
    Friend WithEvents Button_EudcON4 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_DescSelect As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_DescALL As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox_DescFont As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel25 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_UnDescriptions As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Descriptions As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewEx1 As DataGridViewEx
    Friend WithEvents DGVEx_PUA As DataGridViewEx
    Friend WithEvents DataGridViewExEUDC As DataGridViewEx
    Friend WithEvents DGVEx_EUDCfiles As DataGridViewEx
    Friend WithEvents DGVEx_Description As DataGridViewEx
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button_LinkMEMO As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel26 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelColorCurve As System.Windows.Forms.Label
    Friend WithEvents LabelColorFitting As System.Windows.Forms.Label
    Friend WithEvents BtnColorInit As System.Windows.Forms.Button
    Friend WithEvents BtnColorReset As System.Windows.Forms.Button
    Friend WithEvents BtnColorGrid As System.Windows.Forms.Button
    Friend WithEvents BtnColorFitting As System.Windows.Forms.Button
    Friend WithEvents BtnColorCurve As System.Windows.Forms.Button
    Friend WithEvents LabelColorGrid As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents CheckBoxFitting As System.Windows.Forms.CheckBox
    Friend WithEvents Button_PitchReset As System.Windows.Forms.Button
    Friend WithEvents Button_PaintExecute As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel27 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
