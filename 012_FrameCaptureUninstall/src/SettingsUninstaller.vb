''' <summary>
''' The uninstaller's members of Settings: the uninstall entry that the installer writes under
''' HKCU\Software\Microsoft\Windows\CurrentVersion\Uninstall\<MyAppName>.
''' </summary>
Partial Public Class Settings

    Private Const UninstallerKey As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\"

    Public Shared Function regkeyExistUNINSTALLER() As Boolean
        Dim openKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(UninstallerKey & Form1.MyAppName, False)
        If openKey Is Nothing Then
            Return False
        End If
        openKey.Close()
        Return True
    End Function

    Public Shared Sub DeleteFromRegistryUNINSTALLER()
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(UninstallerKey & Form1.MyAppName)
    End Sub

End Class
