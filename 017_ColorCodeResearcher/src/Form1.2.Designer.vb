Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_ReverseColors2 As System.Windows.Forms.Button
    Friend WithEvents TrackBar_ColorB As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar_ColorG As System.Windows.Forms.TrackBar
    Friend WithEvents ButtonColorDialog As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown_G As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NumericUpDown_R As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_ColorR As System.Windows.Forms.TrackBar
    Friend WithEvents RadioButton_ForeColor As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_BackColor As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonColorPicker As System.Windows.Forms.Button
    Friend WithEvents Button_ColorTrackSync As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemCopyRGB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyHexSharp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonGradMixH As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItemCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_ColorReverse As System.Windows.Forms.Button
    Friend WithEvents ButtonGradMeianHV As System.Windows.Forms.Button
    Friend WithEvents ButtonGradMeianH As System.Windows.Forms.Button
    Friend WithEvents ButtonGradNoutanHV As System.Windows.Forms.Button
    Friend WithEvents ButtonGradNoutanH As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripMenuItemCopyBitMap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel_Label1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
End Class
