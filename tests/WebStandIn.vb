Imports System.Net

''' <summary>
''' For tests: starts the web stand-in (stubs/webserver.py) on a free port of 127.0.0.1, serving
''' folder (folder\HOST\PATH answers http://HOST/PATH), and points this process (the default web
''' proxy) and the processes it starts (http_proxy) at it. Dispose stops it and restores both.
''' Linked into the test projects that need the web hosts.
''' </summary>
Public NotInheritable Class WebStandIn
    Implements IDisposable

    Private ReadOnly server As Process
    Private ReadOnly oldProxy As IWebProxy = WebRequest.DefaultWebProxy
    Private ReadOnly oldEnv As String = Environment.GetEnvironmentVariable("http_proxy")
    Public ReadOnly Port As Integer

    Public Sub New(folder As String)
        Dim script As String = IO.Path.Combine(Environment.GetEnvironmentVariable("STUBS_DIR"), "webserver.py")
        Dim psi As New ProcessStartInfo("python3", """" & script & """ """ & folder & """ 0") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        server = Process.Start(psi)
        Port = CInt(server.StandardOutput.ReadLine())
        Dim address As String = "http://127.0.0.1:" & Port.ToString()
        WebRequest.DefaultWebProxy = New WebProxy(address)
        Environment.SetEnvironmentVariable("http_proxy", address)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WebRequest.DefaultWebProxy = oldProxy
        Environment.SetEnvironmentVariable("http_proxy", oldEnv)
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        server.Dispose()
    End Sub

End Class
