Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports RosettaCalcInstall
Imports Xunit

''' <summary>
''' Drives the RosettaCalc installer wizard through its main form as the start builds it (the
''' default instance, which Dialog1 reads). Each job runs as a scenario in a child process whose
''' HOME (Mono's registry, the application data, the desktop) and working folder are a new
''' temporary folder, set up as a new user's by the host stand-in step.
''' </summary>
Public Class InstallerTests

    Private Const Key As String = "Software\brabetro\RosettaCalc"
    Private Shared ReadOnly EudcKey As String = "EUDC\" & Text.Encoding.Default.CodePage

    Private Shared ReadOnly Property Pf As String
        Get
            Return Path.Combine(Home, "pf")
        End Get
    End Property

    Private Shared ReadOnly Property Data As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro")
        End Get
    End Property

    ''' <summary>The values that an earlier install left, installed under Home\pf.</summary>
    Private Shared Sub Previous(condition As String, installed As Date, Optional version As String = "1.00")
        Directory.CreateDirectory(Pf)
        Using k = Registry.CurrentUser.CreateSubKey(Key)
            k.SetValue("00_Installed AppPath", Pf & "\brabetro\RosettaCalc\RosettaCalc.exe")
            k.SetValue("01_Installed Date", installed.ToString())
            k.SetValue("02_Serial Number", "【 RosettaCalc_" & installed.ToString() & "-0123abcd 】")
            If version IsNot Nothing Then k.SetValue("03_Latest Version", version)
            k.SetValue("99_Condition", condition)
        End Using
    End Sub

    ''' <summary>Starts the wizard as its start does, with the answers queued for its message boxes.</summary>
    Private Shared Function Started(ParamArray answers As DialogResult()) As Form1
        Reset()
        Answer(answers)
        Dim f As Form1 = RosettaCalcInstall.My.MyProject.Forms.Form1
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

    ''' <summary>Picks fonts in Dialog1 when it opens: the first two of its list, then OK.</summary>
    Private Shared Function PickFontsInDialog1(f As Form1) As List(Of String)
        Dim offered As New List(Of String)
        OnDialog(f, Sub(d)
                        Dim list = DirectCast(d, Dialog1).ListBoxEudcFont
                        offered.AddRange(list.Items.Cast(Of String)())
                        list.SetSelected(0, True)
                        list.SetSelected(1, True)
                        DirectCast(d, Dialog1).OK_Button.PerformClick()
                    End Sub)
        Return offered
    End Function

    ''' <summary>Installs from the options page with the EUDC option off; returns the wizard's messages.</summary>
    Private Shared Sub Install(f As Form1, ParamArray answers As DialogResult())
        f.CheckBoxAddEUDC.Checked = False
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        f.ButtonOK3.PerformClick()
        Answer(answers)
        f.Button_OK.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        RemoveToolsShortcut("RosettaCalc")
    End Sub

    ''' <summary>Whether a top-level window of this title is shown on the display (xdotool), from whichever process.</summary>
    Private Shared Function ShowsWindow(title As String) As Boolean
        Using p = Process.Start(New ProcessStartInfo("xdotool", "search --maxdepth 1 --onlyvisible --name ^" & title & "$") With {
                                    .UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd().Trim() <> ""
        End Using
    End Function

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
        f.CheckBoxAddEUDC.Checked = False
        f.ButtonOK3.PerformClick()
        Assert.True(f.TableLayoutPanel_4.Visible)
        f.ButtonBack4.PerformClick()
        Assert.True(f.TableLayoutPanel_3.Visible)
        Answer(DialogResult.No)
        f.ButtonCancel3.PerformClick()
        Assert.True(f.Visible)
        Answer(DialogResult.Yes)
        f.ButtonCancel3.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはキャンセルされました"))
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
    End Sub

    <Fact> Public Sub TheTermsPageShowsNextBackAndCancelInTheOrderOfTheOtherPages()
        RunAsNewUser(GetType(InstallerTests), NameOf(TermsButtonsScenario))
    End Sub
    Public Shared Sub TermsButtonsScenario()
        Dim f = Started()
        f.ButtonOK0.PerformClick()
        Pump(300)
        Assert.True(f.ButtonOK1.Left < f.ButtonBack1.Left, "次へ, 戻る")
        Assert.True(f.ButtonBack1.Left < f.ButtonCancel1.Left, "戻る, キャンセル")
    End Sub

    <Fact> Public Sub TheViewerShowsReadMeAndTermsAndSizesItsText()
        RunAsNewUser(GetType(InstallerTests), NameOf(ViewerScenario))
    End Sub
    Public Shared Sub ViewerScenario()
        Dim f = Started()
        f.ButtonReadMe.PerformClick()
        Dim v As Form2 = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.Equal("ReadMe - Install", v.Text)
        Assert.Contains("RosettaCalc", v.TextBox1.Text)
        Dim size As Single = v.TextBox1.Font.Size
        v.Button1.PerformClick()
        Assert.Equal(size + 2, v.TextBox1.Font.Size)
        v.Button2.PerformClick()
        v.Button2.PerformClick()
        Assert.Equal(size - 2, v.TextBox1.Font.Size)
        f.ButtonOK0.PerformClick()
        f.ButtonOpen.PerformClick()
        Assert.Equal("TermsOfUse - Install", v.Text)
        Assert.Contains("利用規約", v.TextBox1.Text)
    End Sub

    <Fact> Public Sub FolderMustExistAndADifferentOneThanLastTimeWarns()
        RunAsNewUser(GetType(InstallerTests), NameOf(FolderScenario))
    End Sub
    Public Shared Sub FolderScenario()
        Previous("Trial", Date.Now.AddDays(-1))
        Directory.CreateDirectory(Path.Combine(Pf, "brabetro/RosettaCalc"))
        File.WriteAllText(Path.Combine(Pf, "brabetro/RosettaCalc/RosettaCalc.exe"), "")
        Dim f = Started(DialogResult.Yes)
        Assert.Equal(Pf, f.TextBoxProgramFiles.Text)
        f.ButtonOK0.PerformClick()
        f.ButtonOK1.PerformClick()
        f.TextBoxProgramFiles.Text = Path.Combine(Home, "none")
        f.ButtonOK2.PerformClick()
        Assert.True(ShownText("インストール先が実在しません"))
        Assert.True(f.TableLayoutPanel_2.Visible)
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
        OnDialog(f, Sub(d)
                        f.TextBoxProgramFiles.Text = ""
                        d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                    End Sub)
        f.Button1.PerformClick()
        Assert.Equal(Path.Combine(Home, "Desktop"), f.TextBoxProgramFiles.Text)
    End Sub

    <Fact> Public Sub OptionsNeedAStartShortcutAndAllOptionsTogglesTheRest()
        RunAsNewUser(GetType(InstallerTests), NameOf(ShortcutOptionsScenario))
    End Sub
    Public Shared Sub ShortcutOptionsScenario()
        Dim f = Started()
        ToOptionsPage(f, Home)
        f.CheckBoxAllOptions.Checked = True
        Assert.True(f.CheckBoxMainShortCutQuickLaunch.Checked And f.CheckBoxMainShortCutStartUp.Checked And f.CheckBoxAddEUDC.Checked)
        f.CheckBoxAllOptions.Checked = False
        Assert.False(f.CheckBoxMainShortCutDeskTop.Checked Or f.CheckBoxMainShortCutStartUp.Checked Or f.CheckBoxAddEUDC.Checked)
        f.CheckBoxMainShortCutStartMenuAllPrograms.Checked = False
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        f.ButtonOK3.PerformClick()
        Assert.True(ShownText("能動的な起動方法の確保"))
        Assert.True(f.TableLayoutPanel_3.Visible)
        f.CheckBoxMainShortCutDeskTop.Checked = True
        f.ButtonOK3.PerformClick()
        Assert.True(f.TableLayoutPanel_4.Visible)
    End Sub

    <Fact> Public Sub TheEudcOptionOffersOnlyFontsNotYetLinked()
        RunAsNewUser(GetType(InstallerTests), NameOf(EudcFontsScenario))
    End Sub
    Public Shared Sub EudcFontsScenario()
        Dim families = New Drawing.Text.InstalledFontCollection().Families.Select(Function(x) x.Name).OrderBy(Function(n) n, StringComparer.Ordinal).ToList()
        Using k = Registry.CurrentUser.CreateSubKey(EudcKey)
            k.SetValue(families(0), "/somewhere/Other.TTE")
        End Using
        Dim f = Started()
        ToOptionsPage(f, Home)
        Assert.True(f.CheckBoxAddEUDC.Checked)
        Dim offered = PickFontsInDialog1(f)
        f.ButtonOK3.PerformClick()
        Assert.True(f.TableLayoutPanel_4.Visible)
        Assert.DoesNotContain(families(0), offered)
        Assert.Equal(offered.Take(2), f.EudcFonts)
        Assert.True(f.EudcFontSelecter)
    End Sub

    <Fact> Public Sub AnInstallFromBeforeTheAncientDateMustBeRemovedOrRefused()
        RunAsNewUser(GetType(InstallerTests), NameOf(AncientScenario))
    End Sub
    Public Shared Sub AncientScenario()
        Previous("Trial", New Date(2015, 6, 1))
        Dim f = Started(DialogResult.No)
        Assert.True(ShownText("当アプリの古いバージョンを検出しました"))
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはユーザーによって拒否されました"))
        Assert.False(ShownText("再インストールを検出"))
    End Sub

    <Fact> Public Sub AReinstallOffersVersionUpOrCleanAndProtectsNoUnregisteredKey()
        RunAsNewUser(GetType(InstallerTests), NameOf(ReinstallScenario))
    End Sub
    Public Shared Sub ReinstallScenario()
        Previous("Activated", Date.Now.AddDays(-3))
        Using k = Registry.CurrentUser.CreateSubKey(Key)
            k.SetValue("55_Registration Key", New String("A"c, 100))
        End Using
        Dim f = Started(DialogResult.No)
        Assert.True(ShownText("再インストールを検出"))
        Assert.False(ShownText("ご登録状況は保護されます"))
        Assert.True(f.CheckBoxAgreement.Checked)
        Assert.True(f.RadioButton_ReInstallClean.Checked)
    End Sub

    <Fact> Public Sub HackedConditionClosesTheWizard()
        RunAsNewUser(GetType(InstallerTests), NameOf(HackedScenario))
    End Sub
    Public Shared Sub HackedScenario()
        Previous("HACKED", Date.Now.AddDays(-3))
        Dim f = Started()
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.True(ShownText("インストールはキャンセルされました"))
    End Sub

    <Fact> Public Sub ARunningRosettaCalcHoldsTheInstallBack()
        RunAsNewUser(GetType(InstallerTests), NameOf(RunningAppScenario))
    End Sub
    Public Shared Sub RunningAppScenario()
        Using p = StartRunning("RosettaCalc")
            Dim f = Started(DialogResult.Cancel)
            Assert.True(WaitFor(Function() f.IsDisposed))
            p.Kill()
        End Using
        Assert.True(ShownText("当アプリ本体(RosettaCalc)が動作中"))
    End Sub

    <Fact> Public Sub InstallWritesProgramsDataEudcShortcutsLogScriptAndATrialRegistryThenStartsRosettaCalc()
        RunAsNewUser(GetType(InstallerTests), NameOf(InstallScenario))
    End Sub
    Public Shared Sub InstallScenario()
        Dim f = Started()
        Directory.CreateDirectory(Pf)
        ToOptionsPage(f, Pf)
        f.CheckBoxMainShortCutStartMenuMyFolder.Checked = False
        Dim offered = PickFontsInDialog1(f)
        f.ButtonOK3.PerformClick()
        ' Installed; the EUDC link tool is not started; the installed program is.
        Answer(DialogResult.OK, DialogResult.No, DialogResult.Yes)
        Dim launched = WatchForStart("RosettaCalc\RosettaCalc.exe")
        f.Button_OK.PerformClick()
        Assert.True(WaitFor(Function() f.IsDisposed))
        ' The installed copy, with nothing beside it but what the install laid out, shows its main window.
        Assert.True(WaitFor(Function() ShowsWindow("RosettaCalc"), 30000))
        ' Mono writes the program's registry change of its first start 3 s later; ending the program
        ' in the middle of that write would leave the key's file cut short.
        Threading.Thread.Sleep(4000)
        AssertStartedAndEnd(launched)
        Assert.True(ShownText("試用期間は只今より【３０日間】です"))
        Assert.True(ShownText("リンクの設定も追加されました"))
        RemoveToolsShortcut("RosettaCalc")

        Dim dir As String = Path.Combine(Pf, "brabetro/RosettaCalc")
        For Each name In {"RosettaCalc", "Registration", "Activation", "Recycler", "Uninstall", "TOOLs", "RosettaGaijiLink", "RosettaExtra", "MultiReStarter"}
            Assert.True(File.Exists(Path.Combine(dir, name & ".exe")), name)
        Next
        For Each name In {"RosettaCalc", "RosettaExtra", "MultiReStarter"}
            Assert.Equal(name, AssemblyName.GetAssemblyName(Path.Combine(dir, name & ".exe")).Name)
        Next
        Dim mine As String = Path.Combine(Data, "RosettaCalc")
        For Each name In {"TermsOfUse.txt", "ReadMe.txt"}
            Assert.True(File.GetAttributes(Path.Combine(mine, name)).HasFlag(FileAttributes.ReadOnly))
        Next
        For Each name In {"UserADD", "UserBrailleManJP", "UserBrailleModJP", "UserDic", "UserUnits", "UserWP3", "UserWP3T", "UserFonts",
                          "UserADDI", "UserBrailleManJPI", "UserBrailleModJPI", "UserDicI", "UserWP3I", "UserFontsI"}
            Assert.True(File.Exists(Path.Combine(mine, "FILES", name & ".txt")), name)
        Next
        Assert.True(File.Exists(Path.Combine(mine, "Descriptions/RosettaDoc000_Calculator.pdf")))

        ' The EUDC option: the files, the font of the user file and the links of the chosen fonts.
        Dim eudc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Microsoft/Windows/EUDC")
        Assert.True(File.Exists(Path.Combine(eudc, "RosettaCalcTokuteiGaiji.EUF")))
        Assert.True(File.Exists(Path.Combine(eudc, "RosettaCalcTokuteiGaiji.TTE")))
        Assert.StartsWith(offered(0) & vbTab, File.ReadAllText(Path.Combine(mine, "FILES/UserTokuteiGaijiFont.txt"), Text.Encoding.Unicode))
        Assert.StartsWith(offered(0) & vbTab, File.ReadAllText(Path.Combine(mine, "FILES/UserFonts.txt"), Text.Encoding.Unicode).Split({vbCrLf}, StringSplitOptions.None)(25))
        Using k = Registry.CurrentUser.OpenSubKey(EudcKey)
            For Each font In offered.Take(2)
                Assert.EndsWith("\Microsoft\Windows\EUDC\RosettaCalcTokuteiGaiji.TTE", CStr(k.GetValue(font)))
            Next
        End Using

        Dim mainPath As String = Pf & "\brabetro\RosettaCalc\RosettaCalc.exe"
        Dim desktopLink As String = Path.Combine(Home, "Desktop", "RosettaCalc.lnk")
        Assert.True(File.Exists(desktopLink))
        Dim log As String = File.ReadAllText(Path.Combine(Data, "RosettaCalc_InstalledLog.txt"), Text.Encoding.Unicode)
        Assert.Contains(vbCrLf & mainPath & vbCrLf, log)
        Assert.Contains(desktopLink, log)
        Dim script As String = File.ReadAllText(Path.Combine(Pf, "brabetro/RosettaCalc_DeleteScript.vbs"), Text.Encoding.Unicode)
        Assert.Contains("""\RosettaCalc""", script)
        Assert.Contains(desktopLink, script)

        Using k = Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal(mainPath, k.GetValue("00_Installed AppPath"))
            Assert.Equal("Trial", k.GetValue("99_Condition"))
            Dim installed As String = CStr(k.GetValue("01_Installed Date"))
            Assert.Equal(Directory.GetCreationTime(mine).ToString(), installed)
            Assert.Matches("^【 RosettaCalc_" & Text.RegularExpressions.Regex.Escape(installed) & "-[0-9a-f]{8} 】$", CStr(k.GetValue("02_Serial Number")))
        End Using
        Using k = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall\RosettaCalc")
            Assert.StartsWith("RosettaCalc   (version ", CStr(k.GetValue("DisplayName")))
            Assert.Equal(Pf & "\brabetro\RosettaCalc\Uninstall.exe", k.GetValue("UninstallString"))
            Assert.Equal(Pf & "\brabetro\RosettaCalc\TOOLs.exe", k.GetValue("ModifyPath"))
        End Using
    End Sub

    <Fact> Public Sub AReinstallAfterThirtyDaysEndsTheTrial()
        RunAsNewUser(GetType(InstallerTests), NameOf(ExpiredScenario))
    End Sub
    Public Shared Sub ExpiredScenario()
        Previous("Trial", Date.Now.AddDays(-31))
        Dim f = Started(DialogResult.Yes)
        ToOptionsPage(f, Pf)
        Install(f, DialogResult.OK, DialogResult.No, DialogResult.OK)
        Assert.True(ShownText("試用期間はすでに満了しています"))
        Using k = Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal("FINISHED", k.GetValue("99_Condition"))
        End Using
    End Sub

    <Fact> Public Sub AReinstallWithinThirtyDaysKeepsTheTrialAndItsSerial()
        RunAsNewUser(GetType(InstallerTests), NameOf(WithinTrialScenario))
    End Sub
    Public Shared Sub WithinTrialScenario()
        Dim installed As Date = Date.Now.AddDays(-10)
        Previous("Trial", installed)
        Dim f = Started(DialogResult.Yes)
        ToOptionsPage(f, Pf)
        Install(f, DialogResult.OK, DialogResult.No, DialogResult.OK)
        Assert.True(ShownText("試用期間は【残り 19 日と"))
        Using k = Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal("Trial", k.GetValue("99_Condition"))
            Assert.Equal(installed.ToString(), k.GetValue("01_Installed Date"))
        End Using
    End Sub

    <Fact> Public Sub AnAlteredInstallDateMarksTheInstallHacked()
        RunAsNewUser(GetType(InstallerTests), NameOf(AlteredDateScenario))
    End Sub
    Public Shared Sub AlteredDateScenario()
        Previous("Trial", Date.Now.AddDays(-10))
        Using k = Registry.CurrentUser.CreateSubKey(Key)
            k.SetValue("01_Installed Date", Date.Now.AddDays(-10).ToString("yyyy-MM-dd"))
        End Using
        Dim f = Started(DialogResult.Yes)
        ToOptionsPage(f, Pf)
        Install(f, DialogResult.OK, DialogResult.No, DialogResult.OK)
        Assert.True(ShownText("インストーラは異常を検知しており"))
        Using k = Registry.CurrentUser.OpenSubKey(Key)
            Assert.Equal("HACKED", k.GetValue("99_Condition"))
        End Using
    End Sub

    <Fact> Public Sub ACleanReinstallDeletesTheConfig()
        RunAsNewUser(GetType(InstallerTests), NameOf(CleanReinstallScenario))
    End Sub
    Public Shared Sub CleanReinstallScenario()
        Previous("Trial", Date.Now.AddDays(-1))
        Dim config As String = Path.Combine(Data, "RosettaCalc/RosettaCalc.config")
        Directory.CreateDirectory(Path.GetDirectoryName(config))
        File.WriteAllText(config, "<Settings/>")
        Dim f = Started(DialogResult.No)
        ToOptionsPage(f, Pf)
        Install(f, DialogResult.OK, DialogResult.No, DialogResult.OK)
        Assert.True(ShownText("再インストールが正常に終了しました"))
        Assert.False(File.Exists(config))
    End Sub

End Class
