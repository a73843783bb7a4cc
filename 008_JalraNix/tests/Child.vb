Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Entry of the test exe (008's and 015's). The programs read their command line and keep their
''' settings under HOME, so each scenario runs in a child process started with the program's own
''' arguments, the scenario named in G4_SCENARIO, its own HOME (settings, documents, fonts) and its
''' own machine registry. Without G4_SCENARIO this is UiDriver.Main.
''' </summary>
Public Module Child

    Public Sub Main(args As String())
        Dim scenario As String = Environment.GetEnvironmentVariable("G4_SCENARIO")
        If String.IsNullOrEmpty(scenario) Then
            UiDriver.Main(args)
            Return
        End If
        Reset()
        Dim dot As Integer = scenario.LastIndexOf("."c)
        Try
            Assembly.GetExecutingAssembly().GetType(scenario.Substring(0, dot), True).GetMethod(scenario.Substring(dot + 1)).Invoke(Nothing, Nothing)
        Finally
            For Each d In Cleanup
                d.Dispose()
            Next
        End Try
    End Sub

    ''' <summary>What the scenario started and the child stops when it ends (the web stand-in).</summary>
    Public ReadOnly Cleanup As New List(Of IDisposable)

    ''' <summary>A home folder for children, removed when the tests end; a child's STUB_LOG is home/started.log.</summary>
    Public Function NewHome() As String
        Dim home As String = Path.Combine(Path.GetTempPath(), "jalranix-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(home, "registry"))
        Dim remove As EventHandler = Sub() If Directory.Exists(home) Then Directory.Delete(home, True)
        AddHandler AppDomain.CurrentDomain.ProcessExit, remove
        AddHandler AppDomain.CurrentDomain.DomainUnload, remove
        Return home
    End Function

    ''' <summary>Runs scenario (Type.Method) in a child process with the given program arguments; its exit code.</summary>
    Public Function RunChild(scenario As MethodInfo, home As String, ParamArray args As String()) As Integer
        Dim exe As String = New Uri(Assembly.GetExecutingAssembly().CodeBase).LocalPath
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ " & String.Join(" ", args)) With {.UseShellExecute = False}
        psi.EnvironmentVariables("G4_SCENARIO") = scenario.DeclaringType.FullName & "." & scenario.Name
        psi.EnvironmentVariables("HOME") = home
        psi.EnvironmentVariables.Remove("XDG_CONFIG_HOME")
        psi.EnvironmentVariables.Remove("XDG_DOCUMENTS_DIR")
        psi.EnvironmentVariables("MONO_REGISTRY_PATH") = Path.Combine(home, "registry")
        psi.EnvironmentVariables("STUB_LOG") = Path.Combine(home, "started.log")
        ' The machine keys that every Windows has, in the child's own registry.
        Dim setup As New ProcessStartInfo("mono", """" & Path.Combine(Environment.GetEnvironmentVariable("STUBS_DIR"), "bin", "host-setup.exe") & """") With {.UseShellExecute = False}
        For Each k As String In {"HOME", "MONO_REGISTRY_PATH"}
            setup.EnvironmentVariables(k) = psi.EnvironmentVariables(k)
        Next
        Process.Start(setup).WaitForExit()
        Using p = Process.Start(psi)
            If Not p.WaitForExit(180000) Then
                p.Kill()
                Return -1
            End If
            Return p.ExitCode
        End Using
    End Function

End Module
