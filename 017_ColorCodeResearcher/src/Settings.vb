' Keeps one shared Settings object holding a text, a number and a string array, and moves it
' between memory and per-user storage as an XML file, a binary file, or binary and string values
' in the registry. Callers reach the current object through Instance, which creates a default
' object on first read. Each Load method replaces that object and each Save method writes it. Both
' file formats share one path under the user's application data folder, and the registry methods
' share one key under the current user.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization

<Serializable()> _
Partial Public Class Settings

    Private _text As String
    Private _number As Integer
    Private _settei As String()

    ''' <summary>
    ''' Field initializers run before the constructor body, so this copies whatever Settei returns
    ''' before New assigns _settei.
    ''' </summary>
    Private listOfSettei As String() = Settei

    ''' <summary>
    ''' XmlSerializer calls this constructor before filling in the public properties read from the
    ''' file, so these defaults remain for any element the file lacks.
    ''' </summary>
    Public Sub New()
        _text = "Text"
        _number = 0
        _settei = {"Settei"}
    End Sub

#Region "プロパティ"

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

#End Region

#Region "シングルトン"

#Region "インスタンス"

    <NonSerialized()> _
    Private Shared _instance As Settings

    <System.Xml.Serialization.XmlIgnore()> _
    Public Shared Property Instance() As Settings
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

#End Region

#End Region

    ''' <summary>
    ''' sts returns True after the file is read and Instance is replaced. It returns False on any
    ''' exception, such as a missing file or malformed XML, and Instance then keeps its previous
    ''' object.
    ''' </summary>
    Public Shared Sub LoadFromXmlFile(ByRef sts As Boolean)
        Dim path As String = GetSettingPath()
        Try
            Using fs As New FileStream(path, FileMode.Open, FileAccess.Read)
                Dim obj As Object
                Dim xs As New XmlSerializer(GetType(Settings))
                obj = xs.Deserialize(fs)
                fs.Close()
                Settings.Instance = DirectCast(obj, Settings)
            End Using
            sts = True
        Catch ex As Exception
            sts = False
        End Try
    End Sub

    Public Shared Sub SaveToXmlFile()
        Dim path As String = GetSettingDir()
        ' FileMode.Create does not make missing folders, so the company and product folder is
        ' created first. An existing file is overwritten, and exceptions reach the caller.
        If Directory.Exists(path) = False Then Directory.CreateDirectory(path)
        path = GetSettingPath()
        Dim fs As New FileStream(path, FileMode.Create, FileAccess.Write)
        Dim xs As New XmlSerializer(GetType(Settings))
        xs.Serialize(fs, Settings.Instance)
        fs.Close()
    End Sub

#Region "バイナリファイル"

    ' 逆シリアル化で許可する型を設定クラスとその内容に限定する
    Private NotInheritable Class SettingsBinder
        Inherits Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' Called for each type name in the stream. Only Settings and String() are mapped, and any
        ''' other name throws, which stops Deserialize.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            If typeName = GetType(Settings).FullName Then Return GetType(Settings)
            If typeName = GetType(String()).FullName Then Return GetType(String())
            Throw New Runtime.Serialization.SerializationException("許可されていない型です: " & typeName)
        End Function
    End Class

    ''' <summary>
    ''' There is no Catch here, so a missing file, an XML file at the same path or a rejected type
    ''' propagates to the caller and leaves Instance unchanged.
    ''' </summary>
    Public Shared Sub LoadFromBinaryFile()
        Dim path As String = GetSettingPath()
        Dim obj As Object
        Using fs As New FileStream(path, _
        FileMode.Open, FileAccess.Read)
            Dim f As New BinaryFormatter()
            f.Binder = New SettingsBinder()
            obj = _
             f.Deserialize(fs)
            fs.Close()
        End Using

        Settings.Instance = DirectCast(obj, Settings)
    End Sub

    Public Shared Sub SaveToBinaryFile()
        Dim path As String = GetSettingDir()
        If Directory.Exists(path) = False Then Directory.CreateDirectory(path)
        path = GetSettingPath()
        Dim fs As New FileStream(path, _
        FileMode.Create, FileAccess.Write)
        Dim f As New BinaryFormatter()

        f.Serialize(fs, Settings.Instance)
        fs.Close()
    End Sub

#End Region

