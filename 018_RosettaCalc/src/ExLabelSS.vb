''' <summary>
''' A label whose font becomes 40% of its smaller side, converted to points, on every resize. It
''' leaves its control styles unchanged.
''' </summary>
Public Class ExLabelSS
    Inherits System.Windows.Forms.Label

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.4F, Me.Font.Style)
        MyBase.OnResize(e)
    End Sub

    Private Function PixelsToPoints(ByVal Pixels As Single, ByVal fVertical As Boolean) As Single
        Dim flResolution As Single
        Dim Gr As System.Drawing.Graphics
        Gr = CreateGraphics()
        ' DpiY converts heights and DpiX converts widths, so a 50 px side at 96 DPI is 37.5 pt and
        ' gives a 15 pt font.
        flResolution = IIf(fVertical, Gr.DpiY, Gr.DpiX)
        Gr.Dispose()
        Return (Pixels * 72 / flResolution)
    End Function

End Class
