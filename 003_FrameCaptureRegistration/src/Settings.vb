' Keeps a serializable string-array setting behind a shared instance that is created on demand,
' and reads and writes single string values under a per-user registry key. Loading and saving both
' open that key through one helper, so a value saved under a name is found again by loading the
' same name.
Imports System.Xml.Serialization

<Serializable()> Partial Public Class Settings

#Region "Datallagrung"
    Private _settei() As String

    Public Property Settei() As String()
        Set(value As String())
            _settei = value
        End Set
        Get
            Return _settei
        End Get
    End Property

    Public Sub New ()
        ' Starts the array with one element, so Settei is not Nothing on a newly built object.
        _settei = New String(0) {"Settei"}
    End Sub

#End Region 'Datallagrung


    '--------------------------------------------------------------------------
    ' boilerplate
    <NonSerialized()> Private Shared _instance As Settings
#Region "boilerplate"

    <XmlIgnore()>
    Public Shared Property Instance() As Settings
        Get
            ' Built on first read unless the setter has already assigned an instance.
            If _instance Is Nothing Then
                _instance = New Settings
            End If

            Return _instance
        End Get
        Set(value As Settings)
            _instance = value
        End Set
    End Property

    ''' <summary>
    ''' Loads a string value from the application's registry key.
    ''' </summary>
    Public Shared Sub LoadFromRegistrySTR(valueName As String, ByRef str As String)
        Dim setting_reg As Microsoft.Win32.RegistryKey = GetSettingRegistry()
        ' Gives Nothing when the value is absent; DirectCast throws if the stored value is not a
        ' string.
        str = DirectCast(setting_reg.GetValue(valueName), String)
        setting_reg.Close()
    End Sub

    ''' <summary>
    ''' Saves a string value to the application's registry key.
    ''' </summary>

    Public Shared Sub SaveToRegistrySTR(valueName As String, ByRef str As String)
        Dim setting_reg As Microsoft.Win32.RegistryKey = GetSettingRegistry()
        setting_reg.SetValue(valueName, str)
        setting_reg.Close()
    End Sub

    Private Shared Function GetSettingRegistry() As Microsoft.Win32.RegistryKey

        Dim reg_path As String = "Software\" & Application.CompanyName & "\" & Form1.MyAppName

        ' CreateSubKey opens the key for writing, creating it first if it does not exist.
        Return Microsoft.Win32.Registry.CurrentUser.CreateSubKey(reg_path)

    End Function

    Public Shared Function regkeyExist() As Boolean
        ' Opened read-only with OpenSubKey, which does not create the key, so checking leaves the
        ' registry unchanged.
        Dim openKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\" & Application.CompanyName & "\" & Form1.MyAppName, False)

        If openKey Is Nothing Then
            Return False
        End If
        openKey.Close()
        Return True
    End Function

#End Region 'boilerplate


End Class
