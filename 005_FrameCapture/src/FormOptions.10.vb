Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    '画質調整の見本画像（アプリのリソース画像）
    Private Sub GetResourcePic()
        Dim pIMG As Image = My.Resources.FrameCapture150
        GETpic(pIMG.Size, pIMG)
    End Sub

End Class
