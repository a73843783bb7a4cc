''' <summary>
''' Shared conversions between 0 to 255 RGB and HSL, with hue in degrees 0 to 360 and saturation
''' and luminance in 0 to 1.
''' </summary>
Public Class HSLcnv
    'RGB->HSLへの変換処理
    Public Shared Function RGBtoHSL(red As Integer, green As Integer, blue As Integer) As HSL
        Dim r As Double = red / 255.0, g As Double = green / 255.0, b As Double = blue / 255.0
        Dim max As Double = Math.Max(r, Math.Max(g, b))
        Dim min As Double = Math.Min(r, Math.Min(g, b))
        Dim l As Double = (max + min) / 2
        Dim s As Double = If(max = min, 0, (max - min) / (1 - Math.Abs(2 * l - 1)))
        Return New HSL(HSBcnv.HueOf(r, g, b, max, min), s, l)
    End Function

    'HSL->RGBへの変換処理
    Public Shared Function HSLtoRGB(hue As Double, saturation As Double, luminance As Double) As RGBcnv.RGB
        Dim c As Double = (1 - Math.Abs(2 * luminance - 1)) * saturation
        Dim rgb As Double() = HSBcnv.Sector(hue, c)
        Dim m As Double = luminance - c / 2
        Return New RGBcnv.RGB(HSBcnv.ToByte(rgb(0) + m), HSBcnv.ToByte(rgb(1) + m), HSBcnv.ToByte(rgb(2) + m))
    End Function

    'HSLカラースペース構造体
    Public Structure HSL
        Private h As Double, s As Double, l As Double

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

        '輝度(0<= L <= 1.0)
        Public Property _Luminance() As Double
            Get
                Return l
            End Get
            Set(value As Double)
                l = Math.Max(0, Math.Min(1, value))
            End Set
        End Property

        Public Sub New(hue As Double, saturation As Double, luminance As Double)
            _Hue = hue
            _Saturation = saturation
            _Luminance = luminance
        End Sub
    End Structure
End Class
