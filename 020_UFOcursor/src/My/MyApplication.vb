Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.UFOcursor.Form1
        End Sub
    End Class
End Namespace
