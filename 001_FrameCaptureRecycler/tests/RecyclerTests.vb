Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports FrameCaptureRecycler
Imports Xunit

Public Class RecyclerTests

    Private Shared ReadOnly ConfigFile As String = Path.Combine(DataDir, "Frame Capture.config")

    Private Shared Function Started(withConfig As Boolean) As Form1
        Install()
        If withConfig Then File.WriteAllText(ConfigFile, "<Settings />") Else File.Delete(ConfigFile)
        Return ShowForm(New Form1())
    End Function

    <Fact>
    Public Sub WithoutTheRegistryKeyItSaysTheOrderIsWrongAndExits()
        Registry.CurrentUser.DeleteSubKeyTree(Key, False)
        Dim f = ShowForm(New Form1())
        Assert.True(WaitFor(Function() Not f.Visible))
        Assert.Contains(Shown, Function(s) s.Contains("処理の順番が間違っています"))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub AWrongInstallDateIsRefusedInLoad()
        AssertAWrongInstallDateIsRefused(Of Form1)()
    End Sub

    <Fact>
    Public Sub CheckBox1IsEnabledOnlyWhenTheConfigExists()
        Using f = Started(False)
            Assert.False(f.CheckBox1.Enabled)
            Assert.Contains(Shown, Function(s) s.Contains("設定ファイル未確認"))
        End Using
        Using f = Started(True)
            Assert.True(f.CheckBox1.Enabled)
            Assert.False(f.ButtonOK.Enabled)
            f.CheckBox1.Checked = True
            Assert.True(f.ButtonOK.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OKDeletesTheConfigThenOffersToStartTheProgram()
        Dim log = NewStubLog()
        Using f = Started(True)
            Using k = Registry.CurrentUser.OpenSubKey(Key, True)
                k.SetValue("00_Installed AppPath", Path.Combine(Environment.GetEnvironmentVariable("STUBS_DIR"), "tools", "standin"))
            End Using
            f.Close()
        End Using
        Using f = ShowForm(New Form1())
            f.CheckBox1.Checked = True
            Answer(DialogResult.Yes)
            f.ButtonOK.PerformClick()
            Assert.False(File.Exists(ConfigFile))
            Assert.True(Directory.Exists(DataDir))
            Assert.Contains(Shown, Function(s) s.Contains("当アプリ本体を起動しますか"))
            Assert.True(Logged(log, "standin"))
        End Using
    End Sub

    <Fact>
    Public Sub CancelExits()
        Assert.Equal(0, RunScenario(GetType(RecyclerTests).FullName, NameOf(CancelThenGoOn)))
    End Sub

    Public Shared Sub CancelThenGoOn()
        Dim f = Started(False)
        Answer(DialogResult.Yes)
        f.ButtonCancel.PerformClick()
        Environment.Exit(3)
    End Sub

    <Fact>
    Public Sub ThePicturesOpenTheirPages()
        Dim log = NewStubLog()
        Using f = Started(False)
            Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
            onClick.Invoke(f.PictureBox1, {EventArgs.Empty})
            onClick.Invoke(f.PictureBox2, {EventArgs.Empty})
            Assert.True(Logged(log, "xdg-open https://brabetro.example/Introduction/Recycler.html"))
            Assert.True(Logged(log, "xdg-open https://brabetro.example/Overview/FrameCapture.html"))
        End Using
    End Sub

End Class
