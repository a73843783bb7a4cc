Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports GaijiSupporter
Imports Xunit

Public Class GaijiSupporterTests

    Private Shared ReadOnly Fonts As String = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
    Private Shared ReadOnly EudcFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Microsoft", "Windows", "EUDC")
    Private Shared ReadOnly AppRoam As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "GaijiSupporter")
    Private Shared ReadOnly EudcKey As String = "EUDC\" & Text.Encoding.Default.CodePage
    Private Shared ReadOnly StubLog As String = If(Environment.GetEnvironmentVariable("STUB_LOG"), "/tmp/stubs-started.log")

    ''' <summary>
    ''' The default link to Fonts\EUDC.TTE, the first installed font linked to EUDC folder\A.TTE,
    ''' no saved settings and no editor settings. Returns the first two installed fonts.
    ''' </summary>
    Private Shared Function Setup() As String()
        For Each d In {Fonts, EudcFolder, Path.Combine(AppRoam, "UserDescriptionTexts")}
            Directory.CreateDirectory(d)
        Next
        For Each d In {Fonts, EudcFolder}
            For Each f In Directory.GetFiles(d).Where(Function(x) x.EndsWith(".TTE") OrElse x.EndsWith(".EUF"))
                File.Delete(f)
            Next
        Next
        For Each f In {Path.Combine(Fonts, "EUDC.TTE"), Path.Combine(Fonts, "EUDC.EUF"), Path.Combine(EudcFolder, "A.TTE"), Path.Combine(EudcFolder, "A.EUF")}
            File.WriteAllBytes(f, {0})
        Next
        File.Delete(Path.Combine(AppRoam, "GaijiSupporter.config"))
        Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\EUDCEdit", False)
        Dim names = New Drawing.Text.InstalledFontCollection().Families.Select(Function(ff) ff.Name).Distinct().OrderBy(Function(n) n).ToArray()
        Registry.CurrentUser.DeleteSubKeyTree(EudcKey, False)
        Using key = Registry.CurrentUser.CreateSubKey(EudcKey)
            key.SetValue("SystemDefaultEUDCFont", Path.Combine(Fonts, "EUDC.TTE"))
            key.SetValue(names(0), Path.Combine(EudcFolder, "A.TTE"))
        End Using
        Return {names(0), names(1)}
    End Function

    Private Shared Function Started() As Form1
        Dim f = ShowForm(New Form1())
        WaitFor(Function() Shown.Count > 0, 3000)
        Return f
    End Function

    Private Shared Function Link(font As String) As String
        Using key = Registry.CurrentUser.OpenSubKey(EudcKey)
            Return CStr(key.GetValue(font))
        End Using
    End Function

    Private Shared Function EditorValue(sub_ As String, name As String) As Object
        Using key = Registry.CurrentUser.OpenSubKey("Software\Microsoft\EUDCEdit\" & sub_)
            Return key?.GetValue(name)
        End Using
    End Function

    ''' <summary>Waits for the stand-in programs of this name that this process started, and ends them.</summary>
    Private Shared Sub EndStarted(name As String)
        Dim mine = Function() Process.GetProcessesByName(name).Where(Function(p) File.ReadAllText("/proc/" & p.Id & "/stat").Split(" "c)(3) = Process.GetCurrentProcess().Id.ToString()).ToArray()
        Assert.True(WaitFor(Function() mine().Length > 0, 5000))
        For Each p In mine()
            p.Kill()
            p.WaitForExit()
        Next
    End Sub

    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    <Fact>
    Public Sub PictureSetsSizeAndColoursLaunchesTheEditorAndCloseRestores64()
        Setup()
        Dim before = If(File.Exists(StubLog), File.ReadAllLines(StubLog).Length, 0)
        Dim f = Started()
        f.TabControl1.SelectedIndex = 0
        Raise(f.PictureBox2a, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal(96, EditorValue("Bitmap", "BitmapSize"))
        Assert.Equal("128 128 128", EditorValue("Color", "Grid"))
        Assert.Equal("255 0 0", EditorValue("Color", "Curve"))
        Assert.True(WaitFor(Function() File.Exists(StubLog) AndAlso File.ReadAllLines(StubLog).Skip(before).Any(Function(l) l.StartsWith("eudcedit")), 5000))
        ' The slider and the button start the editor with any even size, once the running one has ended.
        f.NumericUpDown1.Value = 150
        Assert.True(f.RadioButtonPitchX.Checked)
        Answer(DialogResult.OK)
        f.Button_EUDCedit1.PerformClick()
        Assert.Contains(Shown, Function(s) s.Contains("先に外字エディタを終了させてください"))
        Assert.Equal(96, EditorValue("Bitmap", "BitmapSize"))
        EndStarted("eudcedit")
        f.Button_EUDCedit1.PerformClick()
        Assert.Equal(150, EditorValue("Bitmap", "BitmapSize"))
        EndStarted("eudcedit")
        f.Close()
        Assert.Equal(64, EditorValue("Bitmap", "BitmapSize"))
    End Sub

    <Fact>
    Public Sub UncheckedRecoverKeepsTheSizeOnClose()
        Setup()
        Dim f = Started()
        f.CheckBox_PitchReCover.CheckState = CheckState.Unchecked
        Raise(f.PictureBox3a, "OnDoubleClick", EventArgs.Empty)
        EndStarted("eudcedit")
        f.Close()
        Assert.Equal(128, EditorValue("Bitmap", "BitmapSize"))
    End Sub

    <Fact>
    Public Sub LinksGridShowsTheRegistryAndRemoveDropsALink()
        Dim fonts = Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 1
            Dim row = f.DataGridViewEx1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = fonts(0))
            Assert.Equal("A", row.Cells(1).Value)
            Assert.Equal("●", row.Cells(2).Value)
            Assert.Contains("★", f.Label_systemEUDC_Indicator.Text)
            f.DataGridViewEx1.CurrentCell = row.Cells(0)
            Answer(DialogResult.OK, DialogResult.OK)
            f.ButtonEUDCfontRemove.PerformClick()
            Assert.Null(Link(fonts(0)))
        End Using
    End Sub

    <Fact>
    Public Sub FileListKeepsAFileAlsoLinkedToAnUninstalledFont()
        Setup()
        Using key = Registry.CurrentUser.CreateSubKey(EudcKey)
            key.SetValue("0 Not Installed", Path.Combine(EudcFolder, "A.TTE"))
        End Using
        Using f = Started()
            f.TabControl1.SelectedIndex = 1
            Assert.Contains(f.DataGridViewExEUDC.Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(1).Value) = "A")
        End Using
    End Sub

    <Fact>
    Public Sub LinksDumpGoesToTheClipboardAndNotepad()
        Dim fonts = Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 1
            f.Button_LinkMEMO.PerformClick()
            Dim memo = Clipboard.GetText()
            Assert.StartsWith("# 外字サポーター", memo)
            Assert.Contains(fonts(0) & vbNewLine & "●" & vbTab & "A" & vbNewLine & Path.Combine(EudcFolder, "A.TTE"), memo)
        End Using
        EndStarted("notepad")
    End Sub

    <Fact>
    Public Sub RenamesTheDefaultEudcFileAndItsLink()
        Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 1
            f.RadioButton_SysFontsEudcRegistry.Checked = True
            Assert.Equal("EUDC", f.TextBoxSystemEUDCfileName.Text)
            Assert.False(f.ButtonSystemEUDCfileReName.Enabled)
            f.TextBoxSystemEUDCfileName.Text = "MyEUDC"
            Assert.True(f.ButtonSystemEUDCfileReName.Enabled)
            Answer(DialogResult.OK, DialogResult.OK)
            f.ButtonSystemEUDCfileReName.PerformClick()
            Assert.True(File.Exists(Path.Combine(Fonts, "MyEUDC.TTE")))
            Assert.True(File.Exists(Path.Combine(Fonts, "MyEUDC.EUF")))
            Assert.False(File.Exists(Path.Combine(Fonts, "EUDC.TTE")))
            Assert.Equal(Path.Combine(Fonts, "MyEUDC.TTE"), Link("SystemDefaultEUDCFont"))
            ' A name with a period is refused.
            f.TextBoxSystemEUDCfileName.Text = "a.b"
            Assert.False(f.ButtonSystemEUDCfileReName.Enabled)
            Assert.Contains(Shown, Function(s) s.Contains("使用できない文字"))
        End Using
    End Sub

    <Fact>
    Public Sub EudcOnOffAndResetButtonsReachGdi()
        Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 1
            f.Button_EudcOFF1.PerformClick()
            f.Button_EudcON1.PerformClick()
            f.TabControl1.SelectedIndex = 2
            Raise(f.Button_EudcReset2, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Raise(f.Button_EudcReset2, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        End Using
    End Sub

    Private Shared Sub Pick(lb As ListBox, item As String)
        lb.ClearSelected()
        lb.SelectedItem = item
    End Sub

    <Fact>
    Public Sub SaveRenameDeleteAndInstallBetweenFoldersAandB()
        Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 2
            ' A is the EUDC folder; B becomes the Fonts folder.
            f.Button_B_EUDC.PerformClick()
            Assert.Contains("EUDC.TTE", f.ListBox_B.Items.Cast(Of String)())
            ' Save A.TTE/A.EUF from A to B.
            f.RadioButton_Save.Checked = True
            Pick(f.ListBox_A, "A.TTE")
            Assert.True(f.ButtonAdvance.Enabled)
            f.ButtonAdvance.PerformClick()
            Assert.True(File.Exists(Path.Combine(Fonts, "A.TTE")))
            Assert.True(File.Exists(Path.Combine(Fonts, "A.EUF")))
            ' Rename the pair in B.
            f.RadioButton_ReNameB.Checked = True
            Pick(f.ListBox_B, "A.TTE")
            f.TextBox_ReName.Text = "B"
            Assert.True(f.ButtonAdvance.Enabled)
            f.ButtonAdvance.PerformClick()
            Assert.True(File.Exists(Path.Combine(Fonts, "B.TTE")))
            Assert.False(File.Exists(Path.Combine(Fonts, "A.EUF")))
            ' Install B.TTE from B into A, then delete it in B.
            f.RadioButton_Install.Checked = True
            Pick(f.ListBox_B, "B.TTE")
            f.ButtonAdvance.PerformClick()
            Assert.True(File.Exists(Path.Combine(EudcFolder, "B.EUF")))
            f.RadioButton_DeleteB.Checked = True
            Pick(f.ListBox_B, "B.TTE")
            f.ButtonAdvance.PerformClick()
            Assert.False(File.Exists(Path.Combine(Fonts, "B.TTE")))
            Assert.False(File.Exists(Path.Combine(Fonts, "B.EUF")))
        End Using
    End Sub

    <Fact>
    Public Sub DuplicateInAandBSkipsANumberTakenByEitherFile()
        Setup()
        ' In A the .EUF copy names are taken up to (1) and the .TTE name at (2); in B the other way round.
        For Each taken In {Path.Combine(EudcFolder, "A - コピー.EUF"), Path.Combine(EudcFolder, "A - コピー (1).EUF"),
                           Path.Combine(Fonts, "EUDC - コピー.TTE"), Path.Combine(Fonts, "EUDC - コピー (1).TTE")}
            File.WriteAllBytes(taken, {0})
        Next
        File.WriteAllBytes(Path.Combine(EudcFolder, "A - コピー (2).TTE"), {7})
        File.WriteAllBytes(Path.Combine(Fonts, "EUDC - コピー (2).EUF"), {7})
        Using f = Started()
            f.TabControl1.SelectedIndex = 2
            f.Button_B_EUDC.PerformClick()
            f.RadioButton_CopyA.Checked = True
            Pick(f.ListBox_A, "A.TTE")
            f.ButtonAdvance.PerformClick()
            Assert.Equal({CByte(7)}, File.ReadAllBytes(Path.Combine(EudcFolder, "A - コピー (2).TTE")))
            Assert.True(File.Exists(Path.Combine(EudcFolder, "A - コピー (3).TTE")))
            Assert.True(File.Exists(Path.Combine(EudcFolder, "A - コピー (3).EUF")))
            f.RadioButton_CopyB.Checked = True
            Pick(f.ListBox_B, "EUDC.TTE")
            f.ButtonAdvance.PerformClick()
            Assert.Equal({CByte(7)}, File.ReadAllBytes(Path.Combine(Fonts, "EUDC - コピー (2).EUF")))
            Assert.True(File.Exists(Path.Combine(Fonts, "EUDC - コピー (3).TTE")))
            Assert.True(File.Exists(Path.Combine(Fonts, "EUDC - コピー (3).EUF")))
        End Using
    End Sub

    <Fact>
    Public Sub OneFolderForAandBTurnsOffTheOperationsBetweenThem()
        Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 2
            f.RadioButton_FontsFolder.Checked = True
            Assert.Equal(Fonts, f.Label_A.Tag)
            Assert.Contains("EUDC.TTE", f.ListBox_A.Items.Cast(Of String)())
            ' With Fonts checked for A, B goes to the EUDC folder.
            f.Button_B_EUDC.PerformClick()
            Assert.True(f.RadioButton_Save.Enabled)
            f.RadioButton_EUDCFolder.Checked = True
            Assert.False(f.RadioButton_Save.Enabled)
            Assert.False(f.RadioButton_MoveBtoA.Enabled)
            Assert.True(f.RadioButton_CopyA.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PrivateUseGridWithFontAndZoom()
        Dim fonts = Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 3
            Pump(200)
            Assert.Equal(400, f.DGVEx_PUA.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Equal("U+E000", f.DGVEx_PUA(0, 0).Value)
            ' Shift-JIS needs code page 932; on any other the program turns its choice off.
            Assert.Equal(Text.Encoding.Default.CodePage = 932, f.RadioButton_ShiftJIS.Enabled)
            f.CheckBoxMode.Checked = False
            f.ListBoxFonts.SelectedItem = fonts(0)
            Assert.Equal(fonts(0), f.DGVEx_PUA.DefaultCellStyle.Font.Name)
            Assert.Equal("A", f.Label_EudcFileName.Text)
            Dim size = f.DGVEx_PUA.DefaultCellStyle.Font.Size
            f.ButtonDGVUP.PerformClick()
            Assert.Equal(size + 1, f.DGVEx_PUA.DefaultCellStyle.Font.Size)
        End Using
    End Sub

    <Fact>
    Public Sub PrivateUseGridCtrlEndReachesTheLastCode()
        Setup()
        Using f = Started()
            f.TabControl1.SelectedIndex = 3
            Pump(200)
            f.DGVEx_PUA.CurrentCell = f.DGVEx_PUA(1, 0)
            Raise(f.DGVEx_PUA, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.End))
            Assert.Equal("U+F8FF", f.Label_Unicode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DescriptionTextIsCreatedReadAndSearched()
        Setup()
        Dim txt = Path.Combine(AppRoam, "UserDescriptionTexts", "A.txt")
        File.Delete(txt)
        Using f = Started()
            f.TabControl1.SelectedIndex = 4
            Pump(200)
            Dim row = f.DGVEx_EUDCfiles.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "A")
            f.DGVEx_EUDCfiles.CurrentCell = row.Cells(1)
            f.Button_DescFileOpen.PerformClick()
            Assert.True(File.Exists(txt))
            File.AppendAllText(txt, "U+E001;やまかんむり" & vbCrLf & "U+E002;さんずい" & vbCrLf)
            f.Button_DescRefresh.PerformClick()
            Assert.True(WaitFor(Function() f.DGVEx_Description.Rows.Count >= 2))
            f.TextBox_DescSearch.Text = "さんずい"
            f.Button_DescSearch.PerformClick()
            Assert.True(WaitFor(Function() f.DGVEx_Description.Rows.Count = 1))
            Assert.Contains(f.DGVEx_Description.Rows(0).Cells.Cast(Of DataGridViewCell)(), Function(c) CStr(c.FormattedValue) = "さんずい")
        End Using
        EndStarted("notepad")
    End Sub

    <Fact>
    Public Sub UndescribedScanSkipsAShortLine()
        Setup()
        File.WriteAllText(Path.Combine(AppRoam, "UserDescriptionTexts", "A.txt"), "U+E0" & vbCrLf & "U+E001;やまかんむり" & vbCrLf)
        Using f = Started()
            f.TabControl1.SelectedIndex = 4
            Pump(200)
            f.DGVEx_EUDCfiles.CurrentCell = f.DGVEx_EUDCfiles.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "A").Cells(1)
            f.RadioButton_UnDescriptions.Checked = True
            Assert.True(WaitFor(Function() f.DGVEx_Description.Columns.Count = 7, 120000))
        End Using
    End Sub

    <Fact>
    Public Sub UndescribedScanTakesNoSwitchUntilItEnds()
        Setup()
        File.WriteAllText(Path.Combine(AppRoam, "UserDescriptionTexts", "A.txt"), "U+E001;やまかんむり" & vbCrLf)
        Using f = Started()
            f.TabControl1.SelectedIndex = 4
            Pump(200)
            f.DGVEx_EUDCfiles.CurrentCell = f.DGVEx_EUDCfiles.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "A").Cells(1)
            f.RadioButton_UnDescriptions.Checked = True
            Assert.True(f.BackgroundWorker1.IsBusy)
            ' A click selects a radio button only when it can be selected.
            Assert.False(f.RadioButton_Descriptions.CanSelect)
            Assert.True(WaitFor(Function() f.DGVEx_Description.Columns.Count = 7 AndAlso f.RadioButton_Descriptions.CanSelect, 120000))
        End Using
    End Sub

    <Fact>
    Public Sub HintDialogShowsTheRulesAndASample()
        Setup()
        ' Dialog1 reads the grid of the default Form1, the one that the start makes.
        Using f = ShowForm(Global.GaijiSupporter.My.MyProject.Forms.Form1)
            f.TabControl1.SelectedIndex = 4
            Pump(200)
            f.DGVEx_EUDCfiles.CurrentCell = f.DGVEx_EUDCfiles(1, 0)
            f.Button_Hint.PerformClick()
            Assert.True(WaitFor(Function() Application.OpenForms.OfType(Of Dialog1)().Any(Function(d) d.Visible)))
            Dim d1 = Application.OpenForms.OfType(Of Dialog1)().First()
            Assert.Contains("コード;説明", d1.TextBox1.Text)
            Assert.Contains("brabetro'sGaijiSample", d1.TextBox1.Text)
            d1.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SettingsAreKeptBetweenRuns()
        Dim fonts = Setup()
        Dim f = Started()
        Assert.Contains(Shown, Function(s) s.Contains("初期値起動時"))
        f.RadioButtonOption1c.Checked = True
        f.CheckBox_PitchReCover.CheckState = CheckState.Indeterminate
        f.ListBoxFonts.SelectedItem = fonts(1)
        f.Close()
        Assert.True(File.Exists(Path.Combine(AppRoam, "GaijiSupporter.config")))
        Using g = Started()
            Assert.DoesNotContain(Shown, Function(s) s.Contains("初期値起動時"))
            Assert.True(g.RadioButtonOption1c.Checked)
            Assert.Equal(CheckState.Indeterminate, g.CheckBox_PitchReCover.CheckState)
            Assert.Equal(fonts(1), g.ListBoxFonts.SelectedItem)
        End Using
    End Sub

End Class
