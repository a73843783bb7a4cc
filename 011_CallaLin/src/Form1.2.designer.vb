Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem_WS3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WS4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WS5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WS6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WS7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WSX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WS8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WS9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_TaisyouSentaku As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WRV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WRH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WZS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WZI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WZM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_Colors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_CBK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_CRD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_CGR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_CBL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_CNV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_CGD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_CGB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_CWH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WMC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WL1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WL4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WL2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WL3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_Location As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Size As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WWC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCL As System.Windows.Forms.ToolStripMenuItem

End Class
