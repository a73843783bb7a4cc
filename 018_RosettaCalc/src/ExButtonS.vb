''' <summary>
''' A button that cannot take focus and, on each resize, sets its font to half its smaller side in
''' points. The last font it made is kept in m_Font and disposed once its replacement is in place.
''' </summary>
Public Class ExButtonS
    Inherits System.Windows.Forms.Button

    Private m_Font As System.Drawing.Font

    Public Sub New()
        MyBase.New()
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        Dim oldFont As System.Drawing.Font = m_Font
        m_Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.5F, Me.Font.Style)
        Me.Font = m_Font
        ' Disposal comes after the swap, so the font being disposed is no longer the control's
        ' font.
        If oldFont IsNot Nothing Then oldFont.Dispose()
        MyBase.OnResize(e)
    End Sub

    Private Function PixelsToPoints(ByVal Pixels As Single, ByVal fVertical As Boolean) As Single
        Dim flResolution As Single
        Dim Gr As System.Drawing.Graphics
        Gr = CreateGraphics()
        flResolution = IIf(fVertical, Gr.DpiY, Gr.DpiX)
        Gr.Dispose()
        Return (Pixels * 72 / flResolution)
    End Function

End Class
