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
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("UniCharGaijiLink.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  すべてについて、現在のスレッドの CurrentUICulture プロパティをオーバーライドします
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

        Friend ReadOnly Property brabetro_sGaijiSample() As String
            Get
                Return ResourceManager.GetString("brabetro_sGaijiSample", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property RosettaCalcTokuteiGaiji() As String
            Get
                Return ResourceManager.GetString("RosettaCalcTokuteiGaiji", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UniCharFinder() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("UniCharFinder", resourceCulture)
                Return CType(obj, System.Drawing.Icon)
            End Get
        End Property

        Friend ReadOnly Property UniCharFinderSampleGaiji() As String
            Get
                Return ResourceManager.GetString("UniCharFinderSampleGaiji", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property UniCharFinderSampleGaiji1() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UniCharFinderSampleGaiji1", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property

        Friend ReadOnly Property UniCharFinderSampleGaiji2() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("UniCharFinderSampleGaiji2", resourceCulture)
                Return CType(obj, Byte())
            End Get
        End Property
    End Module
End Namespace
