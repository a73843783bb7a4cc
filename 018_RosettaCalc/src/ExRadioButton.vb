''' <summary>
''' A radio button with the Selectable style turned off, so it cannot receive focus.
''' </summary>
Public Class ExRadioButton
    Inherits System.Windows.Forms.RadioButton

    Public Sub New()
        MyBase.New()
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

End Class
