' Places this small dialog beside DialogKanjiSyousuuten at the mouse's height; when the pointer
' enters Label1, it closes both forms and activates Dialog2.
#Region "Importsステートメント"
#End Region

Public Class Dialog8

    Private Sub Dialog8_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Dim w_point As System.Drawing.Point

        w_point = DialogKanjiSyousuuten.Location                              'フォーム位置を記録位置に移動
        ' X is the other dialog's right edge, and Y follows the current mouse position.
        w_point.X = w_point.X + DialogKanjiSyousuuten.Width
        w_point.Y = System.Windows.Forms.Control.MousePosition.Y
        Me.Location = w_point
    End Sub
    Private Sub Label1_MouseEnter(sender As Object, e As System.EventArgs) Handles Label1.MouseEnter
        DialogKanjiSyousuuten.Close()
        DialogKanjiSyousuuten.Dispose()             '２重消しになるが、恐らくキーボードマスク画面をクリックした場合
        '空白のエリアをクリックしないと反応しないため、これが保険になっている


        Me.Close()
        Me.Dispose()
        Dialog2.Activate()
    End Sub
End Class
