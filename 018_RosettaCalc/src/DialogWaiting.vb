''' <summary>
''' Waiting dialog that animates a four-frame marker once per second while shown and lets the user
''' cancel. OK sets Form1.canceled to True and closes the dialog. Closing stops Timer1 and disposes
''' the form. Becoming visible resets the frame counter and restarts the timer, and hiding stops it
''' and clears the text.
''' </summary>
Public Class DialogWaiting

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK

        ' The dialog only raises the flag on Form1; it stops no work itself.
        Form1.canceled = True

        Me.Close()
    End Sub

    Private Sub Dialog5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        LabelAnimation.Text = ""
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub

    Private Sub Dialog5_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        'ウィンドウが表示されたあとに実行する処理
        System.Windows.Forms.Application.DoEvents()
        ' TopMost stays on only until Shown, which brings the dialog to the front once without
        ' keeping it above other windows.
        Me.TopMost = False
        Me.BringToFront()
        Me.Refresh()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        LabelAnimation.Visible = True
        OK_Button.Visible = True
        Select Case cnt
            Case 0
                LabelAnimation.Text = "● ○ ○ ○ 　✈　　　"
            Case 1
                LabelAnimation.Text = "○ ● ○ ○ 　　✈　　"
            Case 2
                LabelAnimation.Text = "○ ○ ● ○ 　　　✈　"
            Case 3
                LabelAnimation.Text = "○ ○ ○ ● 　　　　✈"
                ' Setting -1 lets the increment below wrap cnt back to frame 0.
                cnt = -1
        End Select
        cnt = cnt + 1
        Me.Refresh()
    End Sub

    Private cnt As Integer = 0

    Private Sub Dialog5_VisibleChanged(sender As Object, e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            ' Each time the dialog becomes visible, the animation restarts at frame 0.
            cnt = 0
            Timer1.Start()
        Else
            Timer1.Stop()
            LabelAnimation.Text = ""
        End If
    End Sub

   
    Private Sub Dialog5_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Stop()
        Me.Dispose()

    End Sub
End Class
