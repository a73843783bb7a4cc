Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで必要です。"
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_LSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LWC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WLT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WLB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WLR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WLL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_LET As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LEB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LEL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator27 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_LE1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LE2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LE3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LE4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_MEV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_MEH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_MRV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_MRH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_MZS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_Maximize2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Minimize2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Normalize2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WebAccess As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_EasyPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_OpCL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_FLFx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_CYL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 色ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WYL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WRD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WGR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WBL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator28 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WBK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WNV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WGD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_WWH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WindowExpand10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_WindowReduce10 As System.Windows.Forms.ToolStripMenuItem

#End Region

End Class
