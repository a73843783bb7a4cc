''' <summary>
''' Button whose Selectable style is cleared, so clicking it does not take focus.
''' </summary>
Public Class ButtonEx
    Inherits Button

    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.Selectable, False)
    End Sub

End Class
