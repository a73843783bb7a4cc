''' <summary>
''' A check box that cannot take focus and sizes its font from its smaller side whenever it is
''' resized or its text changes, using a smaller factor for longer captions. PixelsToPoints converts
''' pixels to points with the DPI of the axis being measured.
''' </summary>
Public Class ExCheckBoxS
    Inherits System.Windows.Forms.CheckBox

    Public Sub New()
        MyBase.New()
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        ' IIf evaluates both calls, so the DPI is read twice, and only the result for the smaller
        ' side is used.
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        ' Up to two characters, including empty text, use 45%, three use 40%, and four or more use
        ' 31%, so 20 pt becomes 9, 8 or 6.2 pt.
        Select Case Me.Text.Length
            Case Is <= 2
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.45F, Me.Font.Style)
            Case 3
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.4F, Me.Font.Style)
            Case Else
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.31F, Me.Font.Style)
        End Select
        MyBase.OnResize(e)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        Select Case Me.Text.Length
            Case Is <= 2
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.45F, Me.Font.Style)
            Case 3
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.4F, Me.Font.Style)
            Case Else
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.31F, Me.Font.Style)
        End Select
        MyBase.OnTextChanged(e)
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
