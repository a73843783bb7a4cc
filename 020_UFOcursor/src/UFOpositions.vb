''' <summary>
''' カーペット・UFO・スキャナーを開き直すときの共通処理。
''' </summary>
Module UFOpositions

    ''' <summary>
    ''' 開き直す前に、マウスポインタを Form1 に記録したカーペットの中心（LabelcursorX/Y）へ戻し、
    ''' UFO の位置をカーペット基準の既定位置（"***"）に戻します。
    ''' </summary>
    Friend Sub rePositioning()
        Cursor.Position = New Point(CInt(Form1.LabelcursorX.Text), CInt(Form1.LabelcursorY.Text))
        Form1.LabelufoX.Text = "***"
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
