Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 再起動ボタンの横にある４つの［リセット］は一つの設定（settei(19)）なので、連動させます。
    ''' CBpass は、ここで他のチェックを変えたときに起きる連鎖イベントを止めます。
    ''' </summary>
    Private Sub CheckBoxReset_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged
        If CBpass Then Exit Sub
        CBpass = True
        Dim chk As Boolean = DirectCast(sender, CheckBox).Checked
        For Each cb As CheckBox In {CheckBox3, CheckBox4, CheckBox5, CheckBox6}
            cb.Checked = chk
        Next
        CBpass = False
    End Sub

End Class