#Region "レジストリ"

    Public Shared Sub LoadFromRegistryBIN(ByVal valueName As String)
        Dim bf As New BinaryFormatter()
        ' Simple style records type names without full assembly version details, so data saved by
        ' one build still binds in another.
        bf.AssemblyFormat = Runtime.Serialization.Formatters.FormatterAssemblyStyle.Simple
        bf.Binder = New SettingsBinder()

        Dim regKey As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        Try
            ' A missing value leaves Instance as it was. A non-binary value makes the DirectCast
            ' throw, and Finally still closes the key.
            If regKey.GetValue(valueName) IsNot Nothing Then
                Dim bs As Byte() = DirectCast(regKey.GetValue(valueName), Byte())
                Dim ms As New MemoryStream(bs, False)
                Settings.Instance = DirectCast(bf.Deserialize(ms), Settings)
                ms.Close()
            End If
        Finally
            regKey.Close()
        End Try
    End Sub

    Public Shared Sub LoadFromRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim regKey As Microsoft.Win32.RegistryKey = GetSettingRegistry()
        ' An absent value puts Nothing in str, and a non-string value throws InvalidCastException.
        str = DirectCast(regKey.GetValue(valueName), String)
        regKey.Close()
    End Sub

    Public Shared Sub SaveToRegistryBIN(ByVal valueName As String)
        Dim ms As New MemoryStream()
        Dim bs As Byte()
        'バイナリ形式にシリアル化
        Dim bf As New BinaryFormatter()
        bf.AssemblyFormat = Runtime.Serialization.Formatters.FormatterAssemblyStyle.Simple

        ' Serializing into memory first lets the registry receive one Byte array, stored as a
        ' binary value that LoadFromRegistryBIN reads back under the same name.
        bf.Serialize(ms, Settings.Instance)
        bs = ms.ToArray()

        Dim regKey As Microsoft.Win32.RegistryKey = GetSettingRegistry()

        regKey.SetValue(valueName, bs)
        ms.Close()
        regKey.Close()
    End Sub

    ''' <summary>
    ''' str is only read. It is stored as a string value and replaces any earlier value of that
    ''' name.
    ''' </summary>
    Public Shared Sub SaveToRegistrySTR(ByVal valueName As String, ByRef str As String)
        Dim regKey As Microsoft.Win32.RegistryKey = GetSettingRegistry()
        regKey.SetValue(valueName, str)
        regKey.Close()
    End Sub

#End Region

#Region "ユーティリティ"
    ''' <summary>
    ''' Example: with company name Co and product name App, the path ends in Co\App\App.config under
    ''' the roaming application data folder.
    ''' </summary>
    Private Shared Function GetSettingPath() As String
        Return IO.Path.Combine( _
        Environment.GetFolderPath( _
        Environment.SpecialFolder.ApplicationData), _
        Application.CompanyName & "\" _
        & Application.ProductName & "\" _
        & Application.ProductName & ".config")

    End Function

    Private Shared Function GetSettingDir() As String

        Return IO.Path.Combine( _
        Environment.GetFolderPath( _
        Environment.SpecialFolder.ApplicationData), _
        Application.CompanyName & "\" _
        & Application.ProductName)
    End Function

    ''' <summary>
    ''' CreateSubKey opens the key writable and creates it when absent, so even the load methods
    ''' create it. Each caller closes the returned key.
    ''' </summary>
    Private Shared Function GetSettingRegistry() _
     As Microsoft.Win32.RegistryKey
        Return _
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey( _
           "Software\" & Application.CompanyName & "\" & Application.ProductName)
    End Function


    ''' <summary>
    ''' Opens read-only and closes at once, so unlike GetSettingRegistry it reports whether the
    ''' company key exists without creating it.
    ''' </summary>
    Public Shared Function registC_Exist() As Boolean
        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(
            "Software\" & Application.CompanyName, False)
        If regKey Is Nothing Then Return False
        regKey.Close()
        Return True
    End Function

    ''' <summary>
    ''' Same test one level deeper, for the product key that the registry methods use.
    ''' </summary>
    Public Shared Function registP_Exist() As Boolean
        Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(
            "Software\" & Application.CompanyName & "\" & Application.ProductName, False)
        If regKey Is Nothing Then Return False
        regKey.Close()
        Return True
    End Function

#End Region

End Class
