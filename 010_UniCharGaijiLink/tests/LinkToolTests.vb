Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports UniCharGaijiLinkTests.UiDriver

Namespace Global
    ''' <summary>
    ''' The jobs, each run in a child process whose first argument is this class's name, so that the
    ''' program's argument gate ("UniCharGaijiLink") lets Form1 start. A type of this name hides the
    ''' program's namespace here, so Form1 is made from its name and its controls are found by name.
    ''' </summary>
    Public Class UniCharGaijiLink

        Public Shared ReadOnly Fonts As String = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        Public Shared ReadOnly EudcKey As String = "EUDC\" & Text.Encoding.Default.CodePage
        Public Shared ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "unichargaijilink-tests")

        Private Shared f As Form

        ''' <summary>Two installed fonts: the first linked to A.TTE, the second unlinked; the default file in Fonts.</summary>
        Public Shared Function Setup() As String()
            Directory.CreateDirectory(Fonts)
            Directory.CreateDirectory(Work)
            File.WriteAllBytes(Path.Combine(Fonts, "EUDC.TTE"), {0})
            For Each n In {"A.TTE", "B.TTE"}
                File.WriteAllBytes(Path.Combine(Work, n), {0})
            Next
            Dim names = New Drawing.Text.InstalledFontCollection().Families.Select(Function(ff) ff.Name).Distinct().OrderBy(Function(n) n).ToArray()
            Registry.CurrentUser.DeleteSubKeyTree(EudcKey, False)
            Using key = Registry.CurrentUser.CreateSubKey(EudcKey)
                key.SetValue("SystemDefaultEUDCFont", Path.Combine(Fonts, "EUDC.TTE"))
                key.SetValue(names(0), Path.Combine(Work, "A.TTE"))
            End Using
            Return {names(0), names(1)}
        End Function

        Public Shared Function Start() As Form
            f = CType(Activator.CreateInstance(Type.GetType("UniCharGaijiLink.Form1, UniCharGaijiLink", True)), Form)
            ShowForm(f)
            Return f
        End Function

        Public Shared Function C(Of T As Control)(name As String) As T
            Return CType(f.GetType().GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f), T)
        End Function

        Public Shared Function Link(font As String) As String
            Using key = Registry.CurrentUser.OpenSubKey(EudcKey)
                Return CStr(key.GetValue(font))
            End Using
        End Function

        Public Shared Function RowOf(dgv As DataGridView, font As String) As DataGridViewRow
            Return dgv.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = font)
        End Function

        ''' <summary>Answers the next file dialog with the given file.</summary>
        Public Shared Sub PickFile(fileName As String)
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   Dim dlg = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Text.StartsWith("リンクの"))
                                   If dlg Is Nothing Then Exit Sub
                                   t.Stop()
                                   Dim all = Descendants(dlg)
                                   all.OfType(Of ComboBox)().First(Function(cb) cb.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                   all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "").StartsWith("Open") OrElse b.Text.StartsWith("開く")).PerformClick()
                               End Sub
            t.Start()
        End Sub

        Private Shared Function Descendants(c As Control) As List(Of Control)
            Dim l As New List(Of Control)
            For Each x As Control In c.Controls
                l.Add(x)
                l.AddRange(Descendants(x))
            Next
            Return l
        End Function

        Public Shared Sub LinksGrid()
            Dim fonts = Setup()
            Start()
            Assert.Contains(Shown, Function(s) s.Contains("使い方"))
            Dim dgv = C(Of DataGridView)("DataGridViewEx1")
            Dim linked = RowOf(dgv, fonts(0))
            Assert.Equal("A", linked.Cells(1).Value)
            Assert.Equal("●", linked.Cells(2).Value)
            Assert.Equal("○", RowOf(dgv, fonts(1)).Cells(2).Value)
            Assert.Equal("EUDC", C(Of Label)("Label_ALLFileName").Text)
            f.Close()
        End Sub

        ''' <summary>A.TTE is linked to an installed font and, sorting before it, to a font that is not installed.</summary>
        Public Shared Sub FileListWithAnUninstalledFontsLink()
            Setup()
            Using key = Registry.CurrentUser.CreateSubKey(EudcKey)
                key.SetValue("0 Not Installed", Path.Combine(Work, "A.TTE"))
            End Using
            Start()
            Assert.Contains(C(Of DataGridView)("DataGridViewExEUDC").Rows.Cast(Of DataGridViewRow)(), Function(r) CStr(r.Cells(1).Value) = "A")
            f.Close()
        End Sub

        Public Shared Sub AddReplaceRemove()
            Dim fonts = Setup()
            Start()
            Dim dgv = C(Of DataGridView)("DataGridViewEx1")
            dgv.CurrentCell = RowOf(dgv, fonts(1)).Cells(0)
            Assert.True(C(Of Button)("ButtonEUDCfontADD").Enabled)
            PickFile(Path.Combine(Work, "B.TTE"))
            C(Of Button)("ButtonEUDCfontADD").PerformClick()
            Assert.Equal(Path.Combine(Work, "B.TTE"), Link(fonts(1)))
            Assert.Equal("●", RowOf(dgv, fonts(1)).Cells(2).Value)

            dgv.CurrentCell = RowOf(dgv, fonts(0)).Cells(0)
            Assert.True(C(Of Button)("ButtonEUDCfontReplace").Enabled)
            PickFile(Path.Combine(Work, "B.TTE"))
            C(Of Button)("ButtonEUDCfontReplace").PerformClick()
            Assert.Equal(Path.Combine(Work, "B.TTE"), Link(fonts(0)))

            ' Cancel at the confirmation keeps the link.
            Answer(DialogResult.Cancel, DialogResult.OK)
            C(Of Button)("ButtonEUDCfontRemove").PerformClick()
            Assert.NotNull(Link(fonts(0)))
            ' Double-click on a linked row: Yes removes it.
            Answer(DialogResult.Yes, DialogResult.OK, DialogResult.OK)
            dgv.CurrentCell = RowOf(dgv, fonts(0)).Cells(0)
            Dim m = GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            m.Invoke(dgv, {New DataGridViewCellEventArgs(0, dgv.CurrentCell.RowIndex)})
            Assert.Null(Link(fonts(0)))
            Assert.Equal("○", RowOf(dgv, fonts(0)).Cells(2).Value)
            f.Close()
        End Sub

        Public Shared Sub DumpToNotepad()
            Dim fonts = Setup()
            Start()
            C(Of Button)("Button_LinkMEMO").PerformClick()
            Dim memo = Clipboard.GetText()
            Assert.StartsWith("# 外字サポーター", memo)
            Assert.Contains(fonts(0) & vbNewLine & "●" & vbTab & "A" & vbNewLine & Path.Combine(Work, "A.TTE"), memo)
            Assert.Contains("以上 2 件", memo)
            f.Close()
            EndStarted("notepad")
        End Sub

        ''' <summary>Ends the stand-in programs of this name that this process started.</summary>
        Public Shared Sub EndStarted(name As String)
            For Each p In Process.GetProcessesByName(name)
                If File.ReadAllText("/proc/" & p.Id & "/stat").Split(" "c)(3) = Process.GetCurrentProcess().Id.ToString() Then p.Kill()
            Next
        End Sub

        Public Shared Sub ReinstallSamples()
            Setup()
            Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Microsoft", "Windows", "EUDC")
            For Each ext In {".TTE", ".EUF"}
                File.Delete(Path.Combine(folder, "UniCharFinderSampleGaiji" & ext))
            Next
            Start()
            Answer(DialogResult.OK, DialogResult.OK)
            C(Of Button)("ButtonRosettGaiji_ReInstall").PerformClick()
            Assert.True(File.Exists(Path.Combine(folder, "UniCharFinderSampleGaiji.TTE")))
            Assert.True(File.Exists(Path.Combine(folder, "UniCharFinderSampleGaiji.EUF")))
            ' A second time asks to overwrite; Cancel leaves the files.
            Answer(DialogResult.Cancel, DialogResult.OK)
            C(Of Button)("ButtonRosettGaiji_ReInstall").PerformClick()
            Assert.Contains(Shown, Function(s) s.Contains("再インストールはキャンセル"))
            f.Close()
        End Sub

        Public Shared Sub EudcOnOffReset()
            Setup()
            Start()
            C(Of Button)("Button_EudcOFF1").PerformClick()
            C(Of Button)("Button_EudcON1").PerformClick()
            Dim reset = C(Of Button)("Button_EudcReset1")
            For Each name In {"OnMouseDown", "OnMouseUp"}
                GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(reset, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
            Next
            f.Close()
        End Sub

        Public Shared Sub PrivateUseList()
            Dim fonts = Setup()
            Start()
            C(Of TabControl)("TabControl1").SelectedIndex = 1
            Pump(200)
            Dim pua = C(Of DataGridView)("DGVEx_PUA")
            Assert.Equal(400, pua.Rows.Count)
            Assert.Equal("U+E000", pua(0, 0).Value)
            Assert.Equal(ChrW(&HE001).ToString(), pua(2, 0).Value)
            ' Font choice (the mode "from the fonts"): the linked font shows its link, the other offers registration.
            C(Of CheckBox)("CheckBoxMode").Checked = False
            Dim list = C(Of ListBox)("ListBoxFonts")
            list.SelectedItem = fonts(0)
            Assert.Equal(fonts(0), pua.DefaultCellStyle.Font.Name)
            Assert.Equal("A", C(Of Label)("Label_EudcFileName").Text)
            Assert.Equal("変更/解除", C(Of Button)("Button1").Text)
            list.SelectedItem = fonts(1)
            Assert.Equal("-", C(Of Label)("Label_EudcFileName").Text)
            Assert.Equal("登録", C(Of Button)("Button1").Text)
            ' Zoom.
            Dim size = pua.DefaultCellStyle.Font.Size
            C(Of Button)("ButtonDGVUP").PerformClick()
            Assert.True(pua.DefaultCellStyle.Font.Size > size)
            ' Link button: registers the chosen font.
            PickFile(Path.Combine(Work, "B.TTE"))
            C(Of Button)("Button1").PerformClick()
            Assert.Equal(Path.Combine(Work, "B.TTE"), Link(fonts(1)))
            Assert.Equal("変更/解除", C(Of Button)("Button1").Text)
            f.Close()
        End Sub

    End Class
End Namespace

Public Class LinkToolTests

    Private Shared Sub Run(job As String)
        Assert.Equal(0, RunScenario("UniCharGaijiLink", job))
    End Sub

    Public Shared Sub RefusedStart()
        Global.UniCharGaijiLink.Setup()
        Dim f = CType(Activator.CreateInstance(Type.GetType("UniCharGaijiLink.Form1, UniCharGaijiLink", True)), Form)
        f.Show()
        Pump(300)
        Assert.Contains(Shown, Function(s) s.Contains("コマンドエラー"))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub StartsOnlyWithItsArgument()
        Assert.Equal(0, RunScenario(GetType(LinkToolTests).FullName, NameOf(RefusedStart)))
    End Sub

    <Fact>
    Public Sub LinksGridFromTheRegistry()
        Run(NameOf(Global.UniCharGaijiLink.LinksGrid))
    End Sub

    <Fact>
    Public Sub FileListKeepsAFileAlsoLinkedToAnUninstalledFont()
        Run(NameOf(Global.UniCharGaijiLink.FileListWithAnUninstalledFontsLink))
    End Sub

    <Fact>
    Public Sub AddReplaceAndRemoveALink()
        Run(NameOf(Global.UniCharGaijiLink.AddReplaceRemove))
    End Sub

    <Fact>
    Public Sub DumpsTheLinksToNotepad()
        Run(NameOf(Global.UniCharGaijiLink.DumpToNotepad))
    End Sub

    <Fact>
    Public Sub ReinstallsTheSampleFiles()
        Run(NameOf(Global.UniCharGaijiLink.ReinstallSamples))
    End Sub

    <Fact>
    Public Sub EudcOnOffAndReset()
        Run(NameOf(Global.UniCharGaijiLink.EudcOnOffReset))
    End Sub

    <Fact>
    Public Sub PrivateUseListWithFontZoomAndLink()
        Run(NameOf(Global.UniCharGaijiLink.PrivateUseList))
    End Sub

End Class
