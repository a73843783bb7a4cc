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
                    resourceMan = New Global.System.Resources.ResourceManager("CallaLin.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property CallaLin16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CallaLin16"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property String1() As String
            Get
                Return ResourceManager.GetString("String1")
            End Get
        End Property

        Friend ReadOnly Property String2() As String
            Get
                Return ResourceManager.GetString("String2")
            End Get
        End Property

        Friend ReadOnly Property String3() As String
            Get
                Return ResourceManager.GetString("String3")
            End Get
        End Property

        Friend ReadOnly Property String4() As String
            Get
                Return ResourceManager.GetString("String4")
            End Get
        End Property

        Friend ReadOnly Property String5() As String
            Get
                Return ResourceManager.GetString("String5")
            End Get
        End Property

        Friend ReadOnly Property String6() As String
            Get
                Return ResourceManager.GetString("String6")
            End Get
        End Property

    End Module
End Namespace
