''' <summary>
''' HSV colour: H in degrees 0 to 360, S and V in 0 to 1.
''' </summary>
Public Structure HsvColor
    Public Property H As Single
    Public Property S As Single
    Public Property V As Single

    Public Sub New(hue As Single, saturation As Single, value As Single)
        H = hue
        S = saturation
        V = value
    End Sub

    Public Shared Function FromRgb(c As Color) As HsvColor
        Dim hsb As HSBcnv.HSB = HSBcnv.RGBtoHSB(c.R, c.G, c.B)
        Return New HsvColor(CSng(hsb._Hue), CSng(hsb._Saturation), CSng(hsb._Brightness))
    End Function

    Public Shared Function ToRgb(hsv As HsvColor) As Color
        Dim rgb As RGBcnv.RGB = HSBcnv.HSBtoRGB(hsv.H, hsv.S, hsv.V)
        Return Color.FromArgb(rgb._Red, rgb._Green, rgb._Blue)
    End Function
End Structure

''' <summary>
''' HSL colour: H in degrees 0 to 360, S and L in 0 to 1.
''' </summary>
Public Structure HslColor
    Public Property H As Single
    Public Property S As Single
    Public Property L As Single

    Public Sub New(hue As Single, saturation As Single, lightness As Single)
        H = hue
        S = saturation
        L = lightness
    End Sub

    Public Shared Function FromRgb(c As Color) As HslColor
        Dim hsl As HSLcnv.HSL = HSLcnv.RGBtoHSL(c.R, c.G, c.B)
        Return New HslColor(CSng(hsl._Hue), CSng(hsl._Saturation), CSng(hsl._Luminance))
    End Function

    Public Shared Function ToRgb(hsl As HslColor) As Color
        Dim rgb As RGBcnv.RGB = HSLcnv.HSLtoRGB(hsl.H, hsl.S, hsl.L)
        Return Color.FromArgb(rgb._Red, rgb._Green, rgb._Blue)
    End Function
End Structure

''' <summary>
''' HSI colour: H in degrees 0 to 360, S and I in 0 to 1, with I the mean of R, G and B.
''' </summary>
Public Structure HsiColor
    Public Property H As Single
    Public Property S As Single
    Public Property I As Single

    Public Sub New(hue As Single, saturation As Single, intensity As Single)
        H = hue
        S = saturation
        I = intensity
    End Sub

    Public Shared Function FromRgb(c As Color) As HsiColor
        Dim r As Double = c.R / 255.0, g As Double = c.G / 255.0, b As Double = c.B / 255.0
        Dim intensity As Double = (r + g + b) / 3
        Dim min As Double = Math.Min(r, Math.Min(g, b))
        Dim sat As Double = If(intensity = 0, 0, 1 - min / intensity)
        Dim hue As Double = 0
        Dim den As Double = Math.Sqrt((r - g) * (r - g) + (r - b) * (g - b))
        If den > 0 Then
            hue = Math.Acos(Math.Max(-1, Math.Min(1, ((r - g) + (r - b)) / 2 / den))) * 180 / Math.PI
            If b > g Then hue = 360 - hue
        End If
        Return New HsiColor(CSng(hue), CSng(sat), CSng(intensity))
    End Function

    Public Shared Function ToRgb(hsi As HsiColor) As Color
        Dim h As Double = ((hsi.H Mod 360) + 360) Mod 360
        Dim s As Double = hsi.S, i As Double = hsi.I
        ' Each 120 degree sector has one channel at I(1 - S); the others follow from the hue.
        Dim sector As Integer = CInt(Math.Floor(h / 120))
        h = (h - sector * 120) * Math.PI / 180
        Dim low As Double = i * (1 - s)
        Dim high As Double = i * (1 + s * Math.Cos(h) / Math.Cos(Math.PI / 3 - h))
        Dim rest As Double = 3 * i - (low + high)
        Dim rgb As Double()
        Select Case sector
            Case 0 : rgb = {high, rest, low}
            Case 1 : rgb = {low, high, rest}
            Case Else : rgb = {rest, low, high}
        End Select
        Return Color.FromArgb(HSBcnv.ToByte(rgb(0)), HSBcnv.ToByte(rgb(1)), HSBcnv.ToByte(rgb(2)))
    End Function
End Structure
