Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes c into LabelTXT in the text format chosen in ComboBox1, in the order of its items.
    ''' The "解析" HSL forms keep two decimals; the "指定" forms are rounded to whole numbers as they
    ''' are written in a style sheet.
    ''' </summary>
    Private Sub LabelTXTEDT(ByVal c As Color)
        Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Dim a As String = (c.A / 255).ToString("0.###", inv)
        Dim ap As String = (c.A / 255 * 100).ToString("0.#", inv) & "%"
        Dim p As Func(Of Byte, String) = Function(v) (v / 255 * 100).ToString("0.#", inv) & "%"
        Dim hsl As HSLcnv.HSL = HSLcnv.RGBtoHSL(c.R, c.G, c.B)
        Dim f As String = If(ComboBox1.SelectedIndex >= 26, "0", "0.00")
        Dim h As String = hsl._Hue.ToString(f, inv)
        Dim s As String = (hsl._Saturation * 100).ToString(f, inv) & "%"
        Dim l As String = (hsl._Luminance * 100).ToString(f, inv) & "%"
        Dim y As Double = 0.298912 * c.R + 0.586611 * c.G + 0.114478 * c.B
        Dim t As String = ""
        Select Case ComboBox1.SelectedIndex
            Case 0 : t = String.Format("{0}, {1}, {2}", c.R, c.G, c.B)
            Case 1 : t = String.Format("{0},{1},{2}", c.R, c.G, c.B)
            Case 2 : t = String.Format("{0} {1} {2}", c.R, c.G, c.B)
            Case 3 : t = String.Format("{0}{3}{1}{3}{2}", c.R, c.G, c.B, vbTab)
            Case 4 : t = String.Format("{3}, {0}, {1}, {2}", c.R, c.G, c.B, c.A)
            Case 5 : t = String.Format("{3},{0},{1},{2}", c.R, c.G, c.B, c.A)
            Case 6 : t = String.Format("{3} {0} {1} {2}", c.R, c.G, c.B, c.A)
            Case 7 : t = String.Format("{3}{4}{0}{4}{1}{4}{2}", c.R, c.G, c.B, c.A, vbTab)
            Case 8 : t = String.Format("#{0:x2}{1:x2}{2:x2}", c.R, c.G, c.B)
            Case 9 : t = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
            Case 10 : t = String.Format("rgb({0}, {1}, {2})", c.R, c.G, c.B)
            Case 11 : t = String.Format("rgb({0},{1},{2})", c.R, c.G, c.B)
            Case 12 : t = String.Format("rgb({0} {1} {2})", c.R, c.G, c.B)
            Case 13 : t = String.Format("rgb({0}, {1}, {2})", p(c.R), p(c.G), p(c.B))
            Case 14 : t = String.Format("rgb({0},{1},{2})", p(c.R), p(c.G), p(c.B))
            Case 15 : t = String.Format("#{0:x2}{1:x2}{2:x2}{3:x2}", c.R, c.G, c.B, c.A)
            Case 16 : t = String.Format("#{0:X2}{1:X2}{2:X2}{3:X2}", c.R, c.G, c.B, c.A)
            Case 17 : t = String.Format("rgba({0}, {1}, {2}, {3})", c.R, c.G, c.B, a)
            Case 18 : t = String.Format("rgba({0} {1} {2} / {3})", c.R, c.G, c.B, a)
            Case 19 : t = String.Format("rgba({0} {1} {2} / {3})", c.R, c.G, c.B, ap)
            Case 20, 26 : t = String.Format("hsl({0}, {1}, {2})", h, s, l)
            Case 21, 27 : t = String.Format("hsl({0},{1},{2})", h, s, l)
            Case 22, 28 : t = String.Format("hsl({0} {1} {2})", h, s, l)
            Case 23, 29 : t = String.Format("hsla({0}, {1}, {2}, {3})", h, s, l, a)
            Case 24, 30 : t = String.Format("hsla({0} {1} {2} / {3})", h, s, l, a)
            Case 25, 31 : t = String.Format("hsla({0} {1} {2} / {3})", h, s, l, ap)
            Case 32 : t = (y / 255 * 100).ToString("0.##", inv) & "%"
            Case 33 : t = y.ToString("0.##", inv)
            Case 34 : t = c.ToArgb.ToString
            Case 35
                Dim code As String = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
                t = If(Form1.ColorNameDic.ContainsKey(code), Form1.ColorNameDic(code), ColorTranslator.FromHtml(code).Name)
        End Select
        LabelTXT.Text = t
    End Sub

    Private Sub LabelTXT_Click(sender As Object, e As EventArgs) Handles LabelTXT.Click
        If LabelTXT.Text <> "" Then Clipboard.SetText(LabelTXT.Text)
    End Sub

    ''' <summary>
    ''' The three states give the luma scales of Y_s_color: 0 to 255, 0 to 1 and percent.
    ''' </summary>
    Private Sub CheckBoxYs_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBoxYs.CheckStateChanged
        Select Case CheckBoxYs.CheckState
            Case CheckState.Unchecked : CheckBoxYs.Text = "0-255"
            Case CheckState.Checked : CheckBoxYs.Text = "0-1"
            Case CheckState.Indeterminate : CheckBoxYs.Text = "%"
        End Select
        Label2.Text = Y_s_color(Label1.BackColor)
        Label2.Refresh()
    End Sub

End Class
