' Holds a string-array setting in a shared instance created on first use, and reads or writes
' single string values under a per-user registry key. That key's path is built from the company
' name and a name taken from Form1. Each registry helper opens the key, acts on it and closes it,
' independently of the shared instance.
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports Microsoft.Win32

Namespace TalmeTec

<Serializable()> _
Public Class Settings

#Region "attributes"
    ''' <summary>
    ''' A fresh instance starts with a one-element array.
    ''' </summary>
    Private _settei As String() = {"Settei"}

    ' this class is a singleton
    <NonSerialized()> _
    Private Shared _instance As Settings
#End Region

#Region "properties"
    Public Property Settei As String()
        Get
            Return _settei
        End Get
        Set(value As String())
            _settei = value
        End Set
    End Property
#End Region

#Region "Construction and instancing"
    Public Sub New()
    End Sub
    <XmlIgnore()> _
    Public Shared Property Instance() As Settings
        Get
            ' Created on first read unless the setter has already assigned an instance.
            If (_instance Is Nothing) Then
                _instance = New Settings()
            End If
            Return _instance
        End Get
        Set(value As Settings)
            _instance = value
        End Set
    End Property
#End Region

#Region "Methods REG"

    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim key As RegistryKey = GetSettingRegistry()
        ' GetValue returns Nothing for a missing value, so str becomes Nothing.
        str = CType(key.GetValue(valueName), String)
        key.Close()
    End Sub
    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim key As RegistryKey = GetSettingRegistry()
        key.SetValue(valueName, str)
        key.Close()
    End Sub
    Private Shared Function GetSettingRegistry() As RegistryKey
        ' CreateSubKey opens the key, or creates it if absent, so even loading creates the key.
        Dim reg As RegistryKey = Registry.CurrentUser.CreateSubKey( _
            "Software\" & Application.CompanyName & _
            "\" & My.Forms.Form1.MyAppName)
        Return reg
    End Function

    Public Shared Function regkeyExist() As Boolean
        ' OpenSubKey does not create the key and returns Nothing when it is absent, so checking
        ' for it has no side effect.
        Dim regkey As RegistryKey = Registry.CurrentUser.OpenSubKey( _
            "Software\" & Application.CompanyName & _
            "\" & My.Forms.Form1.MyAppName, False)
        If regkey Is Nothing Then
            Return False
        Else
            regkey.Close()
            Return True
        End If
    End Function
#End Region

End Class

End Namespace
