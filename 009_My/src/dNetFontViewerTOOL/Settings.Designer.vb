Option Explicit On
Option Strict On

Imports Microsoft.Win32

Namespace dNetFontViewerTOOL
<Serializable()> _
Public Class Settings

    <NonSerialized()> _
    Private Shared _instance As Settings

    <System.Xml.Serialization.XmlIgnore()> _
    Public Shared Property Instance As Settings
        Get
            If _instance Is Nothing Then
                _instance = New Settings()
            End If
            Return _instance
        End Get
        Set(ByVal value As Settings)
            _instance = value
        End Set
    End Property

#Region "変数宣言項目"

    ''設定情報
    Property Settei As String() = {"Settei"}
#End Region

#Region "変数登録処理"
    ''' <summary>
    ''' レジストリからオブジェクトを読み込み(String)
    ''' </summary>
    ''' <param name="valueName"></param>
    ''' <param name="str"></param>
    ''' <remarks></remarks>
    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim RegKey As RegistryKey = GetSettingRegistry()
        str = CType(RegKey.GetValue(valueName), String)
        RegKey.Close()
    End Sub

    ''' <summary>
    ''' レジストリにオブジェクトを登録(String)
    ''' </summary>
    ''' <param name="valueName"></param>
    ''' <param name="str"></param>
    ''' <remarks></remarks>
    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim RegKey As RegistryKey = GetSettingRegistry()
        RegKey.SetValue(valueName, str)
        RegKey.Close()
    End Sub

    ''' <summary>
    ''' レジストリデータのルートディレクトリ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function GetSettingRegistry() As RegistryKey
        Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\" + System.Windows.Forms.Application.CompanyName + "\" + Form1.MyAppName)
        Return regKey
    End Function

    ''' <summary>
    ''' レジストリキーの存在チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function regkeyExist() As Boolean
        Dim regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" + System.Windows.Forms.Application.CompanyName + "\" + Form1.MyAppName, False)
        If regKey Is Nothing Then
            Return False
        End If
        regKey.Close()
        Return True
    End Function
#End Region

End Class
End Namespace
