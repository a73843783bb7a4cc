Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports FrameCaptureUninstall
Imports Xunit

Public Class UninstallTests

    Private Const UninstallKey As String = "Software\Microsoft\Windows\CurrentVersion\Uninstall\Frame Capture"
    Private Shared ReadOnly AppFolder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    Private Shared ReadOnly DeleteScript As String = Path.Combine(Path.GetDirectoryName(AppFolder), "Frame Capture_DeleteScript.vbs")

    ''' <summary>A trial install with files in the data folder and the uninstall entry.</summary>
    Private Shared Sub InstallWithData()
        Install()
        File.WriteAllText(Path.Combine(DataDir, "Frame Capture.config"), "<Settings />")
        File.SetAttributes(Path.Combine(DataDir, "Frame Capture.config"), FileAttributes.ReadOnly)
        Directory.CreateDirectory(Path.Combine(DataDir, "Captures"))
        File.WriteAllText(Path.Combine(DataDir, "Captures", "a.png"), "")
        Using k = Registry.CurrentUser.CreateSubKey(UninstallKey)
            k.SetValue("DisplayName", "Frame Capture")
        End Using
    End Sub

    ''' <summary>The window after the registration question has been answered Yes (go on).</summary>
    Private Shared Function ReadyToUninstall() As Form1
        InstallWithData()
        Reset()
        Answer(DialogResult.Yes)
        Dim f As New Form1()
        f.Show()
        Assert.True(WaitFor(Function() f.ButtonOK.Enabled))
        Return f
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
    Public Sub NoToTheRegistrationQuestionStartsRegistration()
        Dim log = NewStubLog()
        Dim registration = SiblingStandIn(GetType(Form1), "Registration.exe")
        Try
            InstallWithData()
            Reset()
            Answer(DialogResult.No)
            Dim f As New Form1()
            f.Show()
            Assert.True(Logged(log, "Registration.exe"))
            Assert.Contains(Shown, Function(s) s.Contains("シェアウェア登録（レジストレーション）へと進む"))
            Assert.Equal("Trial", Condition())
            f.Dispose()
        Finally
            File.Delete(registration)
        End Try
    End Sub

    <Fact>
    Public Sub OKEmptiesTheDataFolderAndRunsTheDeleteScript()
        Dim log = NewStubLog()
        File.WriteAllText(DeleteScript, "' delete script")
        Try
            Dim f = ReadyToUninstall()
            f.ButtonOK.PerformClick()
            Assert.True(Directory.Exists(DataDir))
            Assert.Empty(Directory.GetFileSystemEntries(DataDir))
            Assert.Equal("Uninstalled", Condition())
            Assert.Null(Registry.CurrentUser.OpenSubKey(UninstallKey))
            Assert.True(Logged(log, "xdg-open " & DeleteScript))
            f.Dispose()
        Finally
            File.Delete(DeleteScript)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutTheDataFolderItStillUninstalls()
        Dim log = NewStubLog()
        File.WriteAllText(DeleteScript, "' delete script")
        Try
            Install()
            Directory.Delete(DataDir, True)
            Dim f = ShowForm(New Form1())
            Assert.Equal("Uninstalled", Condition())
            Assert.True(Logged(log, "xdg-open " & DeleteScript))
            f.Dispose()
        Finally
            File.Delete(DeleteScript)
        End Try
    End Sub

    <Fact>
    Public Sub WithoutTheDeleteScriptTheUninstallEntryStays()
        File.Delete(DeleteScript)
        Dim f = ReadyToUninstall()
        f.ButtonOK.PerformClick()
        Assert.Contains(Shown, Function(s) s.Contains("削除用スクリプトの不在"))
        Assert.Equal("Uninstalled", Condition())
        Assert.NotNull(Registry.CurrentUser.OpenSubKey(UninstallKey))
        f.Dispose()
    End Sub

End Class
