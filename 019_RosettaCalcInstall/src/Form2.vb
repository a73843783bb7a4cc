''' <summary>
''' Shows either the ReadMe or the TermsOfUse resource text in TextBox1, switched by the radio
''' buttons. Two buttons enlarge or shrink that text by two points, and hovering over the box gives
''' it focus.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Form2 の初期設定を行う

        TextBox1.Font = SystemInformation.MenuFont

    End Sub

    ''' <summary>
    ''' Switching buttons raises this for both radio buttons, so it runs twice; both runs show the
    ''' same text.
    ''' </summary>
    Private Sub RadioButtonS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If RadioButton1.Checked = True Then
            Dim readmeStr = My.Resources.ReadMe
            TextBox1.Text = readmeStr
            Me.Text = "ReadMe - Install"
        Else
            Dim eulaStr = My.Resources.TermsOfUse
            TextBox1.Text = eulaStr
            Me.Text = "TermsOfUse - Install"
        End If

        Me.Refresh()

        'TextBox1 に入っている文字列の最後にキャレットを移動する
        TextBox1.SelectionStart = TextBox1.TextLength
        'キャレットの後の選択される文字数を指定する
        TextBox1.SelectionLength = 0

        'TextBox1にフォーカスを移す
        TextBox1.Select()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim newFont As Font
        newFont = New Font(TextBox1.Font.Name, TextBox1.Font.Size + 2, FontStyle.Regular)

        TextBox1.Font = newFont
        TextBox1.Refresh()
        TextBox1.Select()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' The guard keeps the size positive: 5 shrinks to 3, and anything below 5 is left alone.
        If TextBox1.Font.Size < 5 Then Exit Sub
        Dim newFont0 As Font
        newFont0 = New Font(TextBox1.Font.Name, TextBox1.Font.Size - 2, FontStyle.Regular)

        TextBox1.Font = newFont0
        TextBox1.Refresh()
        TextBox1.Select()

    End Sub

    Private Sub TextBox1_MouseEnter(sender As Object, e As EventArgs) Handles TextBox1.MouseEnter
        'TextBox1を選択状態にする
        TextBox1.Select()

    End Sub

End Class
