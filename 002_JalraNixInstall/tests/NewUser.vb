Imports System.IO
Imports Xunit

''' <summary>
''' Test helpers shared by the installer and launcher tests (linked into each): a scenario run as a
''' new user, and what the scenarios check on this host.
''' </summary>
Public Module NewUser

    ''' <summary>
    ''' Runs TypeName.MethodName in a child process whose HOME (Mono's registry, the application data,
    ''' the desktop) and working folder are a new temporary folder, set up by the host stand-in step,
    ''' with the stand-ins' log there; asserts that the scenario ended well.
    ''' </summary>
    Public Sub RunAsNewUser(type As Type, method As String)
        Dim home As String = Path.Combine(Path.GetTempPath(), "user-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(home, "Desktop"))
        Dim saved = {"HOME", "STUB_LOG"}.ToDictionary(Function(v) v, Function(v) Environment.GetEnvironmentVariable(v))
        Dim oldDir As String = Environment.CurrentDirectory
        Environment.SetEnvironmentVariable("HOME", home)
        Environment.SetEnvironmentVariable("STUB_LOG", Path.Combine(home, "started.log"))
        Environment.CurrentDirectory = home
        Try
            Dim setup As String = Path.Combine(Environment.GetEnvironmentVariable("STUBS_DIR"), "bin/host-setup.exe")
            Process.Start(New ProcessStartInfo("mono", """" & setup & """") With {.UseShellExecute = False}).WaitForExit()
            Assert.Equal(0, RunScenario(type.FullName, method))
        Finally
            For Each v In saved
                Environment.SetEnvironmentVariable(v.Key, v.Value)
            Next
            Environment.CurrentDirectory = oldDir
            Directory.Delete(home, True)
        End Try
    End Sub

    Public ReadOnly Property Home As String
        Get
            Return Environment.GetEnvironmentVariable("HOME")
        End Get
    End Property

    ''' <summary>Starts a process named as the installed program, standing for it running (60 s).</summary>
    Public Function StartRunning(name As String) As Process
        Dim fake As String = Path.Combine(Home, name)
        File.Copy("/bin/sleep", fake)
        Process.Start("chmod", "+x " & fake).WaitForExit()
        Return Process.Start(fake, "60")
    End Function

    Public Function ShownText(part As String) As Boolean
        Return Shown.Any(Function(s) s.Contains(part))
    End Function

    ''' <summary>Watches for a process started with the command line part given; returns its id.</summary>
    Public Function WatchForStart(part As String) As Func(Of Integer)
        Dim pid As Integer = 0
        Dim watcher As New Threading.Thread(
            Sub()
                While pid = 0
                    For Each d In Directory.GetDirectories("/proc")
                        Try
                            If File.ReadAllText(d & "/cmdline").Contains(part) Then pid = CInt(Path.GetFileName(d))
                        Catch ex As Exception ' not a process, or ended meanwhile
                        End Try
                    Next
                End While
            End Sub) With {.IsBackground = True}
        watcher.Start()
        Return Function() pid
    End Function

    ''' <summary>Asserts that the watched process started, and ends it.</summary>
    Public Sub AssertStartedAndEnd(launched As Func(Of Integer))
        Assert.True(WaitFor(Function() launched() <> 0, 20000))
        Try
            Process.GetProcessById(launched()).Kill()
        Catch ex As Exception ' ended already
        End Try
    End Sub

    ''' <summary>Acts on the next dialog that opens over the owner (no message box) while it is shown.</summary>
    Public Sub OnDialog(owner As Form, act As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x IsNot owner AndAlso x.GetType().Name <> "MessageBoxForm")
                               If d Is Nothing Then Return
                               t.Stop()
                               act(d)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' The start menu of this host is no folder (Mono's Programs folder is ""), so the installers'
    ''' [TOOLs] shortcut goes to \brabetro\[TOOLs]: asserts that it is there and removes it.
    ''' </summary>
    Public Sub RemoveToolsShortcut(appName As String)
        Dim lnk As String = "/brabetro/[TOOLs]/[TOOLs] " & appName & ".lnk"
        Assert.True(File.Exists(lnk))
        File.Delete(lnk)
        For Each d In {"/brabetro/[TOOLs]", "/brabetro"}
            If Not Directory.EnumerateFileSystemEntries(d).Any() Then Directory.Delete(d)
        Next
    End Sub

End Module
