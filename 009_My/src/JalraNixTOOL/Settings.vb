' Keeps one shared settings object, created on first use, and reads and writes single string
' values in a per-user registry key. The key path comes from the application's company name and
' Form1's MyAppName. The load and save methods create that key if it is absent, while regkeyExist
' only checks for it.
Imports Microsoft.Win32
Imports System.Xml.Serialization

Namespace JalraNixTOOL
<Serializable()> _
Partial Public Class Settings

    ''' <summary>
    ''' Starts as a one-element array; the property hands out this same array reference.
    ''' </summary>
    Private _settei As String() = {"Settei"}

    <NonSerialized()> _
    Private Shared _instance As Settings

    Public Property Settei() As String()
        Get
            Return _settei
        End Get
        Set(ByVal value As String())
            _settei = value
        End Set
    End Property

    <XmlIgnore()> _
    Public Shared Property Instance() As Settings
        Get
            ' Created on first read, so Instance never returns Nothing, even after being set to
            ' Nothing.
            If _instance Is Nothing Then
                _instance = New Settings()
            End If
            Return _instance
        End Get
        Set(ByVal value As Settings)
            _instance = value
        End Set
    End Property

    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim regkey As RegistryKey = GetSettingRegistry()
        str = CStr(regkey.GetValue(valueName))
        regkey.Close()
    End Sub

    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim regkey As RegistryKey = GetSettingRegistry()
        regkey.SetValue(valueName, str)
        regkey.Close()
    End Sub

    Private Shared Function GetSettingRegistry() As RegistryKey
        ' CreateSubKey opens the key writable and creates it if missing, so even loading a value
        ' creates the key.
        Dim regkey As RegistryKey = Registry.CurrentUser.CreateSubKey _
            ("Software\" & Application.CompanyName & "\" & My.Forms.Form1.MyAppName)
        Return regkey
    End Function

    Public Shared Function regkeyExist() As Boolean
        Dim regkey As RegistryKey = Registry.CurrentUser.OpenSubKey _
            ("Software\" & Application.CompanyName & "\" & My.Forms.Form1.MyAppName, False)
        If regkey Is Nothing Then
            Return False
        Else
            regkey.Close()
            Return True
        End If
    End Function
End Class
End Namespace
