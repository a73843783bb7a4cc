' Drives a hue preview strip and a color label on the form, and keeps the label's text readouts in
' step with its color. Dragging across the hue strip turns the pointer's horizontal position into
' a hue value and redraws the linear palette. The label's background color is the shared state:
' clicking it hands the color to Form1, and hovering shows a tooltip. It can also be saved into
' the Tag properties and restored later, so Label1ColorSave must run before Label1ColorBack. After
' saving, the color is copied in the format chosen by a setting.
Option Strict On

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub PictureBoxH_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxH.MouseMove
        ' Mouse moves that arrive before setup has finished are ignored.
        If Not Initialized Then Exit Sub
        Dim PBX As PictureBox = CType(sender, PictureBox)
        ' The hue is only updated while the NumericH_Operation flag is set. Leaving the strip
        ' clears the flag.
        If NumericH_Operation Then
            HorizontalHue(PBX)
        End If
    End Sub

    Private Sub PictureBoxH_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBoxH.MouseLeave
        NumericH_Operation = False
    End Sub

    Private Sub HorizontalHue(ByVal PBX As PictureBox)
        Dim bmp1 As Bitmap = CType(PBX.Image, Bitmap)
        Dim fmousePoint As Point = Cursor.Position
        Dim mousePoint As New Point(fmousePoint.X, Cursor.Position.Y)
        'マウスの現在の座標を取得
        mousePoint = PBX.PointToClient(mousePoint)

        ' Maps the pointer position to a hue from 0 to 360 in proportion to the strip width. For a
        ' 200-pixel strip, X = 150 gives 270.
        Dim TempH As Double = CDbl(mousePoint.X) / CDbl(PBX.Width) * 360.0#

        If Not CheckBoxShift.Checked Then
            NumericUpDownH.Value = CType(TempH, Decimal)
        Else
            ' Shifted mode centers the strip on hue 0. At X = 150 on a 200-pixel strip, 270
            ' becomes 90, and at X = 50, 90 becomes -90, so values run from -180 to 180.
            TempH -= 180.0#
            If TempH < 180.0# Then
                NumericUpDownH.Value = CType(TempH, Decimal)
            Else
                NumericUpDownH.Value = CType(TempH - 360.0#, Decimal)
            End If
        End If
        ' The palette is redrawn after every hue change so it follows the drag.
        DispPaletteLinear()
    End Sub


    Private Sub SplitContainer1_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved
        PictureBoxGradiation()
    End Sub

    Private Sub LabelPoints_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelPoints.MouseEnter
        Dim cl As Color = Label1.BackColor
        Dim Str1 As String = LabelPoints.Text
        ' The tooltip keeps only the first line of LabelPoints text and adds the description of
        ' the label color below it.
        Str1 = Str1.Substring(0, Str1.IndexOf(vbCrLf))
        ToolTip1.SetToolTip(LabelPoints, Str1 & vbCrLf & ToolTipTextEditer(cl))
    End Sub


    Private Sub Label1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        Dim cl As Color = Label1.BackColor
        Dim Str1 As String = LabelPoints.Text
        Str1 = Str1.Substring(0, Str1.IndexOf(vbCrLf))
        ToolTip1.SetToolTip(Label1, Str1 & vbCrLf & ToolTipTextEditer(cl))
        ' Hovering already previews the label color in Form1, even without a click.
        Form1.PickingColorChange(cl)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim cl As Color = Label1.BackColor
        Form1.PickingColorChange(cl)
        ' The color is fixed in Form1 only when feedback is enabled, but it is always copied.
        If CheckBoxFeedBack.Checked Then
            Form1.PickingColorFixing(cl)
        End If
        Form1.CopyProc()
    End Sub

    Private Sub Label1_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.BackColorChanged
        RGBHSVstrings()
    End Sub

    Private Sub CheckBoxRGB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxRGB.CheckedChanged
        RGBHSVstrings()
    End Sub

    Private Sub CheckBoxHSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHSV.CheckedChanged
        RGBHSVstrings()
    End Sub

    ''' <summary>
    ''' Rebuilds both checkbox captions from the label color. The RGB checkbox switches between
    ''' decimal "R, G, B" and "#RRGGBB" hex. The HSV checkbox switches between HSV and HSL.
    ''' Saturation and value or lightness are shown as percentages with two decimals.
    ''' </summary>
    Private Sub RGBHSVstrings()
        Dim cl As Color = Label1.BackColor
        Dim str1RGB, str2Hexformat, str3HSV, str4HSL As String
        If Not CheckBoxRGB.Checked Then
            str1RGB = cl.R.ToString & ", " & cl.G.ToString & ", " & cl.B.ToString
            CheckBoxRGB.Text = str1RGB
        Else
            str2Hexformat = String.Format("#{0:X2}{1:X2}{2:X2}", cl.R, cl.G, cl.B)
            CheckBoxRGB.Text = str2Hexformat
        End If
        CheckBoxRGB.Refresh()

        If Not CheckBoxHSV.Checked Then
            str3HSV = "HSV: " & HsvColor.FromRgb(cl).H.ToString("F2") & " | " & HsvColor.FromRgb(cl).S.ToString("P2") & " | " & HsvColor.FromRgb(cl).V.ToString("p2")
            CheckBoxHSV.Text = str3HSV
        Else
            str4HSL = "HSL: " & HslColor.FromRgb(cl).H.ToString("F2") & " | " & HslColor.FromRgb(cl).S.ToString("P2") & " | " & HslColor.FromRgb(cl).L.ToString("p2")
            CheckBoxHSV.Text = str4HSL
        End If
        CheckBoxHSV.Refresh()
    End Sub

    Private Sub Label1ColorSave()
        Dim cl As Color = Label1.BackColor
        ' Packs the color as nine zero-padded digits. R=5, G=128, B=255 becomes "005128255", which
        ' Label1ColorBack splits back into three-character slices.
        Dim str1 As String = cl.R.ToString("000") & cl.G.ToString("000") & cl.B.ToString("000")
        Label1.Tag = str1
        LabelPoints.Tag = LabelPoints.Text
        MyCopyProc()
    End Sub

    Private Sub Label1ColorBack()
        ' Depends on Label1ColorSave having run first, because it reads the nine-digit string and
        ' the saved LabelPoints text from the Tag properties.
        Dim s As String = CStr(Label1.Tag)
        Dim cl As Color = Color.FromArgb(CInt(s.Substring(0, 3)), CInt(s.Substring(3, 3)), CInt(s.Substring(6, 3)))
        Label1.BackColor = cl
        Label1.Refresh()
        LabelPoints.Text = LabelPoints.Tag.ToString
        LabelPoints.Refresh()
    End Sub


    Private Sub MyCopyProc()
        ' Setting 13 picks the copy format: 1 is RGB text, 2 and 3 are hex with the flag set to
        ' True or False, 4 is a known color name, and 5 is a bitmap. 0 copies nothing.
        Select Case CInt(Form1.settei(13).ToString)
            Case 0
            Case 1
                RGB_TextCopy()
            Case 2
                Hex_TextCopy(True)
            Case 3
                Hex_TextCopy(False)
            Case 4
                Known_TextCopy()
            Case 5
                BitMapColorCopy()
        End Select
    End Sub

End Class
