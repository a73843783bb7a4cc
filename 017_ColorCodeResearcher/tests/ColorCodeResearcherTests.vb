Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports ColorCodeResearcher
Imports Xunit

Public Class ColorCodeResearcherTests

    Private Shared ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "ColorCodeResearcher")
    Private Const RegKey As String = "Software\brabetro\ColorCodeResearcher"
    Private Shared ReadOnly AppDir As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)

    ''' <summary>
    ''' What the installer leaves for a new user's trial: the data folder with the colour files
    ''' (working copy, backup and initial copy of each) and the registry values.
    ''' </summary>
    Public Shared Sub Install()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Directory.CreateDirectory(Path.Combine(DataDir, "FILES"))
        For Each kind In {"BasicColors", "NamedColors", "CollectedColors"}
            Dim init As String = Path.Combine(AppDir, "FILES", kind & "Init.txt")
            For Each suffix In {"", "BackUp", "Init"}
                File.Copy(init, Path.Combine(DataDir, "FILES", kind & suffix & ".txt"))
            Next
        Next
        Dim instDate As String = Directory.GetCreationTime(DataDir).ToString()
        Registry.CurrentUser.DeleteSubKeyTree(RegKey, False)
        Using key = Registry.CurrentUser.CreateSubKey(RegKey)
            key.SetValue("00_Installed AppPath", Path.Combine(AppDir, "ColorCodeResearcher.exe"))
            key.SetValue("01_Installed Date", instDate)
            key.SetValue("02_Serial Number", "【 ColorCodeResearcher_" & instDate & "-ABCDEFGH 】")
            key.SetValue("99_Condition", "Trial")
        End Using
        Settings.Instance = New Settings()
    End Sub

    Friend Shared Function Started(Optional install As Boolean = True) As Form1
        If install Then ColorCodeResearcherTests.Install()
        Global.ColorCodeResearcher.My.MyProject.Forms.Form1 = Nothing
        Dim f As Form1 = Global.ColorCodeResearcher.My.MyProject.Forms.Form1
        ShowForm(f)
        ' The licence check in Shown has run once it has stored the serial in the binary value.
        Assert.True(WaitFor(Function() Registry.CurrentUser.OpenSubKey(RegKey).GetValue("") IsNot Nothing), String.Join(" | ", Shown))
        Return f
    End Function

    Private Const Any As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public

    ''' <summary>Raises a protected On... method of a control, as the user's action would.</summary>
    Friend Shared Sub Raise(c As Object, method As String, e As EventArgs)
        c.GetType().GetMethod(method, Any, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Friend Shared Function Field(Of T)(o As Object, name As String) As T
        Dim type As Type = o.GetType()
        While type.GetField(name, Any) Is Nothing
            type = type.BaseType
        End While
        Return CType(type.GetField(name, Any).GetValue(o), T)
    End Function

    ''' <summary>Runs the action from a timer once the condition holds, also inside a modal loop.</summary>
    Friend Shared Sub WhenReady(condition As Func(Of Boolean), action As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If Not condition() Then Return
                               t.Stop()
                               action()
                           End Sub
        t.Start()
    End Sub

    Friend Shared Function Rgb(c As Color) As Color
        Return Color.FromArgb(c.R, c.G, c.B)
    End Function

    <Fact>
    Public Sub StartsBehindTheLicenceCheckAsATrialWithTheDefaultColours()
        Using f = Started()
            Assert.True(f.Visible)
            Assert.Empty(Shown)
            Assert.Equal(Color.FromArgb(127, 255, 0), Rgb(f.Label1.ForeColor))
            Assert.StartsWith("127, 255, 0" & vbCrLf & "#7FFF00", f.Label1.Text)
            ' The group of the basic colours restored from the settings: the fourth, 12 hues.
            Assert.Equal("12色相", f.ComboBox2.SelectedItem)
        End Using
    End Sub

    <Fact>
    Public Sub SpinnersAndTrackBarsSetTheChosenColour()
        Using f = Started()
            f.NumericUpDown_R.Value = 10
            f.NumericUpDown_G.Value = 20
            f.NumericUpDown_B.Value = 30
            Assert.Equal(Color.FromArgb(10, 20, 30), Rgb(f.Label1.ForeColor))
            Assert.Equal(Color.FromArgb(10, 20, 30), Rgb(f.LabelKIJUNcolor1.BackColor))
            Assert.StartsWith("10, 20, 30" & vbCrLf & "#0A141E", f.Label1.Text)
            f.RadioButton_BackColor.Checked = True
            f.TrackBar_ColorG.Value = 200
            Assert.Equal(200D, f.NumericUpDown_G.Value)
            Assert.Equal(200, f.TableLayoutPanel_Label1.BackColor.G)
            Assert.Equal(Color.FromArgb(10, 20, 30), Rgb(f.Label1.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub TheColourDialogSetsTheChosenColour()
        Using f = Started()
            Dim dlg = f.ColorDialog1
            WhenReady(Function() Field(Of Form)(dlg, "form") IsNot Nothing AndAlso Field(Of Form)(dlg, "form").Visible,
                      Sub()
                          Field(Of TextBox)(dlg, "redTextBox").Text = "12"
                          Field(Of TextBox)(dlg, "greenTextBox").Text = "34"
                          Field(Of TextBox)(dlg, "blueTextBox").Text = "56"
                          dlg.GetType().GetMethod("UpdateFromRGBTextBoxes", Any).Invoke(dlg, Nothing)
                          Field(Of Button)(dlg, "okButton").PerformClick()
                      End Sub)
            f.ButtonColorDialog.PerformClick()
            Assert.Equal(Color.FromArgb(12, 34, 56), Rgb(f.Label1.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub TheScreenPickerTakesThePixelUnderThePointer()
        Using f = Started()
            Using under As New Form With {.FormBorderStyle = FormBorderStyle.None, .BackColor = Color.FromArgb(200, 30, 60), .StartPosition = FormStartPosition.Manual, .ShowInTaskbar = False, .Bounds = New Rectangle(900, 700, 100, 100)}
                under.Show()
                Pump(300)
                Cursor.Position = New Point(950, 750)
                Raise(f.ButtonColorPicker, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                Assert.True(WaitFor(Function() Rgb(f.Label1.ForeColor) = Color.FromArgb(200, 30, 60), 5000))
                ' Enter fixes the colour as the new base colour.
                Raise(f.ButtonColorPicker, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Enter))
                Assert.False(f.Timer1.Enabled)
                Assert.Equal(Color.FromArgb(200, 30, 60), Rgb(f.LabelKIJUNcolor1.BackColor))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ThePalettePicksTheColourUnderThePointer()
        Using f = Started()
            Dim pb = f.PictureBox1
            Dim bmp = CType(pb.Image, Bitmap)
            ' A point on the hue ring, to the right of the centre.
            Dim p As New Point(CInt(pb.Width / 2 + pb.Height * 0.4), CInt(pb.Height / 2))
            Dim expected = Rgb(bmp.GetPixel(p.X, p.Y))
            Raise(pb, "OnClick", EventArgs.Empty)
            Cursor.Position = pb.PointToScreen(p)
            Raise(pb, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, p.X, p.Y, 0))
            Assert.Equal(expected, Rgb(f.Label1.ForeColor))
            Assert.NotEqual(Color.FromArgb(127, 255, 0), expected)
        End Using
    End Sub

    <Fact>
    Public Sub InverseAndComplementaryColours()
        Using f = Started()
            f.NumericUpDown_R.Value = 255 : f.NumericUpDown_G.Value = 0 : f.NumericUpDown_B.Value = 0
            f.Button_ColorComplementary.PerformClick()
            Assert.Equal(Color.FromArgb(0, 255, 255), Rgb(f.Label1.ForeColor))
            f.Button_ColorReverse.PerformClick()
            Assert.Equal(Color.FromArgb(255, 0, 0), Rgb(f.Label1.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub PastingACodeSetsTheColourAndNonsenseIsRefused()
        Using f = Started()
            For Each code In {"#123456", "123456", "18, 52, 86", "18,52,86"}
                f.NumericUpDown_R.Value = 0
                Clipboard.SetText(code)
                f.ToolStripMenuItemPaste.PerformClick()
                Assert.Equal(Color.FromArgb(&H12, &H34, &H56), Rgb(f.Label1.ForeColor))
            Next
            Clipboard.SetText("Gold")
            f.ToolStripMenuItemPaste.PerformClick()
            Assert.Equal(Rgb(Color.Gold), Rgb(f.Label1.ForeColor))
            Clipboard.SetText("300, 1, 2")
            f.ToolStripMenuItemPaste.PerformClick()
            Assert.Contains("[ 300, 1, 2 ]は色として認識できません", Shown.Last())
            Assert.Equal(Rgb(Color.Gold), Rgb(f.Label1.ForeColor))
        End Using
    End Sub

    <Fact>
    Public Sub CopiesTheColourAsRgbHexNameAndText()
        Using f = Started()
            f.NumericUpDown_R.Value = 255 : f.NumericUpDown_G.Value = 0 : f.NumericUpDown_B.Value = 0
            f.ToolStripMenuItemCopyRGB.PerformClick()
            Assert.Equal("255, 0, 0", Clipboard.GetText())
            f.ToolStripMenuItemCopyHexSharp.PerformClick()
            Assert.Equal("#FF0000", Clipboard.GetText())
            f.ToolStripMenuItemCopyHexOnly.PerformClick()
            Assert.Equal("FF0000", Clipboard.GetText())
            f.ToolStripMenuItemCopy_G.PerformClick()
            Assert.Equal("0", Clipboard.GetText())
            f.ToolStripMenuItemCopyKnown.PerformClick()
            Assert.Equal(f.Label1.Text.Split(vbCr)(2).Trim, Clipboard.GetText())
            f.ToolStripMenuItemCopy.PerformClick()
            Assert.Equal(f.Label1.Text, Clipboard.GetText())
            ' A click on a colour copies it in the format chosen in ComboBox3.
            f.ComboBox3.SelectedIndex = 2
            f.CopyProc()
            Assert.Equal("#FF0000", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub TheCollectionGainsTheColourAndIsSavedOnClosing()
        Dim f = Started()
        Dim rows = f.dtTblCC.Rows.Count
        f.NumericUpDown_R.Value = 1 : f.NumericUpDown_G.Value = 2 : f.NumericUpDown_B.Value = 3
        f.ToolStripMenuItemAddCollection.PerformClick()
        Assert.Equal(rows + 1, f.dtTblCC.Rows.Count)
        Assert.Equal("#010203", f.dtTblCC.Rows(rows)(0))
        f.Close()
        Dim saved = File.ReadAllLines(Path.Combine(DataDir, "FILES", "CollectedColors.txt"), System.Text.Encoding.Unicode)
        Assert.Equal("#010203", saved(rows).Split(vbTab)(0))
        Assert.Equal(saved, File.ReadAllLines(Path.Combine(DataDir, "FILES", "CollectedColorsBackUp.txt"), System.Text.Encoding.Unicode))
    End Sub

    <Fact>
    Public Sub TheBaseColourHistoryGoesBackAndForward()
        Using f = Started()
            f.NumericUpDown_R.Value = 10
            f.NumericUpDown_R.Value = 20
            Raise(f.LabelBwdKIJUN1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.Equal(Color.FromArgb(10, 255, 0), Rgb(f.Label1.ForeColor))
            Assert.Equal(10D, f.NumericUpDown_R.Value)
            Raise(f.LabelFwdKIJUN1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.Equal(Color.FromArgb(20, 255, 0), Rgb(f.Label1.ForeColor))
            Assert.False(f.LabelFwdKIJUN1.Enabled)
        End Using
    End Sub

    Private Shared Function Pixels(pb As PictureBox) As String
        Dim bmp = CType(pb.Image, Bitmap)
        Dim sb As New System.Text.StringBuilder
        For x = 0 To bmp.Width - 1 Step 9
            For y = 0 To bmp.Height - 1 Step 9
                sb.Append(bmp.GetPixel(x, y).ToArgb)
            Next
        Next
        Return sb.ToString
    End Function

    <Fact>
    Public Sub ThePaletteHasItsViewsAndTurns()
        Using f = Started()
            Dim seen As New HashSet(Of String)
            For Each state In {CheckState.Checked, CheckState.Indeterminate, CheckState.Unchecked}
                f.CheckBoxGD.CheckState = state
                Assert.True(seen.Add(Pixels(f.PictureBox1)), state.ToString)
            Next
            f.CheckBoxGD.CheckState = CheckState.Checked
            f.CheckBoxCW.CheckState = CheckState.Indeterminate
            Dim wheel = Pixels(f.PictureBox1)
            f.NumericUpDownRotate.Value = 90
            Assert.Equal(90, f.TrackBarRotate.Value)
            Assert.NotEqual(wheel, Pixels(f.PictureBox1))
            ' Another group of basic colours gives another wheel.
            f.ComboBox2.SelectedIndex = 0
            Assert.NotEqual(wheel, Pixels(f.PictureBox1))
        End Using
    End Sub

    <Fact>
    Public Sub TheSettingsComeBackOnTheNextRun()
        Dim f = Started()
        f.RadioButton_BackColor.Checked = True
        f.NumericUpDown_R.Value = 1 : f.NumericUpDown_G.Value = 2 : f.NumericUpDown_B.Value = 3
        f.Location = New Point(40, 30)
        f.ComboBox3.SelectedIndex = 4
        f.ComboBox2.SelectedIndex = 1
        f.CheckBoxGD.CheckState = CheckState.Indeterminate
        f.CheckBoxTriangle.Checked = False
        f.Close()
        Assert.True(File.Exists(Path.Combine(DataDir, "ColorCodeResearcher.config")))
        Using g = Started(install:=False)
            Assert.Empty(Shown)
            Assert.True(g.RadioButton_BackColor.Checked)
            Assert.Equal(Color.FromArgb(1, 2, 3), Rgb(g.Label1.BackColor))
            Assert.Equal(New Point(40, 30), g.Location)
            Assert.Equal(4, g.ComboBox3.SelectedIndex)
            Assert.Equal(1, g.ComboBox2.SelectedIndex)
            Assert.Equal(CheckState.Indeterminate, g.CheckBoxGD.CheckState)
            Assert.False(g.CheckBoxTriangle.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub TheBasicColoursAreResetToTheirInstalledState()
        Using f = Started()
            Dim basic = Path.Combine(DataDir, "FILES", "BasicColors.txt")
            File.WriteAllLines(basic, File.ReadAllLines(basic, System.Text.Encoding.Unicode).Take(3), System.Text.Encoding.Unicode)
            ' Yes: reset; Yes: to the installed values; then the notice.
            Answer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
            Raise(f.LabelCollapser, "OnClick", EventArgs.Empty)
            f.Button1.PerformClick()
            Assert.Equal(File.ReadAllText(Path.Combine(DataDir, "FILES", "BasicColorsInit.txt")), File.ReadAllText(basic))
            Assert.Equal(4, f.ComboBox2.Items.Count)
            Assert.Equal(3, f.ComboBox2.SelectedIndex)
            Assert.Contains("初期値に戻しました", Shown.Last())
        End Using
    End Sub

    <Fact>
    Public Sub TheColourNamesComeBackFromTheirBackUp()
        Using f = Started()
            Dim backUp = Path.Combine(DataDir, "FILES", "NamedColorsBackUp.txt")
            File.WriteAllLines(backUp, File.ReadAllLines(backUp, System.Text.Encoding.Unicode).Take(3), System.Text.Encoding.Unicode)
            ' Yes: reset; No: to the state last checked (the backup); then the notice.
            Answer(DialogResult.Yes, DialogResult.No, DialogResult.OK)
            Raise(f.LabelCollapser, "OnClick", EventArgs.Empty)
            f.Button2.PerformClick()
            Assert.Equal(3, f.dtSetCL.Tables("色名").Rows.Count)
            Assert.Contains("元に戻しました", Shown.Last())
        End Using
    End Sub

End Class
