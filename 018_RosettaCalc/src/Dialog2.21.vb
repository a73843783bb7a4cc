' Handles the OK and Cancel buttons of a settings dialog. OK applies and saves the settings and
' sets Form1.LabelBG text to report the result. Unless the stay-displayed box is checked, OK then
' hides the dialog behind a briefly shown waiting dialog and returns focus to Form1. Cancel closes
' the dialog, and when it stays displayed, runs CancelResetter while its button text shows
' progress.
Option Explicit On
Option Strict On

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        '更新したSettingを適用する
        SettingExport()
        SaveUserADD()
        SaveUserDic()

        Form1.LabelBG.Text = "D2_OK"

        If Me.CheckBoxStayDisp.Checked = False Then
            Dim oldD2Point As Point = Me.Location
            Dim newD2Point As Point = New Point(0, 0)

            DialogWaiting.OK_Button.Visible = False
            DialogWaiting.Text = "お待ちください"
            DialogWaiting.Label1.Text = "設定内容を反映中です。。。"

            DialogWaiting.Label2.Text = "設定画面の表示を消去しています。"
            ' Centers the waiting dialog over this one, e.g. X=100, Width=400, waiting Width=200
            ' gives 100+200-100=200.
            newD2Point.X = CInt(oldD2Point.X + Me.Width / 2 - DialogWaiting.Width / 2)
            newD2Point.Y = CInt(oldD2Point.Y + Me.Height / 2 - DialogWaiting.Height / 2)

            DialogWaiting.LabelAnimation.Visible = False
            DialogWaiting.Location = newD2Point
            DialogWaiting.ShowInTaskbar = False
            DialogWaiting.Show()

            ' Forces painting now, since no messages are processed before it closes.
            DialogWaiting.Refresh()

            Me.Visible = False

            DialogWaiting.Close()
        Else
            Me.Visible = True
        End If

        System.Windows.Forms.Application.DoEvents()

        Form1.Activate()
        Form1.FocusSelector()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Blocks repeat clicks during processing, and is re-enabled at the end.
        Me.Cancel_Button.Enabled = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        '↓だけだと画面に残る？
        Me.Refresh()

        Form1.LabelBG.Text = "D2_Finish"

        If Me.CheckBoxStayDisp.Checked = True Then
            Me.Cancel_Button.Text = "処理中。。。"
            Me.Cancel_Button.Refresh()

            CancelResetter()

            Me.Cancel_Button.Text = "完了"
            Me.Cancel_Button.Refresh()
            MessageBox.Show("今回の変更はすべてキャンセルされました。", "キャンセル完了", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

            Me.Cancel_Button.Text = "キャンセル"
            Me.Cancel_Button.Refresh()
        End If

        Me.Cancel_Button.Enabled = True
        Me.Cancel_Button.Select()
    End Sub

End Class
