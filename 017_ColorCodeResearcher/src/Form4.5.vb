Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerCL As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainerCN As System.Windows.Forms.SplitContainer
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripMenuItemCopy_R2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy_G2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopy_B2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' The four fixed tables (チャート, RGB, RGB 横, RGB 縦) are built from Label1 to Label4 into
    ''' tables "a" to "d".
    ''' </summary>
    Dim LBLs() As Label
    Dim dtSetS As New DataSet
    Dim dtTbl1 As DataTable = dtSetS.Tables.Add("a")
    Dim dtTbl2 As DataTable = dtSetS.Tables.Add("b")
    Dim dtTbl3 As DataTable = dtSetS.Tables.Add("c")
    Dim dtTbl4 As DataTable = dtSetS.Tables.Add("d")
    Dim dtRow1, dtRow2, dtRow3, dtRow4 As DataRow
    Dim dtView1, dtView2, dtView3, dtView4 As DataView

    Public Sub New()
        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
