''' <summary>
''' Shared conversions between 0 to 255 RGB and CIE L*a*b* (D65, through XYZcnv), with L in 0 to
''' 100 and a and b about -128 to 127.
''' </summary>
Public Class LabCnv
    ' D65の白色点
    Private Const Xn As Double = 0.9505, Yn As Double = 1.0, Zn As Double = 1.089

    Private Shared Function F(t As Double) As Double
        If t > 0.008856 Then Return Math.Pow(t, 1 / 3.0)
        Return 7.787 * t + 16 / 116.0
    End Function

    Private Shared Function FInv(t As Double) As Double
        If t * t * t > 0.008856 Then Return t * t * t
        Return (t - 16 / 116.0) / 7.787
    End Function

    'RGB->Lab処理(L値を獲得する場合)
    Public Shared Function RGBtoLab_L(red As Integer, green As Integer, blue As Integer) As Double
        Return 116 * F(XYZcnv.RGBtoXYZ_Y(red, green, blue) / Yn) - 16
    End Function

    'RGB->Lab処理(a値を獲得する場合)
    Public Shared Function RGBtoLab_a(red As Integer, green As Integer, blue As Integer) As Double
        Return 500 * (F(XYZcnv.RGBtoXYZ_X(red, green, blue) / Xn) - F(XYZcnv.RGBtoXYZ_Y(red, green, blue) / Yn))
    End Function

    'RGB->Lab処理(b値を獲得する場合)
    Public Shared Function RGBtoLab_b(red As Integer, green As Integer, blue As Integer) As Double
        Return 200 * (F(XYZcnv.RGBtoXYZ_Y(red, green, blue) / Yn) - F(XYZcnv.RGBtoXYZ_Z(red, green, blue) / Zn))
    End Function

    ''' <summary>
    ''' The XYZ of a Lab colour.
    ''' </summary>
    Private Shared Function LabToXYZ(L As Double, a As Double, b As Double) As Double()
        Dim fy As Double = (L + 16) / 116
        Return {Xn * FInv(fy + a / 500), Yn * FInv(fy), Zn * FInv(fy - b / 200)}
    End Function

    ' Lab colours outside the sRGB gamut are clipped to 0 to 255.
    Private Shared Function Clip(v As Integer) As Integer
        Return Math.Max(0, Math.Min(255, v))
    End Function

    'Lab->RGB(R成分の獲得)
    Public Shared Function LabtoRGB_R(L As Double, a As Double, b As Double) As Integer
        Dim xyz As Double() = LabToXYZ(L, a, b)
        Return Clip(XYZcnv.XYZtoRGB_R(xyz(0), xyz(1), xyz(2)))
    End Function

    'Lab->RGB(G成分の獲得)
    Public Shared Function LabtoRGB_G(L As Double, a As Double, b As Double) As Integer
        Dim xyz As Double() = LabToXYZ(L, a, b)
        Return Clip(XYZcnv.XYZtoRGB_G(xyz(0), xyz(1), xyz(2)))
    End Function

    'Lab->RGB(B成分の獲得)
    Public Shared Function LabtoRGB_B(L As Double, a As Double, b As Double) As Integer
        Dim xyz As Double() = LabToXYZ(L, a, b)
        Return Clip(XYZcnv.XYZtoRGB_B(xyz(0), xyz(1), xyz(2)))
    End Function
End Class
