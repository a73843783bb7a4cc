Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' Stand-in for MiderixFntInstler.exe, the font installer that JalraNix starts (no part holds it).
''' It is handed four paths: the work log, the list of fonts to add, the list of fonts to update by
''' hand (one font file a line) and the work folder. Each font of the add list is copied into the
''' user's fonts folder and registered under HKLM ...\Fonts as "Family Style (TrueType)" (or
''' "(OpenType)") = file name. The fonts of the update list are left to the user; the log tells
''' which. The paths come one a line (Windows) or as separate arguments (Mono splits the argument
''' string on white space, so a path with spaces comes in pieces that are joined again).
''' </summary>
Module Program

    Private Const FontsKey As String = "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts"

    Function Main() As Integer
        Dim paths As List(Of String) = ArgumentPaths()
        If paths.Count < 3 Then Return 1
        Dim fontsFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        Directory.CreateDirectory(fontsFolder)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(FontsKey),
              log As New StreamWriter(paths(0), True, Text.Encoding.UTF8)
            For Each font As String In File.ReadAllLines(paths(1))
                If font = "" Then Continue For
                Dim installed As String = Path.Combine(fontsFolder, Path.GetFileName(font))
                File.Copy(font, installed, True)
                key.SetValue(FaceName(installed), Path.GetFileName(installed))
                log.WriteLine(Now.ToString() & " インストール： " & installed)
            Next
            For Each font As String In File.ReadAllLines(paths(2))
                If font <> "" Then log.WriteLine(Now.ToString() & " 手作業で更新： " & font)
            Next
        End Using
        Return 0
    End Function

    ''' <summary>The paths handed over, whichever way the arguments were split.</summary>
    Private Function ArgumentPaths() As List(Of String)
        Dim args As String() = Environment.GetCommandLineArgs().Skip(1).ToArray()
        Dim paths As New List(Of String)
        If args.Any(Function(a) a.Contains(vbLf)) Then
            For Each a As String In args
                paths.AddRange(a.Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries))
            Next
            Return paths
        End If
        Dim part As String = ""
        For Each a As String In args
            part = If(part = "", a, part & " " & a)
            If Restored(part) IsNot Nothing Then
                paths.Add(Restored(part))
                part = ""
            End If
        Next
        Return paths
    End Function

    ''' <summary>
    ''' The path as it is on disk, or Nothing. Mono reads "\" in the argument string as an escape and
    ''' drops it, so a Windows-built path such as ".../brabetro\JalraNix/x.txt" arrives as
    ''' ".../brabetroJalraNix/x.txt": a missing name is split again after a folder that begins it.
    ''' </summary>
    Private Function Restored(p As String) As String
        If File.Exists(p) OrElse Directory.Exists(p) Then Return p
        Dim slash As Integer = p.LastIndexOf("/"c)
        If slash <= 0 Then Return Nothing
        Dim folder As String = Restored(p.Substring(0, slash))
        If folder Is Nothing Then Return Nothing
        Dim name As String = p.Substring(slash + 1)
        If File.Exists(Path.Combine(folder, name)) OrElse Directory.Exists(Path.Combine(folder, name)) Then Return Path.Combine(folder, name)
        For Each sub1 As String In Directory.GetDirectories(folder)
            Dim s As String = Path.GetFileName(sub1)
            If name.Length > s.Length AndAlso name.StartsWith(s) Then
                Dim r As String = Restored(sub1 & "/" & name.Substring(s.Length))
                If r IsNot Nothing Then Return r
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>The registry name of a font file: "Family Style (TrueType)", as fontconfig reads it.</summary>
    Private Function FaceName(fontFile As String) As String
        Dim psi As New ProcessStartInfo("fc-scan", "--format ""%{family[0]}|%{style[0]}\n"" """ & fontFile & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Dim face As String()
        Using fc As Process = Process.Start(psi)
            face = fc.StandardOutput.ReadLine().Split("|"c)
            fc.WaitForExit()
        End Using
        Dim name As String = If(face.Length < 2 OrElse face(1) = "Regular" OrElse face(1) = "", face(0), face(0) & " " & face(1))
        Return name & If(Path.GetExtension(fontFile).ToLower() = ".otf", " (OpenType)", " (TrueType)")
    End Function

End Module
