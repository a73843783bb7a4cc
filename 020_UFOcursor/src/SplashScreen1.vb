''' <summary>
''' スプラッシュ画面：起動時と終了時に、アプリ名とバージョンを表示します。
''' Label1 は終了時のメッセージ、LabelLicence はライセンス状態（呼び出し側が設定）を表示します。
''' Timer1 が時間切れになると閉じます。
''' </summary>
Public NotInheritable Class SplashScreen1

    Private Sub SplashScreen1_Load(sender As Object, e As EventArgs) Handles Me.Load
        LabelAppName.Text = Application.ProductName
        LabelVersion.Text = "Version " & Application.ProductVersion
        LabelCopyright.Text = "© " & Application.CompanyName
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Close()
    End Sub

End Class
