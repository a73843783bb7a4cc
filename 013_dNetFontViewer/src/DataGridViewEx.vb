''' <summary>
''' 各画面で使う DataGridView。呼び出し側は DataGridView 自身のメンバーとイベントだけを使います。
''' </summary>
Public Class DataGridViewEx
    Inherits DataGridView

    Public Sub New()
        Me.DoubleBuffered = True
    End Sub

End Class
