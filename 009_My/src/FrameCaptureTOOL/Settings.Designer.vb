Imports System.Xml.Serialization
Namespace FrameCaptureTOOL
<Serializable()> _
Public Class Settings

#Region "--------------------  定数　--------------------"

#End Region
#Region "--------------------  変数　--------------------"


    ''' <summary>
    ''' シングルトンインスタンス
    ''' </summary>
    <NonSerialized()> _
    Private Shared _instance As Settings
    Private _settei As String() = New String() {"Settei"}

#End Region

#Region "--------------------  プロパティ　--------------------"
    Public Property Settei() As String()
        Get
            Return _settei
        End Get
        Set(ByVal value As String())
            _settei = value
        End Set
    End Property

    ''' <summary>
    ''' インスタンスを取得・設定する
    ''' </summary>
    <XmlIgnore()> _
    Public Shared Property Instance() As Settings
        Get
            If _instance Is Nothing Then
                _instance = New Settings
            End If

            Return _instance
        End Get
        Set(ByVal value As Settings)
            _instance = value
        End Set
    End Property


#End Region

#Region "--------------------  メソッド　--------------------"

    ''' <summary>
    ''' 設定をレジストリから読み込む（システム共通）
    ''' </summary>
    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String, ByRef str As String)

        ' 設定ファイルのレジストリキー取得
        Dim key As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        ' その他の設定
        str = DirectCast(key.GetValue(valueName), String)

        key.Close()
    End Sub

    ''' <summary>
    ''' 設定内容をレジストリに書き込む
    ''' </summary>
    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, ByRef str As String)
        ' レジストリキー取得
        Dim key As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        ' その他の設定
        key.SetValue(valueName, str)

        key.Close()
    End Sub

    ''' <summary>
    ''' 設定保存用のレジストリキー取得（存在しない場合は作成）
    ''' </summary>
    ''' <returns>レジストリサブキー</returns>
    Private Shared Function GetSettingRegistry() As Microsoft.Win32.RegistryKey
#If Not Win64 Then
        '代表して下記ソフトウェア名のレジストリいじる
        'ソフトのバージョンチェックをするプログラムがあるため
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\" + Application.CompanyName + "\" + Form1.MyAppName)
#Else
        Dim key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Wow6432Node\" + Application.CompanyName + "\" + Form1.MyAppName)
#End If

        Return key
    End Function
    Public Shared Function regkeyExist() As Boolean
#If Not Win64 Then
        '代表して下記ソフトウェア名のレジストリいじる
        'ソフトのバージョンチェックをするプログラムがあるため
        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\" + Application.CompanyName + "\" + Form1.MyAppName, False)
#Else
        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Wow6432Node\" + Application.CompanyName + "\" + Form1.MyAppName, False)
#End If
        If regKey Is Nothing Then
            Return False
        End If
        regKey.Close()
        Return True
    End Function
#End Region


End Class
End Namespace
