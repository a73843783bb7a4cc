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
                    resourceMan = New Global.System.Resources.ResourceManager("JalraNixInstall.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Recycler30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recycler30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Uninstall30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Uninstall30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property JalraNix150() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("JalraNix150"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ToolJalraNix80() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ToolJalraNix80"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TermsOfUse() As String
            Get
                Return ResourceManager.GetString("TermsOfUse")
            End Get
        End Property

        Friend ReadOnly Property ReadMe() As String
            Get
                Return ResourceManager.GetString("ReadMe")
            End Get
        End Property

        Friend ReadOnly Property ScriptBase() As String
            Get
                Return ResourceManager.GetString("ScriptBase")
            End Get
        End Property

        Friend ReadOnly Property JalraNix1() As Byte()
            Get
                Return CType(ResourceManager.GetObject("JalraNix1"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Ionic_Zip() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Ionic_Zip"), Byte())
            End Get
        End Property

        Friend ReadOnly Property TOOLs() As Byte()
            Get
                Return CType(ResourceManager.GetObject("TOOLs"), Byte())
            End Get
        End Property

        Friend ReadOnly Property MiderixFntInstler() As Byte()
            Get
                Return CType(ResourceManager.GetObject("MiderixFntInstler"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Recycler() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Recycler"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Uninstall() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Uninstall"), Byte())
            End Get
        End Property

    End Module
End Namespace
