Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GaijiSupporter.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property bian064() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bian064", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property bian096() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bian096", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property bian128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bian128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property bian256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bian256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property EudcIcon36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EudcIcon36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Icon 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property GaijiSupporter() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("GaijiSupporter", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property GaijiSupporter150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GaijiSupporter150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property icon064() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon064", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property icon096() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon096", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property icon128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property icon256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property brabetro_sGaijiSample() As String
            Get
                Return ResourceManager.GetString("brabetro_sGaijiSample", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property RosettaCalcTokuteiGaiji() As String
            Get
                Return ResourceManager.GetString("RosettaCalcTokuteiGaiji", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property taito064() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taito064", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property taito096() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taito096", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property taito128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taito128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property taito256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taito256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.String 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property UniCharFinderSampleGaiji() As String
            Get
                Return ResourceManager.GetString("UniCharFinderSampleGaiji", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
