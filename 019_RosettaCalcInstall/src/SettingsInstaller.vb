Imports Microsoft.Win32

''' <summary>
''' The installer's members of the Settings class: the EUDC links of HKCU\EUDC\<code page>, the
''' uninstall entry that Windows lists under
''' HKCU\Software\Microsoft\Windows\CurrentVersion\Uninstall\<MyAppName>, and the removal of the
''' program's own key.
''' </summary>
Partial Public Class Settings

    Public Shared Function DefaultCodePage() As String
        'デフォルトのコードページ932(Shift-JIS)を取得する
        Return System.Text.Encoding.Default.CodePage.ToString
    End Function

    Public Shared Sub LoadFromRegistryEUDC_ALL(ByRef key() As String, ByRef str() As String)
        Dim eudcRegkey As RegistryKey = Registry.CurrentUser.OpenSubKey("EUDC\" & DefaultCodePage(), False)
        If eudcRegkey Is Nothing Then Exit Sub
        Dim i As Integer = 0
        For Each valueName As String In eudcRegkey.GetValueNames()
            ' Both arrays grow together; a value that is no string leaves str(i) Nothing.
            ReDim Preserve key(i), str(i)
            key(i) = valueName
            If eudcRegkey.GetValueKind(valueName) = RegistryValueKind.String Then
                str(i) = DirectCast(eudcRegkey.GetValue(valueName), String)
            End If
            i += 1
        Next
        eudcRegkey.Close()
    End Sub

    Public Shared Sub SaveToRegistryEUDC(ByVal valueName As String, ByVal str As String)
        Dim eudcRegkey As RegistryKey = Registry.CurrentUser.CreateSubKey("EUDC\" & DefaultCodePage())
        eudcRegkey.SetValue(valueName, str)
        eudcRegkey.Close()
    End Sub

    Private Shared Function GetUninstallerRegistryKey() As RegistryKey
        Return Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall\" & Form1.MyAppName)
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

    ''' <summary>Deletes HKCU\Software\Company\MyAppName with all its values; regkeyExist is False after.</summary>
    Public Shared Sub DeleteMyAppRegistry()
        Registry.CurrentUser.DeleteSubKeyTree("Software\" & Application.CompanyName & "\" & Form1.MyAppName, False)
    End Sub

End Class
