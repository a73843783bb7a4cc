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

    Private Shared ReadOnly Property F1 As Form1
        Get
            Return UFOcursor.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Shared Sub Dump(tag As String)
        Console.WriteLine("== " & tag & " " & Cursor.Position.ToString() & " shown:" & String.Join(" | ", Shown))
        Shown.Clear()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            Console.WriteLine("   " & f.Name & " vis=" & f.Visible & " " & f.WindowState.ToString() & " " & f.Bounds.ToString())
        Next
    End Sub

    Public Shared Sub Explore()
        Install()
        AddHandler Application.ThreadException, Sub(s, ev) Console.WriteLine("TE: " & ev.Exception.ToString())
        Answer(DialogResult.No)
        F1.Show()
        Pump(3000)
        Dump("after start")
        Environment.Exit(0)
    End Sub

End Class
