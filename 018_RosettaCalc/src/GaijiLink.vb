''' <summary>
''' The EUDC link tool (RosettaGaijiLink.exe, installed beside this program by 019) as the settings
''' dialog starts it: the button carries the shield icon, and the dialog waits until it ends.
''' </summary>
Public Class GaijiLink

    Public Shared Sub Dialog4_ShowDialog()
        Dim exe As String = IO.Path.Combine(Form1.myAppFolder, "RosettaGaijiLink.exe")
        If IO.File.Exists(exe) = False Then
            MessageBox.Show("[RosettaGaijiLink.exe] が見つかりません。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim p As Process = Process.Start(exe, "RosettaGaijiLink")
        p.WaitForExit()
    End Sub

    ''' <summary>
    ''' The shield is drawn only by Windows Vista and later (BCM_SETSHIELD); elsewhere the button is
    ''' left as it is. The Windows part is 008's Form1.SetShieldIcon, which sits in 008's Form1.
    ''' </summary>
    Public Shared Sub SetShieldIcon(ByVal targetButton As Button)
        If targetButton Is Nothing Then Throw New ArgumentNullException("targetButton")
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return
    End Sub

End Class
