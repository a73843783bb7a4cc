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
                    resourceMan = New Global.System.Resources.ResourceManager("HAKARUsan.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property HAKARUsan_70() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HAKARUsan_70"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HAKARUsan_70W() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HAKARUsan_70W"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HAKARUsan_70H() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HAKARUsan_70H"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property num_ud() As String
            Get
                Return ResourceManager.GetString("num_ud")
            End Get
        End Property

        Friend ReadOnly Property rb_pixel() As String
            Get
                Return ResourceManager.GetString("rb_pixel")
            End Get
        End Property

        Friend ReadOnly Property rb_cm() As String
            Get
                Return ResourceManager.GetString("rb_cm")
            End Get
        End Property

        Friend ReadOnly Property rb_inch4() As String
            Get
                Return ResourceManager.GetString("rb_inch4")
            End Get
        End Property

        Friend ReadOnly Property rb_inch3() As String
            Get
                Return ResourceManager.GetString("rb_inch3")
            End Get
        End Property

        Friend ReadOnly Property rb_inch5() As String
            Get
                Return ResourceManager.GetString("rb_inch5")
            End Get
        End Property

        Friend ReadOnly Property rb_sunJP() As String
            Get
                Return ResourceManager.GetString("rb_sunJP")
            End Get
        End Property

        Friend ReadOnly Property rb_sunCN() As String
            Get
                Return ResourceManager.GetString("rb_sunCN")
            End Get
        End Property

        Friend ReadOnly Property rb_sunWH() As String
            Get
                Return ResourceManager.GetString("rb_sunWH")
            End Get
        End Property

    End Module
End Namespace
