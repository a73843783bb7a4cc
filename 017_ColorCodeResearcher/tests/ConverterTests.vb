Imports System.Drawing
Imports ColorCodeResearcher
Imports Xunit

Public Class ConverterTests

    <Fact>
    Public Sub HsbHslHsiAndCmykGoBackToTheSameColour()
        ' A spread of colours: greys, primaries, secondaries and mixed values.
        For Each code In {"#000000", "#FFFFFF", "#808080", "#FF0000", "#00FF00", "#0000FF", "#FFFF00", "#00FFFF", "#FF00FF", "#FF8000", "#123456", "#7FFF00", "#556B2F", "#C0FFEE", "#010203"}
            RoundTrip(ColorTranslator.FromHtml(code))
        Next
    End Sub

    Private Shared Sub RoundTrip(c As Color)
        Dim hsb = HSBcnv.RGBtoHSB(c.R, c.G, c.B)
        Assert.Equal(New RGBcnv.RGB(c.R, c.G, c.B), HSBcnv.HSBtoRGB(hsb._Hue, hsb._Saturation, hsb._Brightness))
        Dim hsl = HSLcnv.RGBtoHSL(c.R, c.G, c.B)
        Assert.Equal(New RGBcnv.RGB(c.R, c.G, c.B), HSLcnv.HSLtoRGB(hsl._Hue, hsl._Saturation, hsl._Luminance))
        Dim cmyk = CMYKcnv.RGBtoCMYK(c.R, c.G, c.B)
        Assert.Equal(c.ToArgb, CMYKcnv.CMYKtoRGB(cmyk.Cyan, cmyk.Magenta, cmyk.Yellow, cmyk.Black).ToArgb)
        Assert.Equal(c.ToArgb, HsvColor.ToRgb(HsvColor.FromRgb(c)).ToArgb)
        Assert.Equal(c.ToArgb, HslColor.ToRgb(HslColor.FromRgb(c)).ToArgb)
        Dim back As Color = HsiColor.ToRgb(HsiColor.FromRgb(c))
        ' HSI goes through cosines, so a channel may land one step off.
        Assert.InRange(Math.Abs(CInt(back.R) - c.R) + Math.Abs(CInt(back.G) - c.G) + Math.Abs(CInt(back.B) - c.B), 0, 2)
    End Sub

    <Fact>
    Public Sub LumaAndColourDifferenceSpacesGoBackToTheSameColour()
        ' Greys have no colour difference, and each space turns back into the colour it came from.
        For Each code In {"#000000", "#FFFFFF", "#808080", "#FF0000", "#00FF00", "#0000FF", "#FF8000", "#123456", "#C0FFEE"}
            Dim c As Color = ColorTranslator.FromHtml(code)
            Dim expected As New RGBcnv.RGB(c.R, c.G, c.B)
            Dim ycc = YCbCrCnv.RGB2YCbCr(c.R, c.G, c.B)
            Assert.Equal(expected, YCbCrCnv.YCbCr2RGB(ycc._Y, ycc._Cb, ycc._Cr))
            Dim ypp = YPbPrCnv.RGB2YPbPr(c.R, c.G, c.B)
            Assert.Equal(expected, YPbPrCnv.YPbPr2RGB(ypp._Y, ypp._Pb, ypp._Pr))
            Dim yuv = YUVcnv.RGBtoYUV(c.R, c.G, c.B)
            Assert.Equal(expected, YUVcnv.YUVtoRGB(yuv._Y, yuv._U, yuv._V))
            If c.R = c.G And c.G = c.B Then Assert.Equal({0.0, 0.0, 0.0, 0.0}, {ycc._Cb, ycc._Cr, ypp._Pb, ypp._Pr}.Select(Function(v) Math.Round(v, 4)))
        Next
    End Sub

    <Fact>
    Public Sub KnownValues()
        Dim orange = HSBcnv.RGBtoHSB(255, 128, 0)
        Assert.Equal(30.1, orange._Hue, 1)
        Assert.Equal(1.0, orange._Saturation, 6)
        Assert.Equal(1.0, orange._Brightness, 6)
        Assert.Equal(New RGBcnv.RGB(0, 255, 255), HSBcnv.HSBtoRGB(180, 1, 1))
        Assert.Equal(New RGBcnv.RGB(128, 0, 128), HSBcnv.HSBtoRGB(300, 1, 128 / 255))

        Dim olive = HSLcnv.RGBtoHSL(85, 107, 47)
        Assert.Equal(82.0, olive._Hue, 0)
        Assert.Equal(0.39, olive._Saturation, 2)
        Assert.Equal(0.3, olive._Luminance, 2)
        Assert.Equal(New RGBcnv.RGB(128, 128, 128), HSLcnv.HSLtoRGB(200, 0, 128 / 255))

        Dim red = HsiColor.FromRgb(Color.Red)
        Assert.Equal(0.0F, red.H)
        Assert.Equal(1.0F, red.S)
        Assert.Equal(1 / 3.0F, red.I, 5)
        Assert.Equal(240.0F, HsiColor.FromRgb(Color.Blue).H, 3)
        Assert.Equal(0.0F, HsiColor.FromRgb(Color.White).S)

        Dim cmyk = CMYKcnv.RGBtoCMYK(255, 0, 0)
        Assert.Equal({0.0, 1.0, 1.0, 0.0}, {cmyk.Cyan, cmyk.Magenta, cmyk.Yellow, cmyk.Black})
        Assert.Equal(1.0, CMYKcnv.RGBtoCMYK(0, 0, 0).Black)
        Assert.Equal(Color.FromArgb(128, 64, 0).ToArgb, CMYKcnv.CMYKtoRGB(0, 0.5, 1, 127 / 255).ToArgb)

        ' White is L 100 with a and b at 0 on the D65 white point; black is L 0.
        Assert.Equal(100.0, LabCnv.RGBtoLab_L(255, 255, 255), 0)
        Assert.Equal(0.0, LabCnv.RGBtoLab_a(255, 255, 255), 0)
        Assert.Equal(0.0, LabCnv.RGBtoLab_b(255, 255, 255), 0)
        Assert.Equal(0.0, LabCnv.RGBtoLab_L(0, 0, 0), 6)
        Assert.True(LabCnv.RGBtoLab_a(255, 0, 0) > 60 And LabCnv.RGBtoLab_b(0, 0, 255) < -90)
        Assert.Equal({255, 255, 255}, {LabCnv.LabtoRGB_R(100, 0, 0), LabCnv.LabtoRGB_G(100, 0, 0), LabCnv.LabtoRGB_B(100, 0, 0)})
        ' sRGB decodes as the inverse of its 1/2.4 encode: known Lab values, and back to the same colour.
        Assert.Equal({67.05, 42.83, 74.03}, {LabCnv.RGBtoLab_L(255, 128, 0), LabCnv.RGBtoLab_a(255, 128, 0), LabCnv.RGBtoLab_b(255, 128, 0)}.Select(Function(v) Math.Round(v, 2)))
        Dim L = LabCnv.RGBtoLab_L(51, 102, 153), a = LabCnv.RGBtoLab_a(51, 102, 153), b = LabCnv.RGBtoLab_b(51, 102, 153)
        Assert.Equal({42.0, -32.8}, {Math.Round(L, 1), Math.Round(b, 1)})
        Assert.Equal({51, 102, 153}, {LabCnv.LabtoRGB_R(L, a, b), LabCnv.LabtoRGB_G(L, a, b), LabCnv.LabtoRGB_B(L, a, b)})
        ' A colour outside sRGB is clipped to the channel range.
        Assert.Equal(0, LabCnv.LabtoRGB_G(50, 127, 0))
        Assert.Equal(255, LabCnv.LabtoRGB_R(50, 127, 0))
    End Sub

    <Fact>
    Public Sub OutOfRangeComponentsAreClamped()
        Dim hsb As New HSBcnv.HSB(400, 2, -1)
        Assert.Equal({360.0, 1.0, 0.0}, {hsb._Hue, hsb._Saturation, hsb._Brightness})
        Dim hsl As New HSLcnv.HSL(-5, -1, 3)
        Assert.Equal({0.0, 0.0, 1.0}, {hsl._Hue, hsl._Saturation, hsl._Luminance})
        Dim cmyk As New CMYK(1.5, -0.5, 0.5, 2)
        Assert.Equal({1.0, 0.0, 0.5, 1.0}, {cmyk.Cyan, cmyk.Magenta, cmyk.Yellow, cmyk.Black})
        ' Hue 360 and hue 0 are the same colour.
        Assert.Equal(HSBcnv.HSBtoRGB(0, 1, 1), HSBcnv.HSBtoRGB(360, 1, 1))
    End Sub

End Class
