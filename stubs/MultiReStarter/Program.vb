''' <summary>
''' Stand-in for MultiReStarter.exe (no part holds it). Arguments: the id of the process to wait
''' for, the longest wait in milliseconds, then the command line to start once that process has
''' ended: "1234" "3000" C:\...\Program.exe [arguments].
''' </summary>
Module Program

    Function Main() As Integer
        Dim args As String() = Environment.GetCommandLineArgs()
        If args.Length < 4 Then Return 1
        ' Polled, since a process that this one did not start can't be waited for here.
        Dim deadline As Date = Now.AddMilliseconds(CInt(args(2)))
        Do While Now < deadline AndAlso Running(CInt(args(1)))
            Threading.Thread.Sleep(100)
        Loop
        Dim rest As IEnumerable(Of String) = args.Skip(4).Select(Function(a) If(a.Contains(" "), """" & a & """", a))
        Process.Start(args(3), String.Join(" ", rest)).Dispose()
        Return 0
    End Function

    Private Function Running(id As Integer) As Boolean
        Try
            Process.GetProcessById(id).Dispose()
            Return True
        Catch ex As ArgumentException
            Return False
        End Try
    End Function

End Module
