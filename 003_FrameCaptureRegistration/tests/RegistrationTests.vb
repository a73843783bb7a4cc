Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports FrameCaptureRegistration
Imports Xunit

Public Class RegistrationTests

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

    <Fact>
    Public Sub WithoutTheRegistryKeyItSaysTheOrderIsWrongAndExits()
        Assert.Equal(0, RunScenario(GetType(RegistrationTests).FullName, NameOf(StartWithoutTheKey), 20000))
    End Sub

    <Fact>
    Public Sub AWrongInstallDateIsRefusedInLoad()
        Dim log = NewStubLog()
        SiblingStandIn(GetType(Form1), "Uninstall.exe")
        Assert.Equal(0, RunScenario(GetType(RegistrationTests).FullName, NameOf(StartWithAWrongDate), 20000))
        Assert.Equal("HACKED", Condition())
        Assert.True(Logged(log, "Uninstall.exe"))
    End Sub

    Public Shared Sub StartWithoutTheKey()
        Registry.CurrentUser.DeleteSubKeyTree(Key, False)
        ShowForm(New Form1())
        Environment.Exit(3)
    End Sub

    Public Shared Sub StartWithAWrongDate()
        Install("2001/01/01 0:00:00")
        ShowForm(New Form1())
        Environment.Exit(3)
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
