''' <summary>
''' ちらつきを抑えるダブルバッファのパネル（FormTOOL の DblBfrPanel1）
''' </summary>
Public Class dblBfrPanel
    Inherits Panel

    Public Sub New()
        Me.DoubleBuffered = True
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
    End Sub

End Class
