Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports JalraNixInstall
Imports Xunit

''' <summary>
''' Drives the installer wizard as its start builds it. Each job runs as a scenario in a child
''' process whose HOME (Mono's registry, the application data and the desktop) and working folder
''' are a new temporary folder, as for a new user.
''' </summary>
Public Class InstallerTests

    Private Const Key As String = "Software\brabetro\JalraNix"
    Private Const UninstallKey As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\JalraNix"

    ''' <summary>The values that an earlier install left, installed under Home\pf.</summary>
    Private Shared Sub Previous(condition As String)
        Directory.CreateDirectory(Path.Combine(Home, "pf"))
        Using k = Registry.CurrentUser.CreateSubKey(Key)
            k.SetValue("00_Installed AppPath", Home & "\pf\brabetro\JalraNix\JalraNix.exe")
            k.SetValue("03_Latest Version", "1.00")
            k.SetValue("99_Condition", condition)
        End Using
    End Sub

    ''' <summary>Starts the wizard with the answers queued for the message boxes that it opens.</summary>
    Private Shared Function Started(ParamArray answers As DialogResult()) As Form1
        Reset()
        Answer(answers)
        Dim f As New Form1()
        f.Show()
        Pump(500)
        Return f
    End Function

    Private Shared Sub ToOptionsPage(f As Form1, folder As String)
        f.ButtonOK0.PerformClick()
        f.CheckBoxAgreement.Checked = True
        f.ButtonOK1.PerformClick()
        f.TextBoxProgramFiles.Text = folder
        f.ButtonOK2.PerformClick()
        Assert.True(f.TableLayoutPanel_3.Visible)
    End Sub

    <Fact> Public Sub PagesGoForwardAndBackInOrder()
        RunAsNewUser(GetType(InstallerTests), NameOf(PagesScenario))
    End Sub
    Public Shared Sub PagesScenario()
        Dim f = Started()
        Assert.True(f.TableLayoutPanel_0.Visible)
        f.ButtonOK0.PerformClick()
        Assert.True(f.TableLayoutPanel_1.Visible And Not f.TableLayoutPanel_0.Visible)
        f.ButtonBack1.PerformClick()
        Assert.True(f.TableLayoutPanel_0.Visible)
        ToOptionsPage(f, Home)
        f.ButtonBack3.PerformClick()
        Assert.True(f.TableLayoutPanel_2.Visible)
        f.ButtonBack2.PerformClick()
        Assert.True(f.TableLayoutPanel_1.Visible)
        f.ButtonOK1.PerformClick()
        f.ButtonOK2.PerformClick()
        f.ButtonOK3.PerformClick()
        Assert.True(f.TableLayoutPanel_4.Visible)
        f.ButtonBack4.PerformClick()
        Assert.True(f.TableLayoutPanel_3.Visible)
    End Sub

    <Fact> Public Sub AgreeingToTheTermsEnablesNext()
        RunAsNewUser(GetType(InstallerTests), NameOf(AgreementScenario))
    End Sub
    Public Shared Sub AgreementScenario()
        Dim f = Started()
        f.ButtonOK0.PerformClick()
        Assert.Contains("利用規約", f.TextBoxTermsOfUse.Text)
        Assert.False(f.ButtonOK1.Enabled)
        f.CheckBoxAgreement.Checked = True
        Assert.True(f.ButtonOK1.Enabled)
        f.CheckBoxAgreement.Checked = False
        Assert.False(f.ButtonOK1.Enabled)
    End Sub

    <Fact> Public Sub CancelAsksFirstThenCloses()
        RunAsNewUser(GetType(InstallerTests), NameOf(CancelScenario))
    End Sub
    Public Shared Sub CancelScenario()
        Dim f = Started()
        Answer(DialogResult.No)
        f.ButtonCancel0.PerformClick()
        Assert.True(f.Visible)
        Answer(DialogResult.Yes)
        f.ButtonCancel0.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはキャンセルされました"))
    End Sub

    <Fact> Public Sub ReadMeAndTermsOpenInTheViewer()
        RunAsNewUser(GetType(InstallerTests), NameOf(ViewerScenario))
    End Sub
    Public Shared Sub ViewerScenario()
        Dim f = Started()
        f.ButtonReadMe.PerformClick()
        Dim v As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.Equal("ReadMe - Install", v.Text)
        Assert.Contains("ReadMe", v.TextBox1.Text)
        f.ButtonOK0.PerformClick()
        f.ButtonOpen.PerformClick()
        Assert.Equal("TermsOfUse - Install", v.Text)
        Assert.Contains("利用規約", v.TextBox1.Text)
    End Sub

    <Fact> Public Sub FolderMustExistAndADifferentOneThanLastTimeWarns()
        RunAsNewUser(GetType(InstallerTests), NameOf(FolderScenario))
    End Sub
    Public Shared Sub FolderScenario()
        Previous("Free")
        Directory.CreateDirectory(Path.Combine(Home, "pf/brabetro/JalraNix"))
        File.WriteAllText(Path.Combine(Home, "pf/brabetro/JalraNix/JalraNix.exe"), "")
        Dim f = Started(DialogResult.Yes)
        Assert.Equal(Home & "\pf", f.TextBoxProgramFiles.Text)
        f.ButtonOK0.PerformClick()
        f.ButtonOK1.PerformClick()
        f.TextBoxProgramFiles.Text = Path.Combine(Home, "none")
        f.ButtonOK2.PerformClick()
        Assert.True(ShownText("インストール先が実在しません"))
        Assert.True(f.TableLayoutPanel_2.Visible)
        Assert.False(ShownText("前回とは異なる場所"))
        f.TextBoxProgramFiles.Text = Home
        f.ButtonOK2.PerformClick()
        Assert.True(ShownText("前回とは異なる場所が指定されました"))
        Assert.True(f.TableLayoutPanel_3.Visible)
    End Sub

    <Fact> Public Sub TheFolderPickerPutsItsChoiceInTheFolderBox()
        RunAsNewUser(GetType(InstallerTests), NameOf(PickerScenario))
    End Sub
    Public Shared Sub PickerScenario()
        Dim f = Started()
        f.ButtonOK0.PerformClick()
        f.CheckBoxAgreement.Checked = True
        f.ButtonOK1.PerformClick()
        f.TextBoxProgramFiles.Text = Path.Combine(Home, "Desktop")
        ' The picker opens at the folder of the box; its OK hands that choice back.
        OnDialog(f, Sub(d)
                        f.TextBoxProgramFiles.Text = ""
                        d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                    End Sub)
        f.Button1.PerformClick()
        Assert.Equal(Path.Combine(Home, "Desktop"), f.TextBoxProgramFiles.Text)
    End Sub

    <Fact> Public Sub OneOfTheFirstThreeShortcutsIsRequired()
        RunAsNewUser(GetType(InstallerTests), NameOf(ShortcutChoiceScenario))
    End Sub
    Public Shared Sub ShortcutChoiceScenario()
        Dim f = Started()
        ToOptionsPage(f, Home)
        f.CheckBoxMainShortCutStartMenuAllPrograms.Checked = False
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        f.CheckBoxAllOptions.Checked = True
        f.CheckBoxMainShortCutDeskTop.Checked = False
        f.ButtonOK3.PerformClick()
        Assert.True(ShownText("能動的な起動方法の確保"))
        Assert.True(f.TableLayoutPanel_3.Visible)
        f.CheckBoxMainShortCutDeskTop.Checked = True
        f.ButtonOK3.PerformClick()
        Assert.True(f.TableLayoutPanel_4.Visible)
    End Sub

    <Fact> Public Sub ReinstallOffersVersionUpOrCleanUnlessUninstalled()
        RunAsNewUser(GetType(InstallerTests), NameOf(ReinstallScenario))
    End Sub
    Public Shared Sub ReinstallScenario()
        Previous("Free")
        Dim f = Started(DialogResult.No)
        Assert.True(ShownText("クリーンインストール（設定をクリアして更新）"))
        Assert.True(f.CheckBoxAgreement.Checked)
        ToOptionsPage(f, Home)
        f.ButtonOK3.PerformClick()
        Assert.True(f.RadioButton_ReInstallClean.Checked And f.RadioButton_ReInstallClean.Visible)
        f.Close()
        Previous("Uninstalled")
        Dim g = Started()
        Assert.True(ShownText("今回はクリーンインストールとなります"))
        ToOptionsPage(g, Home)
        g.ButtonOK3.PerformClick()
        Assert.True(g.TableLayoutPanel_4.Visible And Not g.Panel_ReInstall.Visible)
    End Sub

    <Fact> Public Sub HackedConditionRefusesToInstall()
        RunAsNewUser(GetType(InstallerTests), NameOf(HackedScenario))
    End Sub
    Public Shared Sub HackedScenario()
        Previous("HACKED")
        Dim f = Started()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはキャンセルされました"))
    End Sub

    <Fact> Public Sub ARunningJalraNixHoldsTheInstallBack()
        RunAsNewUser(GetType(InstallerTests), NameOf(RunningAppScenario))
    End Sub
    Public Shared Sub RunningAppScenario()
        Using p = StartRunning("JalraNix")
            Dim f = Started(DialogResult.Cancel)
            Assert.True(WaitFor(Function() f.IsDisposed))
            p.Kill()
        End Using
        Assert.True(ShownText("当アプリ本体(JalraNix)が動作中"))
    End Sub

    <Fact> Public Sub InstallWritesProgramsTextsShortcutsLogScriptAndRegistryThenStartsJalraNix()
        RunAsNewUser(GetType(InstallerTests), NameOf(InstallScenario))
    End Sub
    Public Shared Sub InstallScenario()
        Dim f = Started()
        Dim pf As String = Path.Combine(Home, "pf")
        Directory.CreateDirectory(pf)
        ToOptionsPage(f, pf)
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        f.ButtonOK3.PerformClick()
        Answer(DialogResult.OK, DialogResult.Yes)
        Dim launched = WatchForStart("JalraNix\JalraNix.exe")
        f.Button_OK.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールが正常に終了しました"))
        AssertStartedAndEnd(launched)

        Dim dir As String = Path.Combine(pf, "brabetro/JalraNix")
        Assert.Equal("JalraNix", AssemblyName.GetAssemblyName(Path.Combine(dir, "JalraNix.exe")).Name)
        Assert.Equal("TOOLs", AssemblyName.GetAssemblyName(Path.Combine(dir, "TOOLs.exe")).Name)
        For Each name In {"MiderixFntInstler.exe", "DotNetZip.dll", "Recycler.exe", "Uninstall.exe"}
            Assert.True(File.Exists(Path.Combine(dir, name)), name)
        Next
        ' The installed JalraNix unpacks an archive with the zip library beside it (this test
        ' process has none): its Form1, as its start makes it, runs its extract window.
        Dim archive As String = Path.Combine(Home, "Demo.zip")
        Using z As New Compression.ZipArchive(File.Create(archive), Compression.ZipArchiveMode.Create)
            Using w As New StreamWriter(z.CreateEntry("DemoSerif/ReadMe.txt").Open())
                w.Write("Demo Serif")
            End Using
        End Using
        Dim jalraNix As Assembly = Assembly.LoadFrom(Path.Combine(dir, "JalraNix.exe"))
        Dim forms As Object = jalraNix.GetType("JalraNix.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim main As Object = forms.GetType().GetProperty("Form1").GetValue(forms)
        main.myLogFilePath = Path.Combine(Home, "JalraNix.log")
        Dim extracted As String = Path.Combine(Home, "Demo")
        main.GetType().GetMethod("MyExtraction", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, {archive, extracted})
        Assert.Equal("Demo Serif", File.ReadAllText(Path.Combine(extracted, "DemoSerif/ReadMe.txt")))
        Dim data As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro")
        For Each name In {"TermsOfUse.txt", "ReadMe.txt"}
            Dim text As String = Path.Combine(data, "JalraNix", name)
            Assert.Equal(New Byte() {&HFF, &HFE}, File.ReadAllBytes(text).Take(2).ToArray())
            Assert.True(File.GetAttributes(text).HasFlag(FileAttributes.ReadOnly))
        Next
        Dim mainPath As String = pf & "\brabetro\JalraNix\JalraNix.exe"
        Dim desktopLink As String = Path.Combine(Home, "Desktop", "JalraNix.lnk")
        Assert.True(File.Exists(desktopLink))
        Dim log As String = File.ReadAllText(Path.Combine(data, "JalraNix_InstalledLog.txt"), Text.Encoding.Unicode)
        Assert.Contains(vbCrLf & mainPath & vbCrLf, log)
        Assert.Contains(desktopLink, log)
        Dim script As String = File.ReadAllText(Path.Combine(pf, "brabetro/JalraNix_DeleteScript.vbs"), Text.Encoding.Unicode)
        Assert.Contains("""\JalraNix""", script)
        Assert.Contains(desktopLink, script)
        Assert.DoesNotContain("EX_SHORTCUT", script)
        RemoveToolsShortcut("JalraNix")

        Using k = Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal(mainPath, k.GetValue("00_Installed AppPath"))
            Assert.Matches("^\d+\.\d\d$", CStr(k.GetValue("03_Latest Version")))
            Assert.NotNull(k.GetValue("04_Latest Update"))
            Assert.Equal("Free", k.GetValue("99_Condition"))
        End Using
        Using k = Registry.CurrentUser.OpenSubKey(UninstallKey)
            Assert.StartsWith("JalraNix   (version ", CStr(k.GetValue("DisplayName")))
            Assert.Equal(pf & "\brabetro\JalraNix\Uninstall.exe", k.GetValue("UninstallString"))
            Assert.Equal(RegistryValueKind.DWord, k.GetValueKind("VersionMajor"))
        End Using
    End Sub

    <Fact> Public Sub CleanReinstallDeletesTheConfig()
        RunAsNewUser(GetType(InstallerTests), NameOf(CleanReinstallScenario))
    End Sub
    Public Shared Sub CleanReinstallScenario()
        Previous("Uninstalled")
        Dim config As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro/JalraNix/JalraNix.config")
        Directory.CreateDirectory(Path.GetDirectoryName(config))
        File.WriteAllText(config, "<Settings/>")
        Previous("Free")
        Dim f = Started(DialogResult.No)
        f.ButtonOK0.PerformClick()
        f.ButtonOK1.PerformClick()
        f.ButtonOK2.PerformClick()
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        f.ButtonOK3.PerformClick()
        Answer(DialogResult.OK, DialogResult.No, DialogResult.OK)
        f.Button_OK.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("再インストールが正常に終了しました"))
        Assert.False(File.Exists(config))
        RemoveToolsShortcut("JalraNix")
    End Sub

End Class
