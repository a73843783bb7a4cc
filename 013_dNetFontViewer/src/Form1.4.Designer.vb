Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelPoint5 As System.Windows.Forms.Label
    Friend WithEvents LabelPoint4 As System.Windows.Forms.Label
    Friend WithEvents LabelPoint3 As System.Windows.Forms.Label
    Friend WithEvents LabelPoint2 As System.Windows.Forms.Label
    Friend WithEvents LabelEx21 As System.Windows.Forms.Label
    Friend WithEvents PanelExample3 As System.Windows.Forms.Panel
    Friend WithEvents LabelEx3x As System.Windows.Forms.Label
    Friend WithEvents LabelEx31 As System.Windows.Forms.Label
    Friend WithEvents LabelEx33 As System.Windows.Forms.Label
    Friend WithEvents LabelEx32 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelEX4 As System.Windows.Forms.Panel
    Friend WithEvents PanelEX3 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem_FontViewer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Properties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckBoxICON As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGaiji As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem_Explorer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_View As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxMongolV As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewExUnx As DataGridViewEx
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LinkLabel4x As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3x As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2x As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1x As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel

End Class
