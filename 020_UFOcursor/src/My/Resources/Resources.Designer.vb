Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  リソースの検索などに使用する、厳密に型指定されたリソース クラスです。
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("UFOcursor.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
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
        Friend ReadOnly Property dummyGif() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dummyGif", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property MacroSampleBG10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MacroSampleBG10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property MacroSampleBG7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MacroSampleBG7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property MacroSampleBG8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MacroSampleBG8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property MacroSampleBGV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MacroSampleBGV", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property MacroSampleBGX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MacroSampleBGX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property NZwork_N2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NZwork_N2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property NZwork_Z2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NZwork_Z2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1C_do_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1C_do_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1D_re_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1D_re_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1E_mi_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1E_mi_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1F_fa_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1F_fa_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_1G_so_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_1G_so_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2A_ra_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2A_ra_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2B_si_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2B_si_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property organ_2C_do_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("organ_2C_do_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ka_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ka_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_0() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_0", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_A() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_B() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_C() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_C", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_D() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_D", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.IO.UnmanagedMemoryStream 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property perc_Ko_E() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("perc_Ko_E", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 SETTEI_MESSAGE1 をローカライズします。
        '''</summary>
        Friend ReadOnly Property SETTEI_MESSAGE1() As String
            Get
                Return ResourceManager.GetString("SETTEI_MESSAGE1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 SETTEI_MESSAGE2 をローカライズします。
        '''</summary>
        Friend ReadOnly Property SETTEI_MESSAGE2() As String
            Get
                Return ResourceManager.GetString("SETTEI_MESSAGE2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 SETTEI_MESSAGE3 をローカライズします。
        '''</summary>
        Friend ReadOnly Property SETTEI_MESSAGE3() As String
            Get
                Return ResourceManager.GetString("SETTEI_MESSAGE3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 START_MESSAGE1A をローカライズします。
        '''</summary>
        Friend ReadOnly Property START_MESSAGE1A() As String
            Get
                Return ResourceManager.GetString("START_MESSAGE1A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 START_MESSAGE1B をローカライズします。
        '''</summary>
        Friend ReadOnly Property START_MESSAGE1B() As String
            Get
                Return ResourceManager.GetString("START_MESSAGE1B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 START_MESSAGE2A をローカライズします。
        '''</summary>
        Friend ReadOnly Property START_MESSAGE2A() As String
            Get
                Return ResourceManager.GetString("START_MESSAGE2A", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  文字列 START_MESSAGE2B をローカライズします。
        '''</summary>
        Friend ReadOnly Property START_MESSAGE2B() As String
            Get
                Return ResourceManager.GetString("START_MESSAGE2B", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Icon 型のローカライズされた (アイコン) リソースを検索します。
        '''</summary>
        Friend ReadOnly Property UFOcursor() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("UFOcursor", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  System.Drawing.Bitmap 型のローカライズされたリソースを検索します。
        '''</summary>
        Friend ReadOnly Property UFOcursor150() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("UFOcursor150", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
