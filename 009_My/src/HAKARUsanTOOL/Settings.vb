' Keeps a string-array setting behind a lazily created shared instance, and reads and writes
' string values under a per-user registry key built from the company name and Form1.MyAppName.
' Load and save create that key when absent, whereas regkeyExist only opens it read-only, so call
' it before either to learn whether the key existed.
Imports Microsoft.Win32

Namespace HAKARUsanTOOL
<Serializable()> _
Public Class Settings

    Private _settei() As String
    Public Property Settei() As String()
        Get
            Return _settei
        End Get
        Set(ByVal value() As String)
            _settei = value
        End Set
    End Property

    <NonSerialized()> _
    Private Shared _instance As Settings

    Public Sub New()
        ' The default holds one element, so a new instance never exposes a null array.
        _settei = New String() {"Settei"}
    End Sub

    <Xml.Serialization.XmlIgnore()> _
    Public Shared Property Instance() As Settings
        Get
            ' The first read creates a default instance; assigning through the setter replaces it
            ' for all callers.
            If _instance Is Nothing Then
                _instance = New Settings()
            End If
            Return _instance
        End Get
        Set(ByVal value As Settings)
            _instance = value
        End Set
    End Property

    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String,ByRef str As String)
        Dim regkey As RegistryKey = GetSettingRegistry()
        ' A missing value leaves str as Nothing; a non-string value such as a DWORD makes
        ' DirectCast throw.
        str = DirectCast(regkey.GetValue(valueName), String)
        regkey.Close()
    End Sub
    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim regkey As RegistryKey = GetSettingRegistry()
        regkey.SetValue(valueName, str)
        regkey.Close()
    End Sub

    Private Shared Function GetSettingRegistry() As RegistryKey
        Dim regkey As RegistryKey = _
           Registry.CurrentUser.CreateSubKey("Software\" & Application.CompanyName & "\" & Form1.MyAppName)
        Return regkey
    End Function

    Public Shared Function regkeyExist() As Boolean
        Dim key As Microsoft.Win32.RegistryKey = _
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\" & Application.CompanyName & "\" & Form1.MyAppName, False)
        If key Is Nothing Then
            Return False
        End If
        key.Close()
        Return True
    End Function
End Class
End Namespace
