''' <summary>
''' Shared conversions between 0 to 255 RGB and HSB (HSV), with hue in degrees 0 to 360 and
''' saturation and brightness in 0 to 1.
''' </summary>
Public Class HSBcnv
    'RGB->HSBへの変換処理
    Public Shared Function RGBtoHSB(red As Integer, green As Integer, blue As Integer) As HSB
        Dim r As Double = red / 255.0, g As Double = green / 255.0, b As Double = blue / 255.0
        Dim max As Double = Math.Max(r, Math.Max(g, b))
        Dim min As Double = Math.Min(r, Math.Min(g, b))
        Return New HSB(HueOf(r, g, b, max, min), If(max = 0, 0, (max - min) / max), max)
    End Function

    'HSB->RGBへの変換処理
    Public Shared Function HSBtoRGB(hue As Double, saturation As Double, brightness As Double) As RGBcnv.RGB
        Dim rgb As Double() = Sector(hue, brightness * saturation)
        Dim m As Double = brightness - brightness * saturation
        Return New RGBcnv.RGB(ToByte(rgb(0) + m), ToByte(rgb(1) + m), ToByte(rgb(2) + m))
    End Function

    ''' <summary>
    ''' The hue in degrees of a 0 to 1 RGB triple; 0 for greys.
    ''' </summary>
    Friend Shared Function HueOf(r As Double, g As Double, b As Double, max As Double, min As Double) As Double
        Dim d As Double = max - min
        If d = 0 Then Return 0
        Dim h As Double
        If max = r Then
            h = 60 * ((g - b) / d)
        ElseIf max = g Then
            h = 60 * ((b - r) / d + 2)
        Else
            h = 60 * ((r - g) / d + 4)
        End If
        If h < 0 Then h += 360
        Return h
    End Function

    ''' <summary>
    ''' The RGB of a hue at chroma c before the lightness offset is added.
    ''' </summary>
    Friend Shared Function Sector(hue As Double, c As Double) As Double()
        Dim hp As Double = (((hue Mod 360) + 360) Mod 360) / 60
        Dim x As Double = c * (1 - Math.Abs(hp Mod 2 - 1))
        Select Case Math.Floor(hp)
            Case 0 : Return {c, x, 0}
            Case 1 : Return {x, c, 0}
            Case 2 : Return {0, c, x}
            Case 3 : Return {0, x, c}
            Case 4 : Return {x, 0, c}
            Case Else : Return {c, 0, x}
        End Select
    End Function

    Friend Shared Function ToByte(v As Double) As Integer
        Return CInt(Math.Round(Math.Max(0, Math.Min(1, v)) * 255))
    End Function

    'HSBカラースペース構造体
    Public Structure HSB
        Private h As Double, s As Double, b As Double

        '色相(0<= H <= 360)
        Public Property _Hue() As Double
            Get
                Return h
            End Get
            Set(value As Double)
                h = Math.Max(0, Math.Min(360, value))
            End Set
        End Property

        '彩度(0<= S <= 1.0)
        Public Property _Saturation() As Double
            Get
                Return s
            End Get
            Set(value As Double)
                s = Math.Max(0, Math.Min(1, value))
            End Set
        End Property

        '明度(0<= B <= 1.0)
        Public Property _Brightness() As Double
            Get
                Return b
            End Get
            Set(value As Double)
                b = Math.Max(0, Math.Min(1, value))
            End Set
        End Property

        Public Sub New(hue As Double, saturation As Double, brightness As Double)
            _Hue = hue
            _Saturation = saturation
            _Brightness = brightness
        End Sub
    End Structure
End Class
