Imports System.IO

''' <summary>
''' 追加説明：要点と ReadMe の説明とを切り替えて表示します。（Form1.ButtonDesc から開かれます）
''' </summary>
Public Class Dialog1

    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "追加説明 : " & Form1.MyAppName & " のシェアウェア登録"
        RadioButtonYouten.Checked = True
        TextBoxDesc.Text = YoutenText()
    End Sub

    Private Function YoutenText() As String
        Return "【要点】" & vbCrLf & vbCrLf &
               "１．[コピー Copy] ボタンで「シリアル番号」をコピーします。" & vbCrLf &
               "２．当方サイトの「ご登録　Registration」ページを開き、" & vbCrLf &
               "　　フォームにシリアル番号を貼り付けて送信します。" & vbCrLf &
               "３．[ＯＫ] ボタンで登録の準備を完了します。" & vbCrLf &
               "４．後日届く「登録キー」ファイル（frc_～.regkey）を" & vbCrLf &
               "　　Activation で適用すると、シェアウェア登録が完了します。"
    End Function

    Private Sub RadioButtons_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonYouten.CheckedChanged, RadioButtonReadMe.CheckedChanged
        If RadioButtonYouten.Checked Then
            TextBoxDesc.Text = YoutenText()
        Else
            Dim readMePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                                                    Application.CompanyName, Form1.MyAppName, "ReadMe.txt")
            If File.Exists(readMePath) Then
                TextBoxDesc.Text = File.ReadAllText(readMePath)
            Else
                TextBoxDesc.Text = "ReadMe.txt が見つかりません。" & vbCrLf & readMePath
            End If
        End If
    End Sub

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
