' Typed access to the embedded resources: icons, a bitmap and several text messages. Every
' property goes through one ResourceManager for the "JalraNix.Resources" set of this assembly,
' which is created on first use and then reused. Each lookup passes the Culture value. Culture is
' Nothing until something sets it, and then lookups follow the current thread's UI culture.
Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' Not locked: two threads arriving at once may each build a manager and the last
                ' assignment wins; both managers behave the same.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the embedded resource name, otherwise lookups fail
                    ' with MissingManifestResourceException.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("JalraNix.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property JalraNix() As System.Drawing.Icon
            Get
                ' GetObject returns Nothing for a missing key, and CType of Nothing gives Nothing,
                ' so callers get Nothing rather than an exception; a stored value of another type
                ' would throw InvalidCastException.
                Dim obj As Object = ResourceManager.GetObject("JalraNix", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property JalraNix150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("JalraNix150", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  RecommendedFonts に類似した型の、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property RecommendedFonts() As String
            Get
                ' GetString falls back through parent cultures to the neutral resources and
                ' returns Nothing only when the key is absent from all of them.
                Return ResourceManager.GetString("RecommendedFonts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RosettaCalcAppli() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("RosettaCalcAppli", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        '''<summary>
        '''  UFASmsgONLY に類似した型の、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property UFASmsgONLY() As String
            Get
                Return ResourceManager.GetString("UFASmsgONLY", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  UFASmsgWithOthers に類似した型の、ローカライズされた文字列を検索します。
        '''</summary>
        Friend ReadOnly Property UFASmsgWithOthers() As String
            Get
                Return ResourceManager.GetString("UFASmsgWithOthers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UniCharFinder() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("UniCharFinder", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property
    End Module
End Namespace
