<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem_EXIT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_angle As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_snJP As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_inch5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_centi As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_pixel As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripMenuItem_Maximize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Normalize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RadioButton_BR As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_TR As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_BL As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_TL As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RadioButton_snWH As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_snCN As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_inch3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_inch4 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel_Option As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_Reset1 As System.Windows.Forms.Label
    Friend WithEvents Label_VGA As System.Windows.Forms.Label
    Friend WithEvents Label_Minus100 As System.Windows.Forms.Label
    Friend WithEvents Label_Plus100 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Option As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Minus10 As System.Windows.Forms.Label
    Friend WithEvents Label_Plus10 As System.Windows.Forms.Label
    Friend WithEvents Label_Minus1000 As System.Windows.Forms.Label
    Friend WithEvents Label_Plus1000 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem_Minimize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Setting1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckBox_pixelX As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox_Extra As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Reset2 As System.Windows.Forms.Label
    Friend WithEvents Label_AS43 As System.Windows.Forms.Label
    Friend WithEvents Label_Plus1 As System.Windows.Forms.Label
    Friend WithEvents Label_Minus1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_XGA As System.Windows.Forms.Label
    Friend WithEvents Label_WXGA As System.Windows.Forms.Label
    Friend WithEvents Label_dummyC As System.Windows.Forms.Label
    Friend WithEvents Label_dummyR As System.Windows.Forms.Label
    Friend WithEvents Label_dummyL As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Scale As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableLayoutPanel_Control As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label_mvBR As System.Windows.Forms.Label
    Friend WithEvents Label_mvB As System.Windows.Forms.Label
    Friend WithEvents Label_mvBL As System.Windows.Forms.Label
    Friend WithEvents Label_mvR As System.Windows.Forms.Label
    Friend WithEvents Label_mvL As System.Windows.Forms.Label
    Friend WithEvents Label_mvTR As System.Windows.Forms.Label
    Friend WithEvents Label_mvT As System.Windows.Forms.Label
    Friend WithEvents Label_mvTL As System.Windows.Forms.Label
    Friend WithEvents Label_dnB As System.Windows.Forms.Label
    Friend WithEvents Label_dnR As System.Windows.Forms.Label
    Friend WithEvents Label_dnT As System.Windows.Forms.Label
    Friend WithEvents Label_dnL As System.Windows.Forms.Label
    Friend WithEvents Label_upR As System.Windows.Forms.Label
    Friend WithEvents Label_upL As System.Windows.Forms.Label
    Friend WithEvents Label_upB As System.Windows.Forms.Label
    Friend WithEvents Label_upT As System.Windows.Forms.Label
    Friend WithEvents Label_Change As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Center As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel_Formats As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBox_Center As System.Windows.Forms.CheckBox
    Friend WithEvents TableLayoutPanel_Settings As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_Base As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CheckBox_Location As System.Windows.Forms.CheckBox
    Friend WithEvents Label_dummyB As System.Windows.Forms.Label
    Friend WithEvents Label_dummyT As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_L As System.Windows.Forms.Panel
    Friend WithEvents Panel_R As System.Windows.Forms.Panel
    Friend WithEvents Panel_B As System.Windows.Forms.Panel
    Friend WithEvents 換算表ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_TaisyouSentaku As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 位置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LSC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LWC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_LET As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LEB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LEL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_LE1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LE4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LE3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LE2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 大きさToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_MEV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_MEH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_MRV As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_MRH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_MZS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_SizeInit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_SizeVGA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_SizeXGA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_SizeWXGA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCU As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_LCR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 定規ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_OuterFrame As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Location As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Scale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_TSKB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Setting2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator

End Class
