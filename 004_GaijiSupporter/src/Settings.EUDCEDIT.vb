Imports Microsoft.Win32

''' <summary>
''' The EUDC editor's own settings (HKCU\Software\Microsoft\EUDCEdit): the bitmap size under
''' "Bitmap" and the "R G B" colours under "Color". GaijiSupporter sets them before it starts the
''' editor.
''' </summary>
Partial Public Class Settings

    Private Const EUDCEDIT_REGKEY As String = "Software\Microsoft\EUDCEdit\"

    Public Shared Function regkeyExistEUDCEDITbmp() As Boolean
        Dim regkeyEE As RegistryKey = Registry.CurrentUser.OpenSubKey(EUDCEDIT_REGKEY & "Bitmap", False)
        If regkeyEE Is Nothing Then Return False
        regkeyEE.Close()
        Return True
    End Function

    Public Shared Function regkeyExistEUDCEDITcolor() As Boolean
        Dim regkeyEE As RegistryKey = Registry.CurrentUser.OpenSubKey(EUDCEDIT_REGKEY & "Color", False)
        If regkeyEE Is Nothing Then Return False
        regkeyEE.Close()
        Return True
    End Function

    Public Shared Sub LoadFromRegistryEUDCEDITbmp(ByVal valueName As String, ByRef bmpSize As Integer)
        Dim regkeyEE As RegistryKey = Registry.CurrentUser.OpenSubKey(EUDCEDIT_REGKEY & "Bitmap", False)
        bmpSize = CInt(regkeyEE.GetValue(valueName, bmpSize))
        regkeyEE.Close()
    End Sub

    Public Shared Sub LoadFromRegistryEUDCEDITcolor(ByVal valueName As String, ByRef str As String)
        Dim regkeyEE As RegistryKey = Registry.CurrentUser.OpenSubKey(EUDCEDIT_REGKEY & "Color", False)
        str = CStr(regkeyEE.GetValue(valueName, str))
        regkeyEE.Close()
    End Sub

    Public Shared Sub SaveToRegistryEUDCEDITbmp(ByVal valueName As String, ByVal bmpSize As Integer)
        Dim regkeyEE As RegistryKey = Registry.CurrentUser.CreateSubKey(EUDCEDIT_REGKEY & "Bitmap")
        regkeyEE.SetValue(valueName, bmpSize, RegistryValueKind.DWord)
        regkeyEE.Close()
    End Sub

    Public Shared Sub SaveToRegistryEUDCEDITcolor(ByVal valueName As String, ByVal str As String)
        Dim regkeyEE As RegistryKey = Registry.CurrentUser.CreateSubKey(EUDCEDIT_REGKEY & "Color")
        regkeyEE.SetValue(valueName, str)
        regkeyEE.Close()
    End Sub

End Class
