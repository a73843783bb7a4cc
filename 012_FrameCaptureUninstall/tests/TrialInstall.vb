Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' Writes what the Frame Capture installer (016, not built) writes for a new user's trial: the
''' data folder, and the install path, install date, serial and Condition "Trial" under
''' HKCU\Software\brabetro\Frame Capture. Linked by the tests of 001, 003, 005, 006 and 012.
''' </summary>
Public Module TrialInstall

    Public Const Serial As String = "【 Frame Capture_2016/01/04 10:20:30-ABCDEFGH 】"
    Public Const Key As String = "Software\brabetro\Frame Capture"
    Public ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "Frame Capture")

    ''' <summary>The trial values; a given install date stands for one changed after the install.</summary>
    Public Sub Install(Optional installDate As String = Nothing)
        Directory.CreateDirectory(DataDir)
        Registry.CurrentUser.DeleteSubKeyTree(Key, False)
        Using k = Registry.CurrentUser.CreateSubKey(Key)
            k.SetValue("00_Installed AppPath", "C:\Program Files\brabetro\Frame Capture\Frame Capture.exe")
            k.SetValue("01_Installed Date", If(installDate, Directory.GetCreationTime(DataDir).ToString()))
            k.SetValue("02_Serial Number", Serial)
            k.SetValue("99_Condition", "Trial")
        End Using
    End Sub

    Public Function Condition() As String
        Using k = Registry.CurrentUser.OpenSubKey(Key)
            Return CStr(k.GetValue("99_Condition"))
        End Using
    End Function

    ''' <summary>Lays the stand-in (stubs/tools/standin) as a program that the tool starts from its own folder, such as Uninstall.exe; returns its path.</summary>
    Public Function SiblingStandIn(tool As Type, exe As String) As String
        Dim target = Path.Combine(Path.GetDirectoryName(tool.Assembly.Location), exe)
        File.Copy(Path.Combine(Environment.GetEnvironmentVariable("STUBS_DIR"), "tools", "standin"), target, True)
        Process.Start("chmod", "+x """ & target & """").WaitForExit()
        Return target
    End Function

    ''' <summary>
    ''' The tool's Load with an install date other than the data folder's (as 001's and 006's do alike): it says so and
    ''' closes, marks the install HACKED and starts Uninstall.exe from its own folder.
    ''' </summary>
    Public Sub AssertAWrongInstallDateIsRefused(Of TForm As {Form, New})()
        Dim log = NewStubLog()
        SiblingStandIn(GetType(TForm), "Uninstall.exe")
        Install("2001/01/01 0:00:00")
        Dim f = ShowForm(New TForm())
        Assert.True(WaitFor(Function() Not f.Visible))
        Assert.Contains(Shown, Function(s) s.Contains("不正行為を検出しました"))
        Assert.Equal("HACKED", Condition())
        Assert.True(Logged(log, "Uninstall.exe"))
        f.Dispose()
    End Sub

    ''' <summary>Points STUB_LOG (the stand-ins' log) at a new empty file and returns its path.</summary>
    Public Function NewStubLog() As String
        Dim log As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("STUB_LOG", log)
        Return log
    End Function

    ''' <summary>Waits up to 5 s for text in the stand-ins' log.</summary>
    Public Function Logged(log As String, text As String) As Boolean
        Return WaitFor(Function() File.ReadAllText(log).Contains(text), 5000)
    End Function

End Module
