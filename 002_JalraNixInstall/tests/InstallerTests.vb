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

    Private Shared Sub RunAsNewUser(method As String)
        Dim home As String = Path.Combine(Path.GetTempPath(), "jni-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(home, "Desktop"))
        Dim oldHome As String = Environment.GetEnvironmentVariable("HOME"), oldDir As String = Environment.CurrentDirectory
        Environment.SetEnvironmentVariable("HOME", home)
        Environment.CurrentDirectory = home
        Try
            Assert.Equal(0, RunScenario(GetType(InstallerTests).FullName, method))
        Finally
            Environment.SetEnvironmentVariable("HOME", oldHome)
            Environment.CurrentDirectory = oldDir
            Directory.Delete(home, True)
        End Try
    End Sub

    Private Shared ReadOnly Property Home As String
        Get
            Return Environment.GetEnvironmentVariable("HOME")
        End Get
    End Property

    ''' <summary>The values that an earlier install left, installed under Home\pf.</summary>
    Private Shared Sub Previous(condition As String)
        Directory.CreateDirectory(Path.Combine(Home, "pf"))
        Using k = Registry.CurrentUser.CreateSubKey(Key)
            k.SetValue("00_Installed AppPath", Home & "\pf\brabetro\JalraNix\JalraNix.exe")
            k.SetValue("03_Latest Version", "1.00")
            k.SetValue("99_Condition", condition)
        End Using
    End Sub

    Private Shared Function ShownText(part As String) As Boolean
        Return Shown.Any(Function(s) s.Contains(part))
    End Function

    Private Shared Sub ToOptionsPage(f As Form1, folder As String)
        f.ButtonOK0.PerformClick()
        f.CheckBoxAgreement.Checked = True
        f.ButtonOK1.PerformClick()
        f.TextBoxProgramFiles.Text = folder
        f.ButtonOK2.PerformClick()
        Assert.True(f.TableLayoutPanel_3.Visible)
    End Sub

    ''' <summary>The start menu of this host is no folder, so the [TOOLs] shortcut goes to \brabetro.</summary>
    Private Shared Sub RemoveToolsShortcut()
        Dim lnk As String = "/brabetro/[TOOLs]/[TOOLs] JalraNix.lnk"
        Assert.True(File.Exists(lnk))
        File.Delete(lnk)
        For Each d In {"/brabetro/[TOOLs]", "/brabetro"}
            If Not Directory.EnumerateFileSystemEntries(d).Any() Then Directory.Delete(d)
        Next
    End Sub

    <Fact> Public Sub PagesGoForwardAndBackInOrder()
        RunAsNewUser(NameOf(PagesScenario))
    End Sub
    Public Shared Sub PagesScenario()
        Dim f = ShowForm(New Form1())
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
        RunAsNewUser(NameOf(AgreementScenario))
    End Sub
    Public Shared Sub AgreementScenario()
        Dim f = ShowForm(New Form1())
        f.ButtonOK0.PerformClick()
        Assert.Contains("利用規約", f.TextBoxTermsOfUse.Text)
        Assert.False(f.ButtonOK1.Enabled)
        f.CheckBoxAgreement.Checked = True
        Assert.True(f.ButtonOK1.Enabled)
        f.CheckBoxAgreement.Checked = False
        Assert.False(f.ButtonOK1.Enabled)
    End Sub

    <Fact> Public Sub CancelAsksFirstThenCloses()
        RunAsNewUser(NameOf(CancelScenario))
    End Sub
    Public Shared Sub CancelScenario()
        Dim f = ShowForm(New Form1())
        Answer(DialogResult.No)
        f.ButtonCancel0.PerformClick()
        Assert.True(f.Visible)
        Answer(DialogResult.Yes)
        f.ButtonCancel0.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはキャンセルされました"))
    End Sub

    <Fact> Public Sub ReadMeAndTermsOpenInTheViewer()
        RunAsNewUser(NameOf(ViewerScenario))
    End Sub
    Public Shared Sub ViewerScenario()
        Dim f = ShowForm(New Form1())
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
        RunAsNewUser(NameOf(FolderScenario))
    End Sub
    Public Shared Sub FolderScenario()
        Previous("Free")
        Directory.CreateDirectory(Path.Combine(Home, "pf/brabetro/JalraNix"))
        File.WriteAllText(Path.Combine(Home, "pf/brabetro/JalraNix/JalraNix.exe"), "")
        Answer(DialogResult.Yes)
        Dim f = ShowForm(New Form1())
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

    <Fact> Public Sub OneOfTheFirstThreeShortcutsIsRequired()
        RunAsNewUser(NameOf(ShortcutChoiceScenario))
    End Sub
    Public Shared Sub ShortcutChoiceScenario()
        Dim f = ShowForm(New Form1())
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
        RunAsNewUser(NameOf(ReinstallScenario))
    End Sub
    Public Shared Sub ReinstallScenario()
        Previous("Free")
        Answer(DialogResult.No)
        Dim f = ShowForm(New Form1())
        Assert.True(f.CheckBoxAgreement.Checked)
        Assert.True(f.RadioButton_ReInstallClean.Checked And f.RadioButton_ReInstallClean.Visible)
        Assert.True(ShownText("クリーンインストール（設定をクリアして更新）"))
        f.Close()
        Previous("Uninstalled")
        Dim g = ShowForm(New Form1())
        Assert.True(ShownText("今回はクリーンインストールとなります"))
        Assert.False(g.Panel_ReInstall.Visible)
    End Sub

    <Fact> Public Sub HackedConditionRefusesToInstall()
        RunAsNewUser(NameOf(HackedScenario))
    End Sub
    Public Shared Sub HackedScenario()
        Previous("HACKED")
        Dim f = ShowForm(New Form1())
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはキャンセルされました"))
    End Sub

    <Fact> Public Sub ARunningJalraNixHoldsTheInstallBack()
        RunAsNewUser(NameOf(RunningAppScenario))
    End Sub
    Public Shared Sub RunningAppScenario()
        Dim fake As String = Path.Combine(Home, "JalraNix")
        File.Copy("/bin/sleep", fake)
        Process.Start("chmod", "+x " & fake).WaitForExit()
        Using p = Process.Start(fake, "60")
            Answer(DialogResult.Cancel)
            Dim f = ShowForm(New Form1())
            Assert.True(WaitFor(Function() f.IsDisposed))
            p.Kill()
        End Using
        Assert.True(ShownText("当アプリ本体(JalraNix)が動作中"))
    End Sub

    <Fact> Public Sub InstallWritesProgramsTextsShortcutsLogScriptAndRegistryThenStartsJalraNix()
        RunAsNewUser(NameOf(InstallScenario))
    End Sub
    Public Shared Sub InstallScenario()
        Dim f = ShowForm(New Form1())
        Dim pf As String = Path.Combine(Home, "pf")
        Directory.CreateDirectory(pf)
        ToOptionsPage(f, pf)
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        f.ButtonOK3.PerformClick()
        Answer(DialogResult.OK, DialogResult.Yes)
        f.Button_OK.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールが正常に終了しました"))
        ' The installed program is started.
        Assert.True(WaitFor(Function() Process.GetProcessesByName("JalraNix").Any(), 20000))
        For Each p In Process.GetProcessesByName("JalraNix")
            p.Kill()
        Next

        Dim dir As String = Path.Combine(pf, "brabetro/JalraNix")
        Assert.Equal("JalraNix", AssemblyName.GetAssemblyName(Path.Combine(dir, "JalraNix.exe")).Name)
        Assert.Equal("TOOLs", AssemblyName.GetAssemblyName(Path.Combine(dir, "TOOLs.exe")).Name)
        For Each name In {"MiderixFntInstler.exe", "Ionic.Zip.dll", "Recycler.exe", "Uninstall.exe"}
            Assert.True(File.Exists(Path.Combine(dir, name)), name)
        Next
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
        RemoveToolsShortcut()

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
        RunAsNewUser(NameOf(CleanReinstallScenario))
    End Sub
    Public Shared Sub CleanReinstallScenario()
        Previous("Uninstalled")
        Dim config As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro/JalraNix/JalraNix.config")
        Directory.CreateDirectory(Path.GetDirectoryName(config))
        File.WriteAllText(config, "<Settings/>")
        Previous("Free")
        Answer(DialogResult.No)
        Dim f = ShowForm(New Form1())
        f.ButtonOK0.PerformClick()
        f.ButtonOK1.PerformClick()
        f.ButtonOK2.PerformClick()
        f.ButtonOK3.PerformClick()
        Answer(DialogResult.OK, DialogResult.No, DialogResult.OK)
        f.Button_OK.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("再インストールが正常に終了しました"))
        Assert.False(File.Exists(config))
        RemoveToolsShortcut()
    End Sub

End Class
