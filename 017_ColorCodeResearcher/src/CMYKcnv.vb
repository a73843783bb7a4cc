''' <summary>
''' Shared conversions between 0 to 255 RGB and CMYK, each of C, M, Y and K in 0 to 1.
''' </summary>
Public Class CMYKcnv
    'RGB->CMYKへの変換処理
    Public Shared Function RGBtoCMYK(red As Integer, green As Integer, blue As Integer) As CMYK
        Dim k As Double = 1 - Math.Max(red, Math.Max(green, blue)) / 255.0
        ' Black has no colour left to share between C, M and Y.
        If k = 1 Then Return New CMYK(0, 0, 0, 1)
        Return New CMYK((1 - red / 255.0 - k) / (1 - k), (1 - green / 255.0 - k) / (1 - k), (1 - blue / 255.0 - k) / (1 - k), k)
    End Function

    'CMYK->RGBへの変換処理
    Public Shared Function CMYKtoRGB(cyan As Double, magenta As Double, yellow As Double, black As Double) As Color
        Return Color.FromArgb(HSBcnv.ToByte((1 - cyan) * (1 - black)), HSBcnv.ToByte((1 - magenta) * (1 - black)), HSBcnv.ToByte((1 - yellow) * (1 - black)))
    End Function
End Class

'CMYKカラースペース構造体
Public Structure CMYK
    Private c As Double, m As Double, y As Double, k As Double

    Public Property Cyan() As Double
        Get
            Return c
        End Get
        Set(value As Double)
            c = Math.Max(0, Math.Min(1, value))
        End Set
    End Property

    Public Property Magenta() As Double
        Get
            Return m
        End Get
        Set(value As Double)
            m = Math.Max(0, Math.Min(1, value))
        End Set
    End Property

    Public Property Yellow() As Double
        Get
            Return y
        End Get
        Set(value As Double)
            y = Math.Max(0, Math.Min(1, value))
        End Set
    End Property

    Public Property Black() As Double
        Get
            Return k
        End Get
        Set(value As Double)
            k = Math.Max(0, Math.Min(1, value))
        End Set
    End Property

    Public Sub New(cyan As Double, magenta As Double, yellow As Double, black As Double)
        Me.Cyan = cyan
        Me.Magenta = magenta
        Me.Yellow = yellow
        Me.Black = black
    End Sub
End Structure
