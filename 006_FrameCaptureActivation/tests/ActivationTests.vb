Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports FrameCaptureActivation
Imports Xunit

Public Class ActivationTests

    Private Shared ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "activation-tests")

    Private Shared Function Started() As Form1
        Install()
        Return ShowForm(New Form1())
    End Function

    ''' <summary>Button1, with the file dialog answered by the file name given.</summary>
    Private Shared Sub PickFile(f As Form1, fileName As String)
        Dim dlg = f.OpenFileDialog1
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dlg)
        Dim filler As New Timer With {.Interval = 100}
        AddHandler filler.Tick, Sub()
                                    Dim form = CType(field("form"), Form)
                                    If form Is Nothing OrElse Not form.Visible Then Return
                                    filler.Stop()
                                    CType(field("fileNameComboBox"), ComboBox).Text = fileName
                                    CType(field("openSaveButton"), Button).PerformClick()
                                End Sub
        filler.Start()
        f.Button1.PerformClick()
        filler.Dispose()
    End Sub

    ''' <summary>A registration key file: the serial, then the key, each on its own line (UTF-16).</summary>
    Private Shared Function KeyFile(name As String, serial As String, key As String) As String
        Directory.CreateDirectory(Folder)
        Dim file = Path.Combine(Folder, name)
        IO.File.WriteAllText(file, serial & vbCr & vbLf & key & vbCr & vbLf, Text.Encoding.Unicode)
        Return file
    End Function

    <Fact>
    Public Sub AWrongInstallDateIsRefusedInLoad()
        AssertAWrongInstallDateIsRefused(Of Form1)()
    End Sub

    <Fact>
    Public Sub RadioButtonsPickDocumentsOrDownloads()
        ' Downloads is looked for beside the Documents folder, which Mono takes from HOME.
        Dim root = Path.Combine(Folder, "user")
        Directory.CreateDirectory(Path.Combine(root, "Downloads"))
        Directory.CreateDirectory(Path.Combine(root, "home"))
        Dim home = Environment.GetEnvironmentVariable("HOME")
        Environment.SetEnvironmentVariable("HOME", Path.Combine(root, "home"))
        Try
            Assert.Equal(7, RunScenario(GetType(ActivationTests).FullName, NameOf(PickFolders)))
        Finally
            Environment.SetEnvironmentVariable("HOME", home)
        End Try
    End Sub

    Public Shared Sub PickFolders()
        Dim f = Started()
        Dim docs = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        Dim ok = f.RadioButton2.Visible AndAlso f.RadioButton2.Checked AndAlso
            f.TextBox1.Text.Replace("\", "/") = Path.Combine(Path.GetDirectoryName(docs), "Downloads")
        f.RadioButton1.Checked = True
        ok = ok AndAlso f.TextBox1.Text = docs
        Environment.Exit(If(ok, 7, 8))
    End Sub

    <Fact>
    Public Sub AFileWithoutTheShortNameIsRefused()
        Using f = Started()
            PickFile(f, KeyFile("Registered_Key.regkey", Serial, ""))
            Assert.DoesNotContain(Application.OpenForms.OfType(Of FormWaiting)(), Function(w) w.Visible)
            Assert.Contains(Shown, Function(s) s.Contains("当アプリの登録キー以外は指定できません"))
            Assert.False(f.ButtonOK.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AFileOfAnotherSerialIsRefused()
        Using f = Started()
            Dim file = KeyFile("frc_other.regkey", "【 Frame Capture_2016/01/04 10:20:30-OTHERSER 】", New String("x"c, 110))
            PickFile(f, file)
            Assert.Equal(file, f.TextBox1.Text)
            Assert.True(f.ButtonOK.Enabled)
            Answer(DialogResult.OK, DialogResult.No)
            f.ButtonOK.PerformClick()
            Assert.Contains(Shown, Function(s) s.Contains("ご指定の登録キーは、当アプリのものではありません"))
            Assert.Contains(Shown, Function(s) s.Contains("アクティベーションに失敗しました"))
            Assert.Equal("Trial", Condition())
        End Using
    End Sub

    <Fact>
    Public Sub AKeyThatFailsTheCheckIsRefused()
        Using f = Started()
            PickFile(f, KeyFile("frc_wrong.regkey", Serial, New String("x"c, 110)))
            Answer(DialogResult.OK, DialogResult.No)
            f.ButtonOK.PerformClick()
            Assert.Contains(Shown, Function(s) s.Contains("アクティベーションに失敗しました"))
            Assert.Equal("Trial", Condition())
            Assert.False(File.Exists(Path.Combine(DataDir, "Frame Capture.regkey")))
        End Using
    End Sub

End Class
