''' <summary>
''' A track bar with the Selectable style turned off, so it cannot receive focus.
''' </summary>
Public Class ExTrackBar
    Inherits System.Windows.Forms.TrackBar

    Public Sub New()
        MyBase.New()
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

End Class
