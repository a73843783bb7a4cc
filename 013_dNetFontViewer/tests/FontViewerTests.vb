Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports dNetFontViewer
Imports Xunit

Public Class FontViewerTests

    Private Shared ReadOnly Forms As dNetFontViewer.My.MyProject.MyForms = dNetFontViewer.My.MyProject.Forms

    Shared Sub New()
        ' Under Mono, messages still queued for a form disposed by an earlier test raise
        ' ObjectDisposedException; without a handler Mono answers that with Application.Exit.
        AddHandler Application.ThreadException, Sub(sender, e) Console.WriteLine(e.Exception.Message)
    End Sub

    ''' <summary>The program's settings folder: AppData\Company\Product of the program's own assembly.</summary>
    Private Shared ReadOnly SettingsDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
        GetType(Form1).Assembly.GetCustomAttribute(Of AssemblyCompanyAttribute)().Company, GetType(Form1).Assembly.GetCustomAttribute(Of AssemblyProductAttribute)().Product)

    ''' <summary>Starts Form1 as the program's default instance, as My.Application does.</summary>
    Private Shared Function Started(Optional keepSettings As Boolean = False) As Form1
        Forms.Form1 = Nothing
        If Not keepSettings AndAlso Directory.Exists(SettingsDir) Then Directory.Delete(SettingsDir, True)
        Dim f = ShowForm(Forms.Form1)
        Pump(300)
        Return f
    End Function

    Private Shared Function Field(Of T)(f As Form1, name As String) As T
        Return CType(GetType(Form1).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), T)
    End Function

    Private Shared Function StubLog() As String
        Dim p = Environment.GetEnvironmentVariable("STUB_LOG")
        Return If(p IsNot Nothing AndAlso File.Exists(p), File.ReadAllText(p), "")
    End Function

    Private Shared Sub ClickCell(dgv As DataGridView, column As String, row As Integer)
        Dim m = GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(dgv, {New DataGridViewCellEventArgs(dgv.Columns(column).Index, row)})
    End Sub

    Private Shared Function RowOf(dgv As DataGridView, column As String, value As String) As Integer
        For i = 0 To dgv.Rows.Count - 1
            If CStr(dgv(column, i).Value) = value Then Return i
        Next
        Return -1
    End Function

    <Fact>
    Public Sub ListsInstalledFontsAndRendersTheSample()
        Dim f = Started()
        Assert.True(f.DataGridViewEx1.Rows.Count > 0)
        Dim name As String = f.DataGridViewEx1(0, f.DataGridViewEx1.CurrentCell.RowIndex).Value
        Assert.Equal(name, f.LabelEx11.Font.Name)
        Assert.Contains("あいうえお", f.LabelEx11.Text)
    End Sub

    <Fact>
    Public Sub SizeStrikeoutAndUnderlineChangeTheSampleFont()
        Dim f = Started()
        f.NumericUpDown1.Value = 20
        Assert.Equal(20.0F, f.LabelEx11.Font.Size)
        f.CheckBox1.Checked = True
        f.CheckBox2.Checked = True
        Assert.True(f.LabelEx11.Font.Strikeout)
        Assert.True(f.LabelEx11.Font.Underline)
    End Sub

    <Fact>
    Public Sub WikiGridShowsTheLanguageAndItsButtonOpensThePage()
        Dim f = Started()
        f.rbExample3.Checked = True
        f.rbEXP33.Checked = True
        Pump(200)
        Assert.Equal(16, f.DataGridViewEx3.Rows.Count)
        Dim r = RowOf(f.DataGridViewEx3, "言語名", "フランス語")
        f.DataGridViewEx3.CurrentCell = f.DataGridViewEx3("言語名", r)
        Assert.Equal("Français", f.LabelEx31.Text)
        Assert.Contains("Bienvenue", f.LabelEx32.Text)
        Dim before = StubLog().Length
        ClickCell(f.DataGridViewEx3, "page", r)
        Assert.True(WaitFor(Function() StubLog().Substring(before).Contains("https://fr.wikipedia.org/")))
    End Sub

    <Fact>
    Public Sub UdhrGridWithoutNetworkSaysSoAndMongolianGoesVertical()
        Dim f = Started()
        f.rbExample3.Checked = True
        f.rbEXP34.Checked = True
        Pump(200)
        Assert.Equal(16, f.DataGridViewEx4.Rows.Count)
        f.CheckBoxMongolV.Checked = True
        Dim r = RowOf(f.DataGridViewEx4, "言語名", "モンゴル語（ハルハ・モンゴル語、モンゴル文字）")
        f.DataGridViewEx4.CurrentCell = f.DataGridViewEx4("言語名", r)
        Assert.Equal("インターネットに接続されていません。", f.LabelEx41.Text)
        Assert.True(f.PictureBox1.Visible)
        f.DataGridViewEx4.CurrentCell = f.DataGridViewEx4("言語名", RowOf(f.DataGridViewEx4, "言語名", "日本語"))
        Assert.False(f.PictureBox1.Visible)
    End Sub

    <Fact>
    Public Sub UnicodeBlockSelectsItsChartAndZooms()
        Dim f = Started()
        f.rbExample5.Checked = True
        Pump(200)
        Assert.Equal(320, f.DataGridViewEx5.Rows.Count)
        Dim r = RowOf(f.DataGridViewEx5, "CODE", "U+3040")
        Assert.Equal("平仮名", f.DataGridViewEx5("区画名", r).Value)
        f.DataGridViewEx5.CurrentCell = f.DataGridViewEx5("CODE", r)
        f.Refresh()
        Pump(500)
        Assert.Equal(&H304, f.DataGridViewExUni.CurrentCell.RowIndex)
        f.DataGridViewExUni.CurrentCell = f.DataGridViewExUni(3, &H304)
        Pump(100)
        Assert.Equal("あ", f.LabelUniZOOM.Text)
        Assert.Contains("U+3042", f.LabelZoomComment.Text)
        Assert.Contains("平仮名", f.LabelZoomComment.Text)
        f.cbZoomNegaPosi.Checked = True
        Assert.Equal(Color.FromKnownColor(KnownColor.ControlText), f.LabelUniZOOM.BackColor)
        Dim size = f.LabelUniZOOM.Font.Size
        f.NumericUpDown2.Value = f.NumericUpDown2.Value + 1
        Assert.True(f.LabelUniZOOM.Font.Size > size)
    End Sub

    ''' <summary>Started, with the Unicode区画 grid chosen and painted.</summary>
    Private Shared Function OnTheUnicodeGrid() As Form1
        Dim f = Started()
        f.rbExample5.Checked = True
        f.Refresh()
        Pump(500)
        Return f
    End Function

    ''' <summary>Dark pixels on screen inside the grid's cell.</summary>
    Private Shared Function Ink(dgv As DataGridView, column As Integer, row As Integer) As Integer
        Dim r = dgv.RectangleToScreen(dgv.GetCellDisplayRectangle(column, row, False))
        Using shot As New Bitmap(r.Width, r.Height), g = Graphics.FromImage(shot)
            g.CopyFromScreen(r.Location, Point.Empty, r.Size)
            Return (From x In Enumerable.Range(2, r.Width - 4), y In Enumerable.Range(2, r.Height - 4)
                    Where shot.GetPixel(x, y).GetBrightness() < 0.4F).Count()
        End Using
    End Function

    <Fact>
    Public Sub UnicodeGridShowsItsCharactersAtTheDefaultSize()
        Dim f = OnTheUnicodeGrid()
        ' "Q" (U+0051): row 5, column "1".
        Assert.True(Ink(f.DataGridViewExUni, 2, 5) > 20)
    End Sub

    <Fact>
    Public Sub AFiveDigitRowSortingInsideAFourDigitBlockSelectsItsOwnBlock()
        Dim f = OnTheUnicodeGrid()
        f.DataGridViewEx5.CurrentCell = f.DataGridViewEx5("CODE", RowOf(f.DataGridViewEx5, "CODE", "U+1000"))
        Pump(300)
        ' Row "10000" (Linear B) lies between "1000" and "109F" (Myanmar) as text.
        f.DataGridViewExUni.CurrentCell = f.DataGridViewExUni(1, &H1000)
        Pump(100)
        Assert.Equal("U+10000", f.DataGridViewEx5("CODE", f.DataGridViewEx5.CurrentCell.RowIndex).Value)
    End Sub

    <Fact>
    Public Sub SizeChoiceRepaintsTheUnicodeGridAtOnce()
        Dim f = OnTheUnicodeGrid()
        Dim before = Ink(f.DataGridViewExUni, 2, 5)
        f.ListBox2.SelectedItem = "10"
        Pump(300)
        Assert.True(Ink(f.DataGridViewExUni, 2, 5) < before)
    End Sub

    <Fact>
    Public Sub GdiPlusSwitchRedrawsTheZoomAtOnce()
        Dim f = OnTheUnicodeGrid()
        f.DataGridViewExUni.CurrentCell = f.DataGridViewExUni(3, &H304)
        Pump(100)
        f.rbGDIplus.Checked = True
        Pump(300)
        ' The zoom's Paint handler names the mode it drew in the tooltip.
        Assert.Contains("グラフィクスモード(GDI+", f.ToolTip1.GetToolTip(f.LabelUniZOOM))
    End Sub

    <Fact>
    Public Sub CodeSearchMovesToTheCodeAndRejectsBadInput()
        Dim f = OnTheUnicodeGrid()
        Dim keyDown = GetType(Form1).GetMethod("TextBox2_KeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        f.TextBox2.Text = "4E00"
        keyDown.Invoke(f, {f.TextBox2, New KeyEventArgs(Keys.Enter)})
        Pump(300)
        Assert.Equal(&H4E0, f.DataGridViewExUni.CurrentCell.RowIndex)
        Assert.Contains("U+4E00", f.LabelZoomComment.Text)
        Assert.Contains("CJK統合漢字", f.LabelZoomComment.Text)
        ' The block list and the zoom's colours follow the found code, whose row was not yet painted.
        Assert.Equal("U+4E00", f.DataGridViewEx5("CODE", f.DataGridViewEx5.CurrentCell.RowIndex).Value)
        Assert.Equal(Color.FromKnownColor(If(f.cbZoomNegaPosi.Checked, KnownColor.ControlText, KnownColor.Window)), f.LabelUniZOOM.BackColor)
        f.TextBox2.Text = "XYZ"
        keyDown.Invoke(f, {f.TextBox2, New KeyEventArgs(Keys.Enter)})
        Assert.Contains(Shown, Function(s) s.Contains("Unicodeの妥当性チェック"))
    End Sub

    <Fact>
    Public Sub FirstSwitchToTheBlockOnlyGridHidesItsCodeColumnsAndKeepsItUnsorted()
        Dim f = OnTheUnicodeGrid()
        f.rbUnicodeBLOCK.Checked = True
        Pump(300)
        Dim cols = f.DataGridViewExUnx.Columns
        Assert.False(cols(0).Visible Or cols(17).Visible)
        Assert.All(cols.Cast(Of DataGridViewColumn)(), Sub(c) Assert.Equal(DataGridViewColumnSortMode.NotSortable, c.SortMode))
    End Sub

    <Fact>
    Public Sub ZoomOptionsInTheBlockOnlyGridRedrawItsSelectedCharacter()
        Dim f = OnTheUnicodeGrid()
        f.rbUnicodeBLOCK.Checked = True
        Pump(300)
        ' "A" (U+0041): row 4, column "1" of Basic Latin.
        f.DataGridViewExUnx.CurrentCell = f.DataGridViewExUnx(2, 4)
        Pump(100)
        f.cbZoomNegaPosi.Checked = Not f.cbZoomNegaPosi.Checked
        Assert.Equal("A", f.LabelUniZOOM.Text)
        f.rbGDIplus.Checked = True
        Assert.Equal("A", f.LabelUniZOOM.Text)
        f.NumericUpDown2.Value = f.NumericUpDown2.Value + 1
        Assert.Equal("A", f.LabelUniZOOM.Text)
        Assert.Contains("U+0041", f.LabelZoomComment.Text)
    End Sub

    <Fact>
    Public Sub ResetBoxesMoveTogetherAndSkipSavedSettings()
        Dim f = Started()
        f.NumericUpDown1.Value = 22
        f.CheckBox5.Checked = True
        Assert.True(f.CheckBox3.Checked And f.CheckBox4.Checked And f.CheckBox6.Checked)
        f.CheckBox4.Checked = False
        Assert.False(f.CheckBox3.Checked Or f.CheckBox5.Checked Or f.CheckBox6.Checked)
        f.Close()
        Dim g = Started(keepSettings:=True)
        Assert.Equal(22D, g.NumericUpDown1.Value)
        g.CheckBox6.Checked = True
        g.Close()
        Dim h = Started(keepSettings:=True)
        Assert.Equal(15.4D, h.NumericUpDown1.Value)
    End Sub

    <Fact>
    Public Sub AnAddedFontFileShowsItsSamples()
        Assert.Equal(0, RunScenario(GetType(FontViewerTests).FullName, NameOf(AddFontScenario)))
    End Sub

    ''' <summary>
    ''' 試用追加 of a font file that no one has installed (a copy of DejaVu Serif named "Zeta Vuserif"),
    ''' picked in the file dialog; exits 0 when the samples show it at their own size.
    ''' </summary>
    Public Shared Sub AddFontScenario()
        Dim file = Path.Combine(Path.GetTempPath(), "dnfv-added.ttf")
        Dim bytes = IO.File.ReadAllBytes("/usr/share/fonts/truetype/dejavu/DejaVuSerif.ttf")
        For Each enc In {System.Text.Encoding.ASCII, System.Text.Encoding.BigEndianUnicode}
            Dim from = enc.GetBytes("DejaVu Serif"), [to] = enc.GetBytes("Zeta Vuserif")
            For i = 0 To bytes.Length - from.Length
                If bytes.Skip(i).Take(from.Length).SequenceEqual(from) Then Array.Copy([to], 0, bytes, i, [to].Length)
            Next
        Next
        IO.File.WriteAllBytes(file, bytes)
        Dim f = Started()
        f.rbExample3.Checked = True
        f.rbEXP33.Checked = True
        PickInFileDialog(file)
        f.Button1.PerformClick()
        Pump(500)
        Dim shown = f.rbFontUnInst.Checked AndAlso f.LabelEx11.Font.Name = "Zeta Vuserif" AndAlso f.LabelEx32.Font.Name = "Zeta Vuserif"
        Environment.Exit(If(shown AndAlso f.LabelEx32.Height < 200, 0, 1))
    End Sub

    ''' <summary>Picks the file in the next file dialog that opens.</summary>
    Private Shared Sub PickInFileDialog(file As String)
        Dim filler As New Timer With {.Interval = 100}
        AddHandler filler.Tick, Sub()
                                    Dim form = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "DialogForm" AndAlso x.Visible)
                                    If form Is Nothing Then Return
                                    filler.Stop()
                                    Dim dlg = form.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(form)
                                    Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg)
                                    CType(field("fileNameComboBox"), ComboBox).Text = file
                                    CType(field("openSaveButton"), Button).PerformClick()
                                End Sub
        filler.Start()
    End Sub

    <Fact>
    Public Sub AFileThatIsNoFontIsRefused()
        Dim file = Path.Combine(Path.GetTempPath(), "dnfv-broken.ttf")
        IO.File.WriteAllText(file, "no font")
        Dim f = Started()
        PickInFileDialog(file)
        f.Button1.PerformClick()
        Pump(300)
        Assert.Contains(Shown, Function(s) s.Contains("利用できないフォントが指定されました。") AndAlso s.Contains("dnfv-broken.ttf"))
        Assert.Equal(0, f.DataGridViewEx2.RowCount)
    End Sub

    Private Shared ReadOnly RestartMarker As String = Path.Combine(Path.GetTempPath(), "dnfv-restarted")

    <Fact>
    Public Sub RestartStartsTheProgramAgainThroughTheRestarter()
        If File.Exists(RestartMarker) Then File.Delete(RestartMarker)
        Assert.Equal(0, RunScenario(GetType(FontViewerTests).FullName, NameOf(RestartScenario)))
        Assert.True(WaitFor(Function() File.Exists(RestartMarker) AndAlso File.ReadAllText(RestartMarker) = "restarted", 20000))
    End Sub

    ''' <summary>First run: presses 再起動. The run that MultiReStarter starts again only records that it came.</summary>
    Public Shared Sub RestartScenario()
        If File.Exists(RestartMarker) Then
            File.WriteAllText(RestartMarker, "restarted")
            Return
        End If
        File.WriteAllText(RestartMarker, "first")
        Dim f = Started()
        f.Button3.PerformClick()
    End Sub

    <Fact>
    Public Sub SettingsAreKeptBetweenRuns()
        Dim f = Started()
        f.rbExample5.Checked = True
        f.cbZoomNegaPosi.Checked = True
        f.NumericUpDown1.Value = 18
        f.Close()
        Dim g = Started(keepSettings:=True)
        Assert.True(g.rbExample5.Checked)
        Assert.True(g.cbZoomNegaPosi.Checked)
        Assert.Equal(18D, g.NumericUpDown1.Value)
    End Sub

    <Fact>
    Public Sub ARefusedCodeLeftInTheSearchBoxDoesNotStopTheNextStart()
        Dim f = Started()
        f.TextBox2.Text = "zz"
        f.Close()
        ' The program ends on an exception in Load; here Application.ThreadException gets it.
        Dim errors As New List(Of Exception)
        Dim caught As Threading.ThreadExceptionEventHandler = Sub(sender, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, caught
        Dim g = Started(keepSettings:=True)
        RemoveHandler Application.ThreadException, caught
        Assert.Empty(errors)
        Assert.Equal("zz", g.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub ContextMenuOpensFontViewerAndExplorerOnTheFontFile()
        Dim f = Started()
        ' A font whose file is known (the first row depends on the culture's sort order).
        f.DataGridViewEx1.CurrentCell = f.DataGridViewEx1(0, RowOf(f.DataGridViewEx1, f.DataGridViewEx1.Columns(0).Name, "DejaVu Sans"))
        Dim before = StubLog().Length
        f.ToolStripMenuItem_FontViewer.PerformClick()
        f.ToolStripMenuItem_Explorer.PerformClick()
        Dim log = StubLog().Substring(before)
        Assert.Contains("fontview", log)
        Assert.Contains("EXPLORER.EXE /select,", log)
        Dim path As String = f.DataGridViewEx1("FilePath", f.DataGridViewEx1.CurrentCell.RowIndex).Value
        Assert.True(File.Exists(path.Split(ControlChars.Tab)(0)))
    End Sub

    <Fact>
    Public Sub IconColumnShowsAfterScanningTheFontFiles()
        Dim f = Started()
        Assert.False(f.DataGridViewEx1.Columns("Icon").Visible)
        f.CheckBoxICON.Checked = True
        Assert.True(f.DataGridViewEx1.Columns("Icon").Visible)
        Assert.True(Field(Of Boolean)(f, "firstSysFntGet"))
    End Sub

    <Fact>
    Public Sub LinksOpenTheirPagesInTheBrowser()
        Dim f = Started()
        Dim before = StubLog().Length
        Dim m = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        m.Invoke(f.LinkLabel3x, {New LinkLabelLinkClickedEventArgs(f.LinkLabel3x.Links(0))})
        Assert.True(WaitFor(Function() StubLog().Substring(before).Contains("/Details/dNetFontViewer_Detail.html")))
    End Sub

    <Fact>
    Public Sub UpdateCheckAtStartOffersTheNewerVersion()
        Dim site = Path.Combine(Path.GetTempPath(), "dnfv-web")
        Directory.CreateDirectory(Path.Combine(site, "www.yahoo.com"))
        Directory.CreateDirectory(Path.Combine(site, "brabetro.jp", "DataTexts"))
        ' The version list names the running program (My.Application.Info, the entry assembly).
        File.WriteAllText(Path.Combine(site, "brabetro.jp", "DataTexts", "AppVersions.txt"),
                          If(Assembly.GetEntryAssembly(), GetType(Form1).Assembly).GetName().Name & vbTab & "99" & vbTab & "00" & vbTab & "正式" & vbLf)
        Directory.CreateDirectory(Path.Combine(site, "www.unicode.org", "udhr", "d"))
        File.WriteAllText(Path.Combine(site, "www.unicode.org", "udhr", "d", "udhr_jpn.txt"), "世界人権宣言" & vbLf & "---" & vbLf & "第１条　すべての人間は、生まれながらにして自由であり、")
        Using web As New WebStandIn(site)
            Answer(DialogResult.No, DialogResult.No)
            Dim f = Started()
            Assert.Contains(UiDriver.Shown, Function(s) s.Contains("バージョンアップ情報") AndAlso s.Contains("99.00"))
            Assert.True(f.Visible)
            ' With the network there, the UDHR grid fetches the sample text of the current language.
            f.rbExample3.Checked = True
            f.rbEXP34.Checked = True
            Assert.Contains("第１条", f.LabelEx41.Text)
        End Using
    End Sub

End Class
