Imports System
Imports System.IO
Imports System.Xml.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32

''' <summary>
''' Serializable for BinaryFormatter in the registry. Public read/write properties for
''' XmlSerializer.
''' </summary>
<Serializable()> _
Partial Public Class Settings
    ' ＸＭＬを作成、利用するクラス
    ' ユーザーデータの管理クラス
    ' フィールド
    Private _text As String
    Private _number As Integer
    ''' <summary>
    ''' _settei backs Settei. XmlSerializer round-trips only the public read/write properties Text,
    ''' Number and Settei, while BinaryFormatter copies every instance field not marked
    ''' NonSerialized, private ones included.
    ''' </summary>
    Private _settei() As String
    ''' <summary>
    ''' Field initializers run before the constructor body, so Settei is still Nothing here and
    ''' listOfSettei starts as Nothing.
    ''' </summary>
    Private listOfSettei() As String = Settei

    Public Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            _text = value
        End Set
    End Property
    Public Property Number() As Integer
        Get
            Return _number
        End Get
        Set(ByVal value As Integer)
            _number = value
        End Set
    End Property
    Public Property Settei() As String()
        Get
            Return _settei
        End Get
        Set(ByVal value As String())
            _settei = value
        End Set
    End Property
    '初期設定をする
    Public Sub New()
        ' XmlSerializer needs this parameterless constructor and calls it before applying what it
        ' reads, so an element missing from the file keeps the default set here.
        _text = "Text"
        _number = 0
        ' A fresh instance has a one-element Settei, not Nothing.
        _settei = New String() {"Settei"}
    End Sub
    Private CodePage() As String = {"932", "936", "949", "950"}


    ' 唯一のインスタンス
    <NonSerialized()> _
    Private Shared _instance As Settings

    ' インスタンスの取得 / 設定
    <XmlIgnore()> _
    Public Shared Property Instance() As Settings
        Get
            ' Created on first use. XmlIgnore keeps it out of the XML.
            If _instance Is Nothing Then _instance = New Settings()
            ' The same object is returned until the setter, LoadFromRegistryBIN or LoadFromXmlFile
            ' replaces it.
            Return _instance
        End Get
        Set(ByVal value As Settings)
            ' Assigning Nothing makes the next read of Instance create a new default Settings.
            _instance = value
        End Set
    End Property

    ' レジストリから読み込むときに Settings 以外の型を受け付けない
    Private NotInheritable Class SettingsBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' Any type name other than the exact full name of Settings throws SerializationException
        ''' with that name as its message, and deserialization stops. assemblyName is not checked.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            If typeName = GetType(Settings).FullName Then Return GetType(Settings)
            Throw New System.Runtime.Serialization.SerializationException(typeName)
        End Function
    End Class

    '設定ファイルを保存するディレクトリとファイル名を指定
    '（ConsoleアプリケーションとWindowsアプリケーションの場合）
    Private Shared Function GetSettingPath() As String
        'ローミング ユーザー設定（ローカル ネットワーク環境に保存）
        Dim thePath As String = IO.Path.Combine( _
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName & "\" & Application.ProductName & "\" & _
            Application.ProductName & ".config")
        ' With company C and product P, the result is the ApplicationData folder joined with
        ' C\P\P.config, a file inside the folder GetSettingDir returns. Both must keep the same
        ' C\P part.
        Return thePath
    End Function

    Private Shared Function GetSettingDir() As String
        'ローミング ユーザー設定（ローカル ネットワーク環境に保存）
        Dim dir As String = IO.Path.Combine( _
            Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName & "\" & Application.ProductName)
        Return dir
    End Function


    ''' <summary>
    ''' CreateSubKey opens HKCU\Software\C\P for writing and creates it if it is absent, so every
    ''' caller also creates the key. Callers must Close the returned key.
    ''' </summary>
    Private Shared Function GetSettingRegistry() As Microsoft.Win32.RegistryKey
        Dim RegKey As String = "Software\" & _
              Application.CompanyName & "\" & _
              Application.ProductName
        Dim regkeyExist As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.CreateSubKey(RegKey)
        Return regkeyExist
    End Function

    ''' <summary>
    ''' Opens the company-level key read-only. Unlike GetSettingRegistry, it creates nothing.
    ''' </summary>
    Public Shared Function registC_Exist() As Boolean
        Dim RegKey As String = "Software\" & _
            Application.CompanyName
        Dim regkeyCompany As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.OpenSubKey(RegKey, False)
        If regkeyCompany Is Nothing Then
            Return False
        Else
            regkeyCompany.Close()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Checks the same key that GetSettingRegistry opens, without creating it.
    ''' </summary>
    Public Shared Function registP_Exist() As Boolean
        Dim RegKey As String = "Software\" & _
              Application.CompanyName & "\" & _
              Application.ProductName
        Dim regkeyExist As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.OpenSubKey(RegKey, False)

        If regkeyExist Is Nothing Then
            Return False
        Else
            regkeyExist.Close()
            Return True
        End If
    End Function

    Public Shared Function DefaultCodePage() As String
        'デフォルトのコードページ932(Shift-JIS)を取得する
        Dim enc As System.Text.Encoding = _
            System.Text.Encoding.Default
        ' Encoding.Default reports the system's ANSI code page, so every EUDC method below works
        ' under a key that follows the machine's locale. For example, 932 gives EUDC\932.
        Dim KeyDefault As Integer = enc.CodePage
        Return KeyDefault.ToString
    End Function

    Public Shared Sub LoadFromRegistryEUDC(ByVal valueName As String, _
            ByRef str As String)
        Dim regKey As String = "EUDC\" & DefaultCodePage()
        Dim eudcRegkey As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.OpenSubKey(regKey, False)
        ' If the code-page key is missing, str is set to Nothing rather than left as passed.
        If eudcRegkey Is Nothing Then
            str = Nothing
            Exit Sub
        End If
        ' A missing value gives Nothing. A non-string value makes DirectCast throw.
        str = DirectCast(eudcRegkey.GetValue(valueName), String)
        eudcRegkey.Close()
    End Sub

    ''' <summary>
    ''' As an example, a string value A and a binary value B give key = {A, B} and str = {data of A,
    ''' Nothing}. If the code-page key is missing, both arrays are left as passed.
    ''' </summary>
    Public Shared Sub LoadFromRegistryEUDC_ALL(ByRef key() As String, _
            ByRef str() As String)
        Dim regKey As String = "EUDC\" & DefaultCodePage()
        Dim eudcRegkey As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.OpenSubKey(regKey, False)
        If eudcRegkey Is Nothing Then
            Exit Sub
        End If
        Dim valueName As String
        Dim valueNames() As String = eudcRegkey.GetValueNames()
        Dim i As Integer = 0
        For Each valueName In valueNames
            ' Both arrays grow together. A non-string value leaves str(i) Nothing so indexes stay
            ' aligned with key. With no values, the caller's arrays are left as passed.
            ReDim Preserve key(i), str(i)
            key(i) = valueName
            If eudcRegkey.GetValueKind(valueName) = Microsoft.Win32.RegistryValueKind.String Then
                str(i) = DirectCast(eudcRegkey.GetValue(valueName), String)
            End If
            i += 1
        Next
        eudcRegkey.Close()
    End Sub

    Public Shared Sub SaveToRegistryEUDC(ByVal valueName As String, _
            ByRef str As String)
        Dim regKey As String = "EUDC\" & DefaultCodePage()
        Dim eudcRegkey As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.CreateSubKey(regKey)
        ' The string is stored as a REG_SZ value. CreateSubKey makes the code-page key if needed.
        ' A Nothing str makes SetValue throw.
        eudcRegkey.SetValue(valueName, str)
        eudcRegkey.Close()
    End Sub
    Public Shared Sub DeleteFromRegistryEUDC(ByVal valueName As String)
        ' Returns quietly when the code-page key is missing. DeleteValue throws if the value
        ' itself is absent.
        If regkeyExistEUDC() = False Then
            Exit Sub
        End If

        Dim regKey As String = "EUDC\" & DefaultCodePage()
        ' CreateSubKey is used because it returns a writable key, which DeleteValue needs.
        ' OpenSubKey with False would return a read-only one.
        Dim eudcRegkey As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.CreateSubKey(regKey)
        eudcRegkey.DeleteValue(valueName)
        eudcRegkey.Close()
    End Sub
    ''' <summary>
    ''' Read-only existence probe that DeleteFromRegistryEUDC runs before it opens the key for
    ''' writing.
    ''' </summary>
    Public Shared Function regkeyExistEUDC() As Boolean
        ' レジストリに登録済みの場合
        Dim RegKey As String = "EUDC\" & _
            DefaultCodePage()
        Dim regkeyAP As Microsoft.Win32.RegistryKey = _
            Registry.CurrentUser.OpenSubKey(RegKey, False)

        If regkeyAP Is Nothing Then
            Return False
        Else
            regkeyAP.Close()
            Return True
        End If
    End Function
    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String, _
            ByRef str As String)
        Dim regkey As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        ' GetSettingRegistry always returns a key, so only the value can be absent. An absent
        ' value gives Nothing, and a non-string value makes DirectCast throw.
        str = DirectCast(regkey.GetValue(valueName), String)

        regkey.Close()
    End Sub


    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, _
            ByRef str As String)
        Dim regkey As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        ' The value goes in the same product key as the blob written by SaveToRegistryBIN. A
        ' shared value name would make one overwrite the other.
        regkey.SetValue(valueName, str)

        regkey.Close()
    End Sub


    Public Shared Sub LoadFromRegistryBIN(ByVal valueName As String)
        Dim bf As New BinaryFormatter()
        bf.Binder = New SettingsBinder()
        Dim regkey As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        ' With no stored value, Instance is left unchanged.
        If regkey.GetValue(valueName) Is Nothing Then
            regkey.Close()
            Exit Sub
        End If

        ' DirectCast throws if the value holds anything other than a byte array, such as a string
        ' written by SaveToRegistrySTR under the same name.
        Dim b() As Byte = DirectCast(
            regkey.GetValue(valueName), Byte())

        Dim ms As New IO.MemoryStream(b, False)
        ' Replaces the shared Instance with the stored copy.
        Instance = DirectCast(bf.Deserialize(ms), Settings)
        ms.Close()

        regkey.Close()
    End Sub

    Public Shared Sub SaveToRegistryBIN(ByVal valueName As String)
        Dim ms As New IO.MemoryStream()
        Dim bf As New BinaryFormatter()
        ' Reading Instance here creates a default Settings if none exists yet, so saving before
        ' any load stores the constructor defaults.
        bf.Serialize(ms, Instance)

        Dim regkey As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        ' The whole object goes into one REG_BINARY value, which LoadFromRegistryBIN reads back
        ' with the same valueName.
        regkey.SetValue(valueName, ms.ToArray())

        ms.Close()
        regkey.Close()
    End Sub

    Public Shared Sub LoadFromXmlFile(ByRef sts As Boolean)
        '設定ファイルから読み込む
        Dim settingFile As String = GetSettingPath()
        ' A missing file or folder, malformed XML and a failed cast are all caught here alike, and
        ' they cannot be told apart afterwards.
        Try
            'ファイルを開く
            Dim fs As New FileStream( _
                settingFile, FileMode.Open, FileAccess.Read)
            Dim conf As Object
            Try
                'XMLシリアル化オブジェクトを作成
                Dim xmlFormatter As New XmlSerializer(GetType(Settings))
                conf = xmlFormatter.Deserialize(fs)
            Finally
                ' The file is closed in Finally, so it is released even when Deserialize throws.
                fs.Close()
            End Try
            ' Instance is replaced only after the file is closed and the cast succeeds.
            Instance = DirectCast(conf, Settings)
            ' sts is False on any failure, and Instance is then left as it was.
            sts = True '正しく読み込めた
        Catch ex As Exception
            sts = False  '読み込めなかった
        End Try
    End Sub

    Public Shared Sub SaveToXmlFile()
        '設定ファイルを保存する場所
        Dim settingDir As String = GetSettingDir()
        '設定ファイルを保存するディレクトリがなければ、作成
        If Not Directory.Exists(settingDir) Then
            ' FileStream does not create folders, so the folder must exist first. FileMode.Create
            ' truncates an existing file.
            Directory.CreateDirectory(settingDir)
        End If
        Dim fs As FileStream
        ' This is the same path LoadFromXmlFile reads, so a save followed by a load round-trips
        ' Text, Number and Settei.
        Dim settingFile As String = GetSettingPath()
        '書き込むファイルが既に存在している場合は、上書きする
        fs = New FileStream( _
            settingFile, FileMode.Create, FileAccess.Write)
        ' FileMode.Create has already emptied the file at this point, so if Serialize throws, the
        ' Finally still closes it but the file may be left partly written.
        Try
            'XMLシリアル化オブジェクトを作成
            Dim xmlFormatter As New XmlSerializer(GetType(Settings))
            'XMLシリアル化して保存
            xmlFormatter.Serialize(fs, Instance)
        Finally
            fs.Close()
        End Try
    End Sub

End Class
