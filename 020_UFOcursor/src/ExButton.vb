Public Class ExButton
    Inherits System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        ' クリックしても、フォーカスを移さない（UFO の操作キーを奪わない）
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

End Class
