Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32
Imports Xunit
Imports Launcher = JalraNixTOOL.Form1

''' <summary>
''' Drives the JalraNix TOOLs launcher as its start builds it. Each job runs as a scenario in a
''' child process whose HOME (Mono's registry, the application data) is a new temporary folder and
''' whose stand-ins log to a file there.
''' </summary>
Public Class LauncherTests

    Private Shared ReadOnly Property DataFolder As String
        Get
            Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "JalraNix")
        End Get
    End Property

    Private Shared Function StandInLog() As String
        Dim log As String = Environment.GetEnvironmentVariable("STUB_LOG")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    ''' <summary>The state that the installer leaves: its registry key and the two texts.</summary>
    Private Shared Function Installed() As Launcher
        Using k = Registry.CurrentUser.CreateSubKey("Software\brabetro\JalraNix")
            k.SetValue("00_Installed AppPath", "C:\Program Files\brabetro\JalraNix\JalraNix.exe")
            k.SetValue("99_Condition", "Free")
        End Using
        Directory.CreateDirectory(DataFolder)
        File.WriteAllText(Path.Combine(DataFolder, "ReadMe.txt"), "ReadMe")
        File.WriteAllText(Path.Combine(DataFolder, "TermsOfUse.txt"), "TermsOfUse")
        Return ShowForm(New Launcher())
    End Function

    ''' <summary>Runs the tool that the launcher starts from its own folder (a copy of the launcher).</summary>
    Private Shared Sub ExpectTool(name As String, act As Action(Of Launcher))
        Dim tool As String = Path.Combine(AppContext.BaseDirectory, name)
        File.Copy(Path.Combine(AppContext.BaseDirectory, "TOOLs.exe"), tool, True)
        Try
            Dim f = Installed()
            Dim launched = WatchForStart(name)
            act(f)
            AssertStartedAndEnd(launched)
            ' The launcher closes after starting a tool.
            Assert.True(WaitFor(Function() f.IsDisposed))
        Finally
            File.Delete(tool)
        End Try
    End Sub

    <Fact> Public Sub WithoutTheInstallersKeyItSaysTheOrderIsWrongAndEnds()
        RunAsNewUser(GetType(LauncherTests), NameOf(NoKeyScenario))
    End Sub
    Public Shared Sub NoKeyScenario()
        Dim f = ShowForm(New Launcher())
        Assert.True(WaitFor(Function() f.IsDisposed))
        Assert.Contains(Shown, Function(s) s.Contains("処理の順番が間違っています"))
    End Sub

    <Fact> Public Sub OKWithRecyclerChosenRunsRecycler()
        RunAsNewUser(GetType(LauncherTests), NameOf(RecyclerScenario))
    End Sub
    Public Shared Sub RecyclerScenario()
        ExpectTool("Recycler.exe", Sub(f)
                                       f.RadioButton3.Checked = True
                                       f.ButtonOK.PerformClick()
                                   End Sub)
    End Sub

    <Fact> Public Sub DoubleClickingTheUninstallPictureRunsUninstall()
        RunAsNewUser(GetType(LauncherTests), NameOf(UninstallScenario))
    End Sub
    Public Shared Sub UninstallScenario()
        ExpectTool("Uninstall.exe", Sub(f)
                                        Dim raise = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
                                        raise.Invoke(f.PictureBox4, {EventArgs.Empty})
                                        Assert.True(f.RadioButton4.Checked)
                                        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.PictureBox4, {EventArgs.Empty})
                                    End Sub)
    End Sub

    <Fact> Public Sub ReadMeAndTermsOpenReadOnlyAndAreWritableAfterwards()
        RunAsNewUser(GetType(LauncherTests), NameOf(TextsScenario))
    End Sub
    Public Shared Sub TextsScenario()
        ' The editor that opens a text records the file's mode while it is open.
        Dim bin As String = Path.Combine(Home, "bin")
        Directory.CreateDirectory(bin)
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "p=$(printf '%s' ""$1"" | tr '\\' '/')" & vbLf & "echo ""$p $(stat -c %A ""$p"")"" >> ""$STUB_LOG""" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim f = Installed()
        f.RadioButton5.Checked = True
        f.ButtonOK.PerformClick()
        f.RadioButton6.Checked = True
        f.ButtonOK.PerformClick()
        Dim log As String = StandInLog()
        Assert.Contains("JalraNix/ReadMe.txt -r--r--r--", log)
        Assert.Contains("JalraNix/TermsOfUse.txt -r--r--r--", log)
        For Each name In {"ReadMe.txt", "TermsOfUse.txt"}
            Assert.Equal(FileAttributes.Normal, File.GetAttributes(Path.Combine(DataFolder, name)))
        Next
        Assert.False(f.IsDisposed)
    End Sub

    <Fact> Public Sub LinksOpenTheirPages()
        RunAsNewUser(GetType(LauncherTests), NameOf(LinksScenario))
    End Sub
    Public Shared Sub LinksScenario()
        Dim f = Installed()
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(f.LinkLabel2, {New LinkLabelLinkClickedEventArgs(f.LinkLabel2.Links(0))})
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.PictureBoxH0, {EventArgs.Empty})
        ' The browser is started, not waited for.
        Assert.True(WaitFor(Function() StandInLog().Contains("https://dl.example/Overview/JalraNix.html") AndAlso
                                       StandInLog().Contains("https://dl.example/Introduction/Tools.html")))
    End Sub

End Class
