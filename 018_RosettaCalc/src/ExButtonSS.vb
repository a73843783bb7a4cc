''' <summary>
''' A button that cannot take focus and, on each resize, sets its font to 38% of its smaller side in
''' points. It keeps the font it created in m_fntOwned so that font can be released later.
''' </summary>
Public Class ExButtonSS
    Inherits System.Windows.Forms.Button

    Private m_fntOwned As System.Drawing.Font

    Public Sub New()
        MyBase.New()
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        ' For example, 40x100 px at 96 DPI gives 30 pt, and so an 11.4 pt font.
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        Dim fntOld As System.Drawing.Font = m_fntOwned
        m_fntOwned = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.38F, Me.Font.Style)
        Me.Font = m_fntOwned
        ' On the first resize there is no old font, so the inherited font is left alone.
        If fntOld IsNot Nothing Then fntOld.Dispose()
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
