Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports FrameCaptureRegistration
Imports Xunit

Public Class RegistrationTests

    Public Const Serial As String = "【 Frame Capture_2016/01/04 10:20:30-ABCDEFGH 】"

    ''' <summary>Writes the values that the installer writes for a new user's trial.</summary>
    Public Shared Sub Install()
        Dim dataDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "Frame Capture")
        Directory.CreateDirectory(dataDir)
        Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\Frame Capture", False)
        Using key = Registry.CurrentUser.CreateSubKey("Software\brabetro\Frame Capture")
            key.SetValue("00_Installed AppPath", "C:\Program Files\brabetro\Frame Capture\Frame Capture.exe")
            key.SetValue("01_Installed Date", Directory.GetCreationTime(dataDir).ToString())
            key.SetValue("02_Serial Number", Serial)
            key.SetValue("99_Condition", "Trial")
        End Using
    End Sub

    Private Shared Function Started() As Form1
        Install()
        Return ShowForm(New Form1())
    End Function

    <Fact>
    Public Sub ShowsTheSerialFromTheRegistry()
        Using f = Started()
            Assert.Equal(Serial, f.LabelSerialNumber.Text)
            Assert.False(f.ButtonOK.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CopyPutsTheSerialOnTheClipboardAndEnablesOK()
        Using f = Started()
            f.ButtonCopy.PerformClick()
            Assert.True(f.ButtonOK.Enabled)
            Assert.True(f.LabelKANRYOU.Visible)
            Assert.Equal(Serial, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub DescOpensDialog1()
        Using f = Started()
            f.ButtonDesc.PerformClick()
            Assert.True(WaitFor(Function() Application.OpenForms.OfType(Of Dialog1)().Any(Function(d) d.Visible)))
            Dim d1 = Application.OpenForms.OfType(Of Dialog1)().First()
            Assert.Contains("シリアル番号", d1.TextBoxDesc.Text)
            d1.Close()
        End Using
    End Sub

    <Fact>
    Public Sub OKAfterCopyEndsWithCode1()
        Assert.Equal(1, RunScenario(GetType(RegistrationTests).FullName, NameOf(CopyThenOK)))
    End Sub

    <Fact>
    Public Sub ClosingWithoutCopyEndsWithCode0()
        Assert.Equal(0, RunScenario(GetType(RegistrationTests).FullName, NameOf(CloseWithoutCopy)))
    End Sub

    Public Shared Sub CopyThenOK()
        Dim f = Started()
        f.ButtonCopy.PerformClick()
        f.ButtonOK.PerformClick()
    End Sub

    Public Shared Sub CloseWithoutCopy()
        Dim f = Started()
        f.Close()
    End Sub

End Class
