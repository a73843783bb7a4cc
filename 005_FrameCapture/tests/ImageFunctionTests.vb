Imports System.Drawing
Imports System.Drawing.Imaging
Imports FrameCapture
Imports Xunit

''' <summary>The preview's image functions, on small bitmaps made here.</summary>
Public Class ImageFunctionTests

    Private Shared Function Make(ParamArray colors As Color()) As Bitmap
        Dim bmp As New Bitmap(colors.Length, 1, PixelFormat.Format32bppArgb)
        For i = 0 To colors.Length - 1
            bmp.SetPixel(i, 0, colors(i))
        Next
        Return bmp
    End Function

    Private Shared ReadOnly Orange As Color = Color.FromArgb(200, 100, 50)

    Private Shared Sub Near(r As Integer, g As Integer, b As Integer, img As Image, Optional x As Integer = 0)
        Dim c = CType(img, Bitmap).GetPixel(x, 0)
        Assert.InRange(CInt(c.R), r - 2, r + 2)
        Assert.InRange(CInt(c.G), g - 2, g + 2)
        Assert.InRange(CInt(c.B), b - 2, b + 2)
    End Sub

    <Fact>
    Public Sub ColorMatrixAdjustmentsGiveTheirColours()
        Near(251, 151, 101, DialogPicture.AdjustBrightness(Make(Orange), 20))
        Near(255, 73, 0, DialogPicture.AdjustContrast(Make(Orange), 100))
        Near(127, 127, 127, DialogPicture.ChangeSaturation(Make(Orange), 0.3086F, 0.6094F, 0.082F, -100))
        Near(200, 100, 50, DialogPicture.ChangeSaturation(Make(Orange), 0.3086F, 0.6094F, 0.082F, 0))
        Near(165, 147, 114, DialogPicture.CreateSepiatoneImage(Make(Orange)))
        Near(55, 155, 205, DialogPicture.CreateNegativeImage(Make(Orange)))
        Near(255, 100, 25, DialogPicture.CreateColorCorrectedImage(Make(Orange), 2, 1, 0.5))
        Near(124, 124, 124, DialogPicture.CreateGrayscaleImage(Make(Orange), 0.299F, 0.587F, 0.114F))
    End Sub

    <Fact>
    Public Sub AddingAndReducingColoursChangeTheBitmapItself()
        Dim bmp = Make(Orange)
        DialogPicture.AdjustColorImage(bmp, 100, -150, 0)
        Near(255, 0, 50, bmp)
        For Each c In {New With {.Way = 1, .R = 0, .G = 0}, New With {.Way = 2, .R = 255, .G = 0}, New With {.Way = 3, .R = 255, .G = 255}}
            bmp = Make(Orange)
            DialogPicture.CorrectDivideColorImage(bmp, 2, c.Way)
            Near(c.R, c.G, c.G, bmp)
        Next
        bmp = Make(Orange)
        DialogPicture.CorrectDivideColorImage(bmp, 3, 2)
        Near(255, 128, 0, bmp)
    End Sub

    <Fact>
    Public Sub GammaStepsUseTheOptionValue()
        Global.FrameCapture.My.MyProject.Forms.Form1.optGammaValue = 2
        Near(64, 64, 64, DialogPicture.CreateGammaMINUSedImage(Make(Color.FromArgb(128, 128, 128))))
        Near(181, 181, 181, DialogPicture.CreateGammaAdjustedImage(Make(Color.FromArgb(128, 128, 128))))
    End Sub

    Private Shared Function Whites(img As Bitmap) As Integer
        Dim n = 0
        For x = 0 To img.Width - 1
            For y = 0 To img.Height - 1
                If img.GetPixel(x, y).R = 255 Then n += 1
            Next
        Next
        Return n
    End Function

    Private Shared Function Gray(size As Integer, v As Integer) As Bitmap
        Dim bmp As New Bitmap(size, size, PixelFormat.Format32bppArgb)
        Using g = Graphics.FromImage(bmp)
            g.Clear(Color.FromArgb(v, v, v))
        End Using
        Return bmp
    End Function

    <Fact>
    Public Sub BlackAndWhiteConversionsMakeOneBitImages()
        Dim t = DialogPicture.Create1bppImage(Make(Color.FromArgb(50, 50, 50), Color.FromArgb(200, 200, 200)), 0.5)
        Assert.Equal(PixelFormat.Format1bppIndexed, t.PixelFormat)
        Assert.Equal(Color.Black.ToArgb(), t.GetPixel(0, 0).ToArgb())
        Assert.Equal(Color.White.ToArgb(), t.GetPixel(1, 0).ToArgb())
        Assert.Equal(8, Whites(DialogPicture.Create1bppImageWithOrderedDithering(Gray(4, 128))))
        Assert.InRange(Whites(DialogPicture.Create1bppImageWithErrorDiffusion(Gray(8, 128), 0.5)), 28, 36)
        Assert.Equal(0, Whites(DialogPicture.Create1bppImageWithErrorDiffusion(Gray(8, 0), 0.5)))
        Assert.Equal(16, Whites(DialogPicture.Create1bppImageWithRandomDithering(Gray(4, 255))))
        Assert.Equal(0, Whites(DialogPicture.Create1bppImageWithRandomDithering(Gray(4, 0))))
    End Sub

    <Fact>
    Public Sub SimplifiedColoursUseTheChosenValue()
        For Each c In {New With {.Way = "HSV", .V = 200}, New With {.Way = "HSL", .V = 125}, New With {.Way = "R", .V = 200},
                       New With {.Way = "G", .V = 100}, New With {.Way = "B", .V = 50}, New With {.Way = "Average", .V = 117}}
            Dim bmp = Make(Orange)
            DialogPicture.SimplifiedColorImage(bmp, c.Way)
            Near(c.V, c.V, c.V, bmp)
        Next
    End Sub

End Class
