Option Strict On
Option Explicit On

Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("dNetFontViewer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property dNetFontViewer() As System.Drawing.Icon
            Get
                Return CType(ResourceManager.GetObject("dNetFontViewer"), System.Drawing.Icon)
            End Get
        End Property

        '''<summary>Wikipedia 各言語版：17 のタブ区切り項目、CRLF 区切りの行。</summary>
        Friend ReadOnly Property LanguagesWiki() As String
            Get
                Return ResourceManager.GetString("LanguagesWiki")
            End Get
        End Property

        '''<summary>世界人権宣言の各言語版：7 つ（または 8 つ）のタブ区切り項目、CRLF 区切りの行。</summary>
        Friend ReadOnly Property LanguagesUniUDHR() As String
            Get
                Return ResourceManager.GetString("LanguagesUniUDHR")
            End Get
        End Property

        '''<summary>Unicode の区画：開始コード、終了コード、英名、区画名、かな、登録済（割り当て済みの文字数）、定義枠（符号位置の数）のタブ区切り、CRLF 区切りの行。</summary>
        Friend ReadOnly Property Uni_BlocksData() As String
            Get
                Return ResourceManager.GetString("Uni_BlocksData")
            End Get
        End Property

    End Module
End Namespace
