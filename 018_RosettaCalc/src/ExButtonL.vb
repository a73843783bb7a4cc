''' <summary>
''' A button that cannot take focus and rescales its font to its smaller side whenever it is resized
''' or its text changes, shrinking the font for longer captions. Both handlers convert that side to
''' points through PixelsToPoints, pick a factor from the text length, then replace the font and
''' dispose the previous font this control created.
''' </summary>
Public Class ExButtonL
    Inherits System.Windows.Forms.Button

    ' Font created by this control, kept so it can be released when replaced.
    Private mOwnFont As System.Drawing.Font

    Public Sub New()
        MyBase.New()
        ' Turning off Selectable keeps the button from receiving focus.
        Me.SetStyle(System.Windows.Forms.ControlStyles.Selectable, False)
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        ' IIf evaluates both arguments, so both sides are converted and only the smaller one's
        ' result is kept: 30x80 px at 96 DPI gives 30*72/96 = 22.5 pt.
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        ' One character gets 70% of that size, two get 50%, and anything else, including empty
        ' text, gets 40%.
        Select Case Me.Text.Length
            Case 1
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.7F, Me.Font.Style)
            Case 2
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.5F, Me.Font.Style)
            Case Else
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.4F, Me.Font.Style)
        End Select
        ' The inherited starting font is not disposed, because mOwnFont stays Nothing until this
        ' control has made a font.
        If mOwnFont IsNot Nothing Then mOwnFont.Dispose()
        mOwnFont = Me.Font
        MyBase.OnResize(e)
    End Sub

    ''' <summary>
    ''' Repeats the resize sizing so that a new caption gets its length-based factor at once.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        Dim flSmaller As Single
        flSmaller = IIf((Me.Height < Me.Width), PixelsToPoints(Me.Height, True), PixelsToPoints(Me.Width, False))
        Select Case Me.Text.Length
            Case 1
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.7F, Me.Font.Style)
            Case 2
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.5F, Me.Font.Style)
            Case Else
                Me.Font = New System.Drawing.Font(Me.Font.Name, flSmaller * 0.4F, Me.Font.Style)
        End Select
        If mOwnFont IsNot Nothing Then mOwnFont.Dispose()
        mOwnFont = Me.Font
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
