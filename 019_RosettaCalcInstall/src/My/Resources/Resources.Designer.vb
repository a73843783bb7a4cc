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
                    resourceMan = New Global.System.Resources.ResourceManager("RosettaCalcInstall.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Activation30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Activation30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Recycler30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Recycler30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Registration30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Registration30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Uninstall30() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Uninstall30"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RosettaCalc150() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RosettaCalc150"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ToolRosettaCalc80T() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ToolRosettaCalc80T"), System.Drawing.Bitmap)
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

        Friend ReadOnly Property AncientDate() As String
            Get
                Return ResourceManager.GetString("AncientDate")
            End Get
        End Property

        Friend ReadOnly Property UserTokuteiGaijiFont() As String
            Get
                Return ResourceManager.GetString("UserTokuteiGaijiFont")
            End Get
        End Property

        Friend ReadOnly Property UserADD() As String
            Get
                Return ResourceManager.GetString("UserADD")
            End Get
        End Property

        Friend ReadOnly Property UserBrailleManJP() As String
            Get
                Return ResourceManager.GetString("UserBrailleManJP")
            End Get
        End Property

        Friend ReadOnly Property UserBrailleModJP() As String
            Get
                Return ResourceManager.GetString("UserBrailleModJP")
            End Get
        End Property

        Friend ReadOnly Property UserDic() As String
            Get
                Return ResourceManager.GetString("UserDic")
            End Get
        End Property

        Friend ReadOnly Property UserUnits() As String
            Get
                Return ResourceManager.GetString("UserUnits")
            End Get
        End Property

        Friend ReadOnly Property UserWP3() As String
            Get
                Return ResourceManager.GetString("UserWP3")
            End Get
        End Property

        Friend ReadOnly Property UserWP3T() As String
            Get
                Return ResourceManager.GetString("UserWP3T")
            End Get
        End Property

        Friend ReadOnly Property UserFonts() As String
            Get
                Return ResourceManager.GetString("UserFonts")
            End Get
        End Property

        Friend ReadOnly Property UserADDI() As String
            Get
                Return ResourceManager.GetString("UserADDI")
            End Get
        End Property

        Friend ReadOnly Property UserBrailleManJPI() As String
            Get
                Return ResourceManager.GetString("UserBrailleManJPI")
            End Get
        End Property

        Friend ReadOnly Property UserBrailleModJPI() As String
            Get
                Return ResourceManager.GetString("UserBrailleModJPI")
            End Get
        End Property

        Friend ReadOnly Property UserDicI() As String
            Get
                Return ResourceManager.GetString("UserDicI")
            End Get
        End Property

        Friend ReadOnly Property UserWP3I() As String
            Get
                Return ResourceManager.GetString("UserWP3I")
            End Get
        End Property

        Friend ReadOnly Property UserFontsI() As String
            Get
                Return ResourceManager.GetString("UserFontsI")
            End Get
        End Property

        Friend ReadOnly Property RosettaCalc() As Byte()
            Get
                Return CType(ResourceManager.GetObject("RosettaCalc"), Byte())
            End Get
        End Property

        Friend ReadOnly Property RosettaExtra() As Byte()
            Get
                Return CType(ResourceManager.GetObject("RosettaExtra"), Byte())
            End Get
        End Property

        Friend ReadOnly Property MultiReStarter() As Byte()
            Get
                Return CType(ResourceManager.GetObject("MultiReStarter"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Registration() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Registration"), Byte())
            End Get
        End Property

        Friend ReadOnly Property Activation() As Byte()
            Get
                Return CType(ResourceManager.GetObject("Activation"), Byte())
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

        Friend ReadOnly Property TOOLs() As Byte()
            Get
                Return CType(ResourceManager.GetObject("TOOLs"), Byte())
            End Get
        End Property

        Friend ReadOnly Property RosettaGaijiLink() As Byte()
            Get
                Return CType(ResourceManager.GetObject("RosettaGaijiLink"), Byte())
            End Get
        End Property

        Friend ReadOnly Property RosettaCalcTokuteiGaiji() As Byte()
            Get
                Return CType(ResourceManager.GetObject("RosettaCalcTokuteiGaiji"), Byte())
            End Get
        End Property

        Friend ReadOnly Property RosettaCalcTokuteiGaiji1() As Byte()
            Get
                Return CType(ResourceManager.GetObject("RosettaCalcTokuteiGaiji1"), Byte())
            End Get
        End Property

        Friend ReadOnly Property RosettaDoc000_Calculator() As Byte()
            Get
                Return CType(ResourceManager.GetObject("RosettaDoc000_Calculator"), Byte())
            End Get
        End Property

    End Module
End Namespace
