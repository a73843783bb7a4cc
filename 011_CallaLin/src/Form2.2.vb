Partial Public Class Form2

    ''' <summary>
    ''' 簡易パネルの位置と大きさを メイン画面の窓枠（curr, chou, tann）に写して、両方を描き直します。
    ''' Ini_FormLocate と Ini_SizeAndColor の逆算です。表示される（Shown）までは何もしません。
    ''' </summary>
    Public Sub Form1_refresher()
        If Not initialized Or Me.IsDisposed Then Exit Sub
        If Form1.OSverSW = "10" And Form1.Win10sw Then
            Form1.chou = Me.Width - ww * 2
            Form1.tann = Me.Height - ww
            Form1.curr = New Point(Me.Location.X + Me.Width / 2 - ww, Me.Location.Y + Me.Height / 2 - ww / 2)
        Else
            Form1.chou = Me.Width
            Form1.tann = Me.Height
            Form1.curr = New Point(Me.Location.X + Me.Width / 2, Me.Location.Y + Me.Height / 2)
        End If
        Form1.Frame()
        Call Label1_refresher()
    End Sub

    ' Label1_MouseMove / MouseUp と組になり、ドラッグの起点を記憶する
    Private Sub Label1_MouseDown(sender As Object, e As MouseEventArgs) Handles _
        Label1.MouseDown, Panel_L.MouseDown, Panel_R.MouseDown, Panel_B.MouseDown
        If (e.Button And MouseButtons.Left) = MouseButtons.Left Then
            mousePoint = New Point(e.X, e.Y)
        End If
    End Sub

End Class
