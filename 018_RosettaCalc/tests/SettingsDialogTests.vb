Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports RosettaCalc
Imports Xunit

Public Class SettingsDialogTests

    Public Const Serial As String = "【 RosettaCalc_2016/01/04 10:20:30-ABCDEFGH 】"

    Public Shared ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "RosettaCalc")

    ''' <summary>Writes the values that the installer writes for a new user's trial.</summary>
    Public Shared Sub Install()
        Directory.CreateDirectory(Path.Combine(DataDir, "FILES"))
        Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\RosettaCalc", False)
        Using key = Registry.CurrentUser.CreateSubKey("Software\brabetro\RosettaCalc")
            key.SetValue("00_Installed AppPath", "C:\Program Files\brabetro\RosettaCalc\RosettaCalc.exe")
            key.SetValue("01_Installed Date", Directory.GetCreationTime(DataDir).ToString())
            key.SetValue("02_Serial Number", Serial)
            key.SetValue("99_Condition", "Trial")
        End Using
    End Sub

    Private Shared Function Started() As Form1
        Install()
        Return ShowForm(Global.RosettaCalc.My.MyProject.Forms.Form1)
    End Function

    <Fact>
    Public Sub SettingsOpensWithSevenTabs()
        Dim f = Started()
        f.Button_Settei.PerformClick()
        Assert.True(WaitFor(Function() Global.RosettaCalc.My.MyProject.Forms.Dialog2.Visible))
        Assert.Equal(7, Global.RosettaCalc.My.MyProject.Forms.Dialog2.TabControl1.TabPages.Count)
        Console.WriteLine(String.Join(vbLf, Shown))
    End Sub

End Class
