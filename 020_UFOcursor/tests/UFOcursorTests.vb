Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit
Imports UFOcursor

Public Class UFOcursorTests

    Private Shared ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "UFOcursor")

    ''' <summary>Writes what the installer writes for a new user's trial, with the default settings file.</summary>
    Public Shared Sub Install()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Directory.CreateDirectory(Path.Combine(DataDir, "FILES"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FILES", "settei_init.xml"), Path.Combine(DataDir, "FILES", "settei_init.xml"))
        Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\UFOcursor", False)
        Using key = Registry.CurrentUser.CreateSubKey("Software\brabetro\UFOcursor")
            key.SetValue("00_Installed AppPath", AppDomain.CurrentDomain.BaseDirectory)
            key.SetValue("01_Installed Date", Directory.GetCreationTime(DataDir).ToString())
            key.SetValue("02_Serial Number", "【 UFOcursor_2026/12/14 10:20:30-ABCDEFGH 】")
            key.SetValue("99_Condition", "Trial")
        End Using
    End Sub

    <Fact>
    Public Sub Diag()
        Install()
        Answer(DialogResult.No, DialogResult.No)
        AddHandler Application.ThreadException, Sub(s, ev) Console.WriteLine("TE: " & ev.Exception.ToString())
        Dim f = UFOcursor.My.MyProject.Forms.Form1
        Try
            f.Show()
            Pump(3000)
        Finally
            Console.WriteLine(String.Join(vbLf, Shown))
            Console.WriteLine(Registry.CurrentUser.OpenSubKey("Software\brabetro\UFOcursor").GetValue("01_Installed Date") & " / " & Directory.GetCreationTime(DataDir).ToString() & " / " & Registry.CurrentUser.OpenSubKey("Software\brabetro\UFOcursor").GetValue("99_Condition"))
            Console.WriteLine(String.Join(",", Directory.GetFileSystemEntries(DataDir)))
        End Try
        Console.WriteLine(String.Join(",", Application.OpenForms.Cast(Of Form).Select(Function(x) x.Name & ":" & x.Visible)))
    End Sub

End Class
