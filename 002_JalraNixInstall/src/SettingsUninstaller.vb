Imports Microsoft.Win32

Namespace JalraNixTOOL
''' <summary>
''' The installer's members of the launcher's Settings: the uninstall entry that Windows lists
''' under HKCU\Software\Microsoft\Windows\CurrentVersion\Uninstall\<MyAppName>.
''' </summary>
Partial Public Class Settings

    Private Shared Function GetUninstallerRegistryKey() As RegistryKey
        Return Registry.CurrentUser.CreateSubKey _
            ("Software\Microsoft\Windows\CurrentVersion\Uninstall\" & My.Forms.Form1.MyAppName)
    End Function

    Public Shared Sub SaveToRegistryUNINSTALLER(ByVal valueName As String, ByVal str As String)
        Dim regkey As RegistryKey = GetUninstallerRegistryKey()
        regkey.SetValue(valueName, str)
        regkey.Close()
    End Sub

    Public Shared Sub SaveToRegistryUNinstallerDWORD(ByVal valueName As String, ByVal num As Integer)
        Dim regkey As RegistryKey = GetUninstallerRegistryKey()
        regkey.SetValue(valueName, num, RegistryValueKind.DWord)
        regkey.Close()
    End Sub
End Class
End Namespace
