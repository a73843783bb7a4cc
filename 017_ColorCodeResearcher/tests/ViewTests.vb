Imports System.Drawing
Imports System.Windows.Forms
Imports ColorCodeResearcher
Imports Xunit
Imports T = ColorCodeResearcher.Tests.ColorCodeResearcherTests

''' <summary>The windows that Form1 opens on the chosen colour.</summary>
Public Class ViewTests

    Private Shared Function Opened(Of TForm As Form)(click As Button) As TForm
        ShowSecondPanel(click)
        click.PerformClick()
        Pump(300)
        Return Application.OpenForms.OfType(Of TForm)().LastOrDefault()
    End Function

    ''' <summary>The buttons of the lower panel are reached through its collapser label.</summary>
    Private Shared Sub ShowSecondPanel(button As Button)
        Dim f = CType(button.FindForm(), Form1)
        If Not button.CanSelect Then T.Raise(f.LabelCollapser, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Function Cell(dgv As DataGridView, c As Integer, r As Integer) As String
        Return CStr(dgv(c, r).Value)
    End Function

    <Fact>
    Public Sub TheGradientGridsShowShadesAndMixesOfTheColoursUpToThreeAtATime()
        Using f = T.Started()
            f.NumericUpDown_R.Value = 255 : f.NumericUpDown_G.Value = 0 : f.NumericUpDown_B.Value = 0
            Dim meian = Opened(Of Form3)(f.ButtonGradMeianHV)
            Assert.Equal("明暗", meian.Label1.Text)
            Assert.Equal(Color.FromArgb(255, 0, 0), T.Rgb(meian.LabelSelectedColor.BackColor))
            ' The first row runs from black through the colour to white.
            Dim grid = meian.DataGridViewSC
            Assert.True(grid.RowCount > 2)
            Assert.Equal("#000000", Cell(grid, 0, 0))
            Assert.Equal("#FFFFFF", Cell(grid, grid.ColumnCount - 1, 0))
            Dim noutan = Opened(Of Form3)(f.ButtonGradNoutanH)
            Assert.Equal("濃淡", noutan.Label1.Text)
            ' The mix runs from the text colour to the background colour.
            Dim mix = Opened(Of Form3)(f.ButtonGradMixHV)
            Assert.Equal("混色", mix.Label1.Text)
            Assert.Equal("#FF0000", Cell(mix.DataGridViewSC, 0, 0))
            Assert.Equal("#556B2F", Cell(mix.DataGridViewSC, mix.DataGridViewSC.ColumnCount - 1, 0))
            Assert.Equal(3, f.HoriVertiCNT)
            Dim count = Application.OpenForms.OfType(Of Form3)().Count()
            f.ButtonGradMeianHV.PerformClick()
            Assert.Equal(count, Application.OpenForms.OfType(Of Form3)().Count())
            Assert.Contains("３つまで", Shown.Last())
            mix.Close()
            Assert.Equal(2, f.HoriVertiCNT)
            meian.Close() : noutan.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheHueCircleGridHasTheBasicColoursRoundAWhiteCentre()
        Using f = T.Started()
            Dim circle = Opened(Of Form5)(f.ButtonColorCircleDivider)
            Assert.Equal("12色相", circle.ComboBox2.SelectedItem)
            Dim grid = circle.DataGridViewSC
            Dim n = grid.ColumnCount
            Assert.Equal(n, grid.RowCount)
            Dim centre = ColorTranslator.FromHtml(Cell(grid, n \ 2, n \ 2))
            Assert.True(centre.R > 224 And centre.G > 224 And centre.B > 224, centre.ToString)
            ' Right of the centre lies hue 0 of the twelve, red; left of it hue 180, cyan.
            Dim right = ColorTranslator.FromHtml(Cell(grid, n * 3 \ 4, n \ 2))
            Dim left = ColorTranslator.FromHtml(Cell(grid, n \ 4, n \ 2))
            Assert.True(right.R > right.G And right.R > right.B, right.ToString)
            Assert.True(left.G > left.R And left.B > left.R, left.ToString)
            circle.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheFlippedHueCircleIsTheMirrorOfTheCircle()
        Using f = T.Started()
            f.CheckBoxGD.CheckState = CheckState.Checked
            f.ComboBox2.SelectedItem = "12色相"
            f.NumericUpDownRotate.Value = 0
            f.CheckBoxReverser.Checked = False
            Pump(200)
            Dim plain = CType(CType(f.PictureBox1.Image, Bitmap).Clone(), Bitmap)
            f.CheckBoxReverser.Checked = True
            Pump(200)
            Dim flipped = CType(f.PictureBox1.Image, Bitmap)
            Dim h = plain.Height
            Dim off = 0
            For x = 0 To plain.Width - 1 Step 5
                For y = 0 To h - 1 Step 5
                    Dim a = plain.GetPixel(x, h - 1 - y), b = flipped.GetPixel(x, y)
                    If Math.Abs(CInt(a.R) - b.R) + Math.Abs(CInt(a.G) - b.G) + Math.Abs(CInt(a.B) - b.B) > 60 Then off += 1
                Next
            Next
            Assert.True(off < 20, off & " points differ")
        End Using
    End Sub

    <Fact>
    Public Sub TheColourSolidDrawsTheHueDiscAndFollowsTheHue()
        Using f = T.Started()
            ShowSecondPanel(f.Button5)
            f.Button5.PerformClick()
            Pump(500)
            Dim solid = Global.ColorCodeResearcher.My.MyProject.Forms.Form6
            Assert.True(f.form6sw)
            Dim before = CType(solid.PictureBox1.Image, Bitmap).Clone()
            ' Dragging the hue bar.
            T.Raise(solid.TrackBarH, "OnScroll", EventArgs.Empty)
            solid.TrackBarH.Value = 120
            Assert.Equal(120D, solid.NumericUpDownH.Value)
            Pump(300)
            Dim img = CType(solid.PictureBox1.Image, Bitmap)
            Dim differs = False
            For x = 0 To img.Width - 1 Step 7
                For y = 0 To img.Height - 1 Step 7
                    If img.GetPixel(x, y) <> CType(before, Bitmap).GetPixel(x, y) Then differs = True
                Next
            Next
            Assert.True(differs)
            solid.rbHSL.Checked = True
            Pump(300)
            Assert.NotNull(solid.PictureBox1.Image)
            solid.Close()
            Assert.False(f.form6sw)
        End Using
    End Sub

    <Fact>
    Public Sub TheAdjustToolsRowsFollowTheRgbTypedAfterAnHslEntry()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            ' Typed as Mono delivers it: KeyDown reaches the box, KeyUp only its text box.
            Dim typeIn = Sub(box As NumericUpDown, value As Decimal)
                             Dim text = box.Controls.OfType(Of TextBox)().First()
                             T.Raise(text, "OnKeyDown", New KeyEventArgs(Keys.D1))
                             box.Value = value
                             T.Raise(text, "OnKeyUp", New KeyEventArgs(Keys.D1))
                         End Sub
            typeIn(tool.NumericUpDownHSL_H, 30)
            typeIn(tool.NumericUpDown_R, 51) : typeIn(tool.NumericUpDown_G, 102) : typeIn(tool.NumericUpDown_B, 153)
            Assert.Equal({210D, 210D, 50D, 40D, 210D}, {tool.NumericUpDownHSV_H.Value, tool.NumericUpDownHSL_H.Value, tool.NumericUpDownHSL_S.Value, tool.NumericUpDownHSL_L.Value, Math.Round(tool.NumericUpDownHSI_H.Value)})
            tool.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheAdjustToolsSlidersGiveTheSameColourInTheCentredModes()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            ' Chartreuse (hue 90) taken to half saturation by the slider, in the mode that shows -100 to 100.
            tool.rbHSV_S3.Checked = True
            T.Raise(tool.TrackBarHSV_S, "OnScroll", EventArgs.Empty)
            tool.TrackBarHSV_S.Value = 50
            T.Raise(tool.TrackBarHSV_S, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Assert.Equal(0D, tool.NumericUpDownHSV_S.Value)
            Assert.InRange(CInt(tool.Label1.BackColor.B), 127, 128)
            tool.Close()
        End Using
    End Sub

    ''' <summary>Ctrl+A (or End), then each key and Enter (or the given ending) as the keyboard's window messages reach the box's text box.</summary>
    Private Shared Function TypedIn(box As NumericUpDown, keys As String, Optional atEnd As Boolean = False, Optional ending As String = vbCr) As Decimal
        Dim wndProc = GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim text = box.Controls.OfType(Of TextBox)().First()
        If atEnd Then text.Select(text.TextLength, 0) Else text.SelectAll()
        For Each c In keys & ending
            For Each msg In {&H100, &H102, &H101}
                wndProc.Invoke(text, {Message.Create(text.Handle, msg, New IntPtr(AscW(c)), IntPtr.Zero)})
            Next
        Next
        Return box.Value
    End Function

    <Fact>
    Public Sub NumbersTypedIntoTheAdjustToolsDecimalBoxesComeOutAsTyped()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            Assert.Equal({25D, 50D, 60D, 240D}, {TypedIn(tool.NumericUpDownHSL_L, "25"), TypedIn(tool.NumericUpDownHSV_V, "50"), TypedIn(tool.NumericUpDownCMYK_C, "60"), TypedIn(tool.NumericUpDownHSV_H, "240")})
            Assert.Equal({240D, 25D, 240D}, {tool.NumericUpDownHSL_H.Value, Math.Round(tool.NumericUpDownHSL_L.Value), Math.Round(tool.NumericUpDownHSI_H.Value)})
            tool.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NumbersTypedAfterBackSpacesInTheAdjustToolComeOutAsTyped()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            Assert.Equal(32D, TypedIn(tool.NumericUpDown_G, StrDup(3, vbBack) & "32", True))
            Assert.Equal(32, tool.TrackBar_ColorG.Value)
            Assert.Equal(40D, TypedIn(tool.NumericUpDownHSL_L, StrDup(6, vbBack) & "40", True))
            Assert.Equal(40, tool.TrackBarHSL_L.Value)
            tool.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheAdjustToolsRowsFollowTheColourAfterABoxLeftWithItsTextDeleted()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            tool.NumericUpDownHSL_L.Select()
            TypedIn(tool.NumericUpDownHSL_L, vbBack, True, "")
            tool.NumericUpDown_G.Select() ' left as Tab or a click leaves it, with no KeyUp
            TypedIn(tool.NumericUpDown_G, "128")
            Assert.Equal({60D, 25D}, {Math.Round(tool.NumericUpDownHSL_H.Value), Math.Round(tool.NumericUpDownHSL_L.Value)})
            tool.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TwoDigitsTypedIntoTheAdjustToolsHexBoxesReachTheColour()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            tool.NumericUpDown_Gx.Select()
            TypedIn(tool.NumericUpDown_Gx, "80", ending:="")
            tool.NumericUpDown_Bx.Select()
            TypedIn(tool.NumericUpDown_Bx, "7F", ending:="")
            tool.NumericUpDown_R.Select()
            Assert.Equal(Color.FromArgb(127, 128, 127), T.Rgb(tool.Label1.BackColor))
            tool.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheAdjustToolsLinkedRedStopsWhereGreenReachesZero()
        Using f = T.Started()
            Dim tool = Opened(Of FormTOOL)(f.Button4)
            ' Red largest, blue in the middle, green lowest: R-G is 50, R-B is 20.
            TypedIn(tool.NumericUpDown_R, "200") : TypedIn(tool.NumericUpDown_G, "150") : TypedIn(tool.NumericUpDown_B, "180")
            tool.Button_ColorTrackSync.PerformClick()
            Assert.Equal(50D, TypedIn(tool.NumericUpDown_R, "0"))
            tool.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheAdjustToolShowsTheColourInEverySpaceAndFormat()
        Using f = T.Started()
            ShowSecondPanel(f.Button4)
            f.Button4.PerformClick()
            Pump(500)
            Dim tool = Global.ColorCodeResearcher.My.MyProject.Forms.FormTOOL
            Assert.True(f.formTOOLsw)
            tool.cbxINN.Checked = True
            f.NumericUpDown_R.Value = 255 : f.NumericUpDown_G.Value = 0 : f.NumericUpDown_B.Value = 0
            Pump(300)
            Assert.Equal(Color.FromArgb(255, 0, 0), T.Rgb(tool.Label1.BackColor))
            Assert.Equal(100D, tool.NumericUpDownCMYK_M.Value)
            Assert.Equal(0D, tool.NumericUpDownCMYK_K.Value)
            Assert.Equal(53.0, CDbl(tool.NumericUpDownLab_L.Value), 0)
            tool.ComboBox1.SelectedIndex = 9
            Assert.Equal("#FF0000", tool.LabelTXT.Text)
            tool.ComboBox1.SelectedIndex = 10
            Assert.Equal("rgb(255, 0, 0)", tool.LabelTXT.Text)
            tool.ComboBox1.SelectedIndex = 20
            Assert.Equal("hsl(0.00, 100.00%, 50.00%)", tool.LabelTXT.Text)
            tool.ComboBox1.SelectedIndex = 29
            Assert.Equal("hsla(0, 100%, 50%, 1)", tool.LabelTXT.Text)
            tool.ComboBox1.SelectedIndex = 33
            Assert.Equal("76.22", tool.LabelTXT.Text)
            T.Raise(tool.LabelTXT, "OnClick", EventArgs.Empty)
            Assert.Equal("76.22", Clipboard.GetText())
            ' The luma label follows the three scales of the check box.
            tool.CheckBoxYs.CheckState = CheckState.Checked
            Assert.Equal("0-1", tool.CheckBoxYs.Text)
            Assert.StartsWith("Y(709): 0.21", tool.Label2.Text)
            tool.CheckBoxYs.CheckState = CheckState.Indeterminate
            Assert.Equal("%", tool.CheckBoxYs.Text)
            Assert.Contains("%", tool.Label2.Text)
            tool.CheckBoxYs.CheckState = CheckState.Unchecked
            Assert.Equal("0-255", tool.CheckBoxYs.Text)
            tool.Close()
            Assert.False(f.formTOOLsw)
        End Using
    End Sub

End Class
