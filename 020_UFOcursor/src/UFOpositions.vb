''' <summary>
''' カーペット・UFO・スキャナーを開き直すときの共通処理。
''' </summary>
Module UFOpositions

    ''' <summary>
    ''' 開き直す前に、カーペット・疑似カーソル・UFO の位置を今のマウスポインタの位置に合わせて Form1 に記録します。
    ''' カーペットは大きさを保ったままポインタを中心に置き、UFO はその右下の角に置きます。
    ''' </summary>
    Friend Sub rePositioning()
        Dim p As Point = Cursor.Position
        Dim w As Integer = CInt(Form1.LabelcarpetW.Text)
        Dim h As Integer = CInt(Form1.LabelcarpetH.Text)
        Form1.LabelcursorX.Text = p.X.ToString
        Form1.LabelcursorY.Text = p.Y.ToString
        Form1.LabelcarpetX.Text = (p.X - w \ 2).ToString
        Form1.LabelcarpetY.Text = (p.Y - h \ 2).ToString
        Form1.LabelufoX.Text = (p.X + w \ 2).ToString
        Form1.LabelufoY.Text = (p.Y + h \ 2).ToString
    End Sub

End Module

Namespace MouseControlsLIB
    ''' <summary>
    ''' マウス操作（ホストの user32 mouse_event に送ります）。
    ''' </summary>
    Public Module MouseControls

        Private Declare Sub mouse_event Lib "user32.dll" (ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal dwData As Integer, ByVal dwExtraInfo As IntPtr)
        Private Const MOUSEEVENTF_LEFTDOWN As Integer = &H2
        Private Const MOUSEEVENTF_LEFTUP As Integer = &H4

        ''' <summary>今のマウスポインタの位置で左クリックします。</summary>
        Public Sub LeftClick()
            mouse_event(MOUSEEVENTF_LEFTDOWN, 0, 0, 0, IntPtr.Zero)
            mouse_event(MOUSEEVENTF_LEFTUP, 0, 0, 0, IntPtr.Zero)
        End Sub

    End Module
End Namespace
