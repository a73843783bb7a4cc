''' <summary>
''' 換算表: the ruler's present size in each unit that Form1 measures in. It is filled when it opens
''' and every time Form1 brings it forward (KANSANHYOU), and settei(17) remembers whether it was open.
''' </summary>
Public Class Form2

    Private Sub Form2_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load, Me.Activated
        Dim H As Integer = Form1.Height
        Dim W As Integer = Form1.Width
        Dim mei() As String = {"pixel", "cm", "inch", "寸.jp（曲尺）", "寸.cn（市尺）", "鯨寸（鯨尺）"}
        Dim idx() As Integer = {0, 1, 2, 5, 6, 7}
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To idx.Length - 1
            Dim jH As Single = Form1.TanniKeisan(H, True, idx(i))
            Dim jW As Single = Form1.TanniKeisan(W, False, idx(i))
            DataGridView1.Rows.Add(mei(i), jH.ToString("F3"), jW.ToString("F3"),
                                   Math.Sqrt(jH * jH + jW * jW).ToString("F3"))
        Next
    End Sub

    Private Sub Form2_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        Form1.settei(17) = True.ToString
    End Sub

    Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only the user's own close forgets the table; at the end of the program it stays open, and
        ' Form1, closed by then, is left alone (touching it would make a new one).
        If e.CloseReason <> CloseReason.UserClosing Then Exit Sub
        Form1.settei(17) = False.ToString
        Form1.F2Available = False
    End Sub

    Private Sub Button_Teigi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Teigi.Click
        Form1.f1_ReShow_proc()
        Form1.Activate()
    End Sub

End Class
