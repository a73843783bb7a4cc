Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports RosettaCalc
Imports Xunit

''' <summary>
''' RosettaCalc as a new install starts it: the installer's registry values and user files, then the
''' main window (behind the licence check) and the dialogs as it opens them.
''' </summary>
Public Class SettingsDialogTests

    Public Shared ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "RosettaCalc")
    Public Shared ReadOnly Errors As New List(Of Exception)

    ''' <summary>Writes what the installer writes for a new user's trial: the user files and the registry values.</summary>
    Public Shared Sub Install()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Directory.CreateDirectory(Path.Combine(DataDir, "FILES"))
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FILES"))
            File.WriteAllText(Path.Combine(DataDir, "FILES", Path.GetFileName(f)), File.ReadAllText(f, Encoding.UTF8), Encoding.Unicode)
        Next
        Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\RosettaCalc", False)
        Dim instDate As String = Directory.GetCreationTime(DataDir).ToString()
        Using key = Registry.CurrentUser.CreateSubKey("Software\brabetro\RosettaCalc")
            key.SetValue("00_Installed AppPath", "C:\Program Files\brabetro\RosettaCalc\RosettaCalc.exe")
            key.SetValue("01_Installed Date", instDate)
            ' The installer makes the serial from the install date, which the licence check compares.
            key.SetValue("02_Serial Number", "【 RosettaCalc_" & instDate & "-ABCDEFGH 】")
            key.SetValue("99_Condition", "Trial")
        End Using
    End Sub

    Friend Shared ReadOnly Property F1 As Form1
        Get
            Return Global.RosettaCalc.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>The main window, started once for the whole test class.</summary>
    Friend Shared Function Started() As Form1
        If Global.RosettaCalc.My.MyProject.Forms.m_Form1 Is Nothing OrElse Not F1.Visible Then
            Install()
            AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
            ShowForm(F1)
        Else
            Reset()
        End If
        Errors.Clear()
        Return F1
    End Function

    ''' <summary>The settings dialog as the main window's 設定 key opens it.</summary>
    Friend Shared Function Settings() As Dialog2
        Started().Button_Settei.PerformClick()
        Dim d = Global.RosettaCalc.My.MyProject.Forms.Dialog2
        Assert.True(WaitFor(Function() d.Visible))
        Assert.Empty(Errors)
        Return d
    End Function

    ''' <summary>Runs open, which shows a modal dialog of type T, and act on that dialog once it is visible.</summary>
    Friend Shared Sub Modal(Of T As Form)(open As Action, act As Action(Of T))
        Dim failure As Exception = Nothing
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                If f Is Nothing Then Return
                                tm.Stop()
                                Try
                                    act(f)
                                Catch ex As Exception
                                    failure = ex
                                    f.Close()
                                End Try
                            End Sub
        tm.Start()
        Try
            open()
        Catch ex As ObjectDisposedException When Errors.Count > 0
            Throw Errors(0)
        End Try
        tm.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub SettingsOpensWithItsSevenTabsAndTheirPreviews()
        Dim d = Settings()
        Assert.Equal(7, d.TabControl1.TabPages.Count)
        Assert.Equal("記数法２", d.TabPage5.Text)
        Assert.Same(d.TabPage5, d.TableLayoutPanel154.Parent)
        Assert.Same(d.TableLayoutPanel154, d.TableLayoutPanel280.Parent)
        Assert.Equal(6, d.ComboEnglish1b.Items.Count)
        Assert.Equal("[1,987]→　" & Char.ConvertFromUtf32(&H1D2E4) & Char.ConvertFromUtf32(&H1D2F3) & Char.ConvertFromUtf32(&H1D2E7), d.LBmay.Text)
    End Sub

    <Fact>
    Public Sub OkExportsTheSettingsStringAndReopeningImportsIt()
        Dim d = Settings()
        ' As the dialog's close leaves it (another test may have pressed OK last).
        F1.LabelBG.Text = "D2_Finish"
        Dim was As Boolean = d.CheckBoxAddThruInn.Checked
        d.CheckBoxAddThruInn.Checked = Not was
        Press(d.OK_Button)
        Assert.Equal("D2_OK", F1.LabelBG.Text)
        Dim exported As String = F1.LabelParamWork.Text
        Assert.StartsWith(If(was, "0/", "1/"), exported)
        Assert.Equal(exported, F1.settei(0))
        d.CheckBoxAddThruInn.Checked = was
        d.Hide()
        d = Settings()
        Assert.Equal(Not was, d.CheckBoxAddThruInn.Checked)
        d.CheckBoxAddThruInn.Checked = was
    End Sub

    <Fact>
    Public Sub ScriptPreviewsFollowTheirOptions()
        Dim d = Settings()
        d.RBdv01.Checked = True
        Assert.Equal("[1,987]→　௧௯௮௭", d.LBdra.Text)
        d.RBdv00.Checked = True
        Assert.Equal("[1,987]→　௲௯௱௮௰௭", d.LBdra.Text)
        ' Thousands past 3 are written with an overline, whose span goes to the tooltip.
        Assert.Equal("[11,987]→　XI CMLXXXVII", d.LBrom.Text)
        Assert.Equal(2, d.RomanLine(8))
    End Sub

    <Fact>
    Public Sub FontOfAScriptIsChosenInTheFontDialog()
        Dim d = Settings()
        ' A press with any key but the left one opens the font dialog for that script.
        Raise(d.ButtonCountingRodsNum, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Dim fd = Global.RosettaCalc.My.MyProject.Forms.DialogFont
        Assert.True(WaitFor(Function() fd.Visible))
        Dim pick As String = fd.ComboBox1.Items.Cast(Of Object)().Select(Function(o) o.ToString()).First(Function(n) n <> d.LBcrd.Font.Name)
        fd.ComboBox1.SelectedItem = pick
        Assert.Equal(pick, d.LBcrd.Font.Name)
        fd.Visible = False
    End Sub

    <Fact>
    Public Sub RadixPreviewFollowsTheRadix()
        Dim d = Settings()
        d.NumUpDnRadix1.Value = 3
        d.NumUpDnRadix1.Value = 5
        Dim five As String = d.LBnN1.Text
        d.NumUpDnRadix1.Value = 7
        Assert.NotEqual(five, d.LBnN1.Text)
        Assert.Empty(Errors)
    End Sub

    <Fact>
    Public Sub DictionaryLinesAreAddedSavedAndRecovered()
        Dim d = Settings()
        Dim rows As Integer = d.DataGridView3.RowCount
        Press(d.ButtonUserDicLineAdd)
        Assert.Equal(rows + 1, d.DataGridView3.RowCount)
        Type(d.DataGridView3, 0, 0, "円")
        Answer(DialogResult.OK)
        Press(d.ButtonDicRecovery)
        Pump(300)
        Assert.Equal(rows, d.DataGridView3.RowCount)
        Type(d.DataGridView3, 0, 0, "円")
        Press(d.OK_Button)
        Assert.StartsWith("円", Saved("UserDic.txt")(1))
    End Sub

    <Fact>
    Public Sub KanjiDecimalUnitsComeFromTheUserFile()
        Dim d = Settings()
        Modal(Of DialogKanjiSyousuuten)(Sub() Press(d.RBkd9x),
                                         Sub(k)
                                             Dim combos = AllControls(k).OfType(Of ComboBox)().Where(Function(c) c.Items.Count > 0).ToList()
                                             Assert.NotEmpty(combos)
                                             Assert.Contains("厘", combos(0).Items.Cast(Of Object).Select(Function(o) o.ToString()))
                                             ' Leaving its grid is the dialog's own way out, which disposes it.
                                             Raise(k.TableLayoutPanel1, "OnMouseLeave", EventArgs.Empty)
                                         End Sub)
    End Sub

    <Fact>
    Public Sub KanjiDecimalUnitWithAQuoteComesBackAsTyped()
        Dim d = Settings()
        Modal(Of DialogKanjiSyousuuten)(Sub() Press(d.RBkd9x),
                                         Sub(k)
                                             k.TextBox1.Text = "5"""
                                             Press(k.RB99)
                                             Raise(k.TableLayoutPanel1, "OnMouseLeave", EventArgs.Empty)
                                         End Sub)
        Modal(Of DialogKanjiSyousuuten)(Sub() Press(d.RBkd9x),
                                         Sub(k)
                                             Assert.Contains("5""", k.ComboBox1.Items.Cast(Of Object).Select(Function(o) o.ToString()))
                                             Raise(k.TableLayoutPanel1, "OnMouseLeave", EventArgs.Empty)
                                         End Sub)
    End Sub

    <Fact>
    Public Sub HelpKeyDownloadsTheManualFromTheWebAndOpensIt()
        Dim site = Path.Combine(Path.GetTempPath(), "rosetta-web")
        Directory.CreateDirectory(Path.Combine(site, "manuals.example", "Documents"))
        File.WriteAllText(Path.Combine(site, "manuals.example", "Documents", "RosettaDoc401_Roman.pdf"), "%PDF-1.4")
        Dim d = Settings()
        Using web As New WebStandIn(site)
            Answer(DialogResult.Yes)
            Press(d.ButtonRoman)
        End Using
        Assert.True(File.Exists(Path.Combine(DataDir, "Descriptions", "RosettaDoc401_Roman.pdf")))
    End Sub

    <Fact>
    Public Sub JalraNixKeyOffersItsPageWhenTheToolIsMissing()
        Dim d = Settings()
        Answer(DialogResult.No)
        Press(d.ButtonMiderixFntDL)
        Assert.Contains(Shown, Function(s) s.Contains("処理はキャンセルされました"))
    End Sub

    <Fact>
    Public Sub TenKeyEditorReturnsTheChosenLayoutToTheSettings()
        Dim f = Started()
        Settings()
        Modal(Of DialogKeyTop)(Sub() f.Button_KeyTop.PerformClick(),
                               Sub(k)
                                   k.RBxL02.Checked = True
                                   Press(k.OK_Button)
                               End Sub)
        Assert.StartsWith("2＿", Global.RosettaCalc.My.MyProject.Forms.Dialog2.TenKeyTops)
    End Sub

    <Fact>
    Public Sub StringEditorPastesTheDisplayAndUndoesAndRedoes()
        Dim f = Started()
        f.Label_display0.Text = "12345"
        f.Button_StringEditor.PerformClick()
        Dim ed = Global.RosettaCalc.My.MyProject.Forms.DialogStringEditor
        Assert.True(WaitFor(Function() ed.Visible))
        ed.RichTextBox1.Text = ""
        Press(ed.ButtonEx_Paste)
        Assert.Equal("12345", ed.RichTextBox1.Text)
        Press(ed.ButtonEx_RtbUnDo)
        Assert.Equal("", ed.RichTextBox1.Text)
        Press(ed.ButtonEx_RtbReDo)
        Assert.Equal("12345", ed.RichTextBox1.Text)
        ed.Close()
    End Sub

    <Fact>
    Public Sub StringEditorSavesTextRichTextAndHtmlAndCopiesAPicture()
        Started().Button_StringEditor.PerformClick()
        Dim ed = Global.RosettaCalc.My.MyProject.Forms.DialogStringEditor
        Assert.True(WaitFor(Function() ed.Visible))
        Dim dir = Path.Combine(Path.GetTempPath(), "rosetta-save")
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(dir)
        ed.CheckBoxRTB.Checked = False
        ed.TextBox1.Text = "memo 1"
        SaveAs(ed, Path.Combine(dir, "a.txt"), 0)
        Assert.Equal("memo 1", File.ReadAllText(Path.Combine(dir, "a.txt"), Encoding.Unicode))
        ed.CheckBoxRTB.Checked = True
        ed.RichTextBox1.Text = "rich 2"
        SaveAs(ed, Path.Combine(dir, "b.rtf"), 1)
        Assert.StartsWith("{\rtf", File.ReadAllText(Path.Combine(dir, "b.rtf")))
        ' The HTML choice writes the plain text.
        SaveAs(ed, Path.Combine(dir, "c.html"), 2)
        Assert.Equal("rich 2", File.ReadAllText(Path.Combine(dir, "c.html"), Encoding.Unicode))
        Clipboard.Clear()
        Press(ed.ButtonEx_CopyGraphicsRTB)
        ' Mono hands no picture back to the same process; that one is on the clipboard is what it can tell.
        Assert.True(Clipboard.ContainsImage())
        ed.Close()
    End Sub

    ''' <summary>Presses the editor's save key and answers the file dialog with a name and a file type.</summary>
    Private Shared Sub SaveAs(ed As DialogStringEditor, name As String, type As Integer)
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim fd = Application.OpenForms.Cast(Of Form)().ToList().FirstOrDefault(Function(x) x.Visible AndAlso x.Text = "保存先のファイルを選択してください")
                                If fd Is Nothing Then Return
                                tm.Stop()
                                Dim combos = AllControls(fd).OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).ToList()
                                combos.First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDownList).SelectedIndex = type
                                combos.First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = name
                                AllControls(fd).OfType(Of Button)().First(Function(c) c.Text = "Save").PerformClick()
                            End Sub
        tm.Start()
        Press(ed.ButtonEx_Save)
        tm.Dispose()
    End Sub

    ''' <summary>Marks the second start of the ResetAndRestart scenario, which Application.Restart begins.</summary>
    Private Shared ReadOnly RestartMark As String = Path.Combine(Path.GetTempPath(), "rosetta-restart")

    ''' <summary>
    ''' Child process: [再起動] with [リセット] checked, answered はい and ＯＫ. The user files come back
    ''' from their install copies and the program starts again (the second start only notes itself).
    ''' </summary>
    Public Shared Sub ResetAndRestart()
        If File.Exists(RestartMark) Then File.AppendAllText(RestartMark, "second start") : Return
        File.WriteAllText(RestartMark, "")
        Dim d = Settings()
        Dim files = Path.Combine(DataDir, "FILES")
        File.WriteAllText(Path.Combine(files, "UserDicI.txt"), "install copy", Encoding.Unicode)
        d.CheckBoxResetter.Checked = True
        Answer(DialogResult.Yes, DialogResult.OK)
        Press(d.ButtonRestart)
        Pump(500)
    End Sub

    <Fact>
    Public Sub RestartWithResetRestoresTheUserFilesAndStartsAgain()
        If File.Exists(RestartMark) Then File.Delete(RestartMark)
        Assert.Equal(0, RunScenario(GetType(SettingsDialogTests).FullName, NameOf(ResetAndRestart)))
        Dim files = Path.Combine(DataDir, "FILES")
        Assert.Equal("install copy", File.ReadAllText(Path.Combine(files, "UserDic.txt"), Encoding.Unicode))
        Assert.True(WaitFor(Function() File.ReadAllText(RestartMark).Contains("second start"), 30000))
    End Sub

    <Fact>
    Public Sub BrailleUnitsTableIsReadAndWritten()
        Dim d = Settings()
        Modal(Of DialogBrailleMan)(Sub() Press(d.ButtonBrailleMan1),
                                   Sub(b)
                                       Assert.Equal(17, b.DataGridViewBM.RowCount)
                                       Type(b.DataGridViewBM, 3, 0, "まんx")
                                       Press(b.OK_Button)
                                   End Sub)
        Assert.Contains(F1.BrailleManJP, Function(r) r.Contains("まんx"))
    End Sub

    <Fact>
    Public Sub MeisuuKeyStartsRosettaExtraWithItsArgument()
        Dim folder = Path.Combine(Path.GetTempPath(), "rosetta-app")
        Directory.CreateDirectory(folder)
        Dim exe = Path.Combine(folder, "RosettaExtra.exe")
        File.Copy(Path.Combine(Environment.GetEnvironmentVariable("STUBS_DIR"), "tools", "standin"), exe, True)
        Dim log = Environment.GetEnvironmentVariable("STUB_LOG")
        Dim d = Settings()
        Dim old = F1.myAppFolder
        F1.myAppFolder = folder
        Try
            Press(d.Button_Meisuu)
        Finally
            F1.myAppFolder = old
        End Try
        Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("RosettaExtra.exe RosettaExtra")))
    End Sub

    ''' <summary>Clicks a key as the user does (PerformClick skips keys that take no focus or sit on a hidden tab).</summary>
    Friend Shared Sub Press(b As Control)
        Raise(b, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises an event as the control itself does, through its protected On... method.</summary>
    Friend Shared Sub Raise(c As Object, name As String, e As EventArgs)
        c.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>Posts a window message (WM_...) to the control's queue, as the X server hands it, through Mono's XplatUI.</summary>
    Friend Shared Sub Post(c As Control, message As Integer, wParam As IntPtr)
        Dim wfa = GetType(Control).Assembly
        Dim post = wfa.GetType("System.Windows.Forms.XplatUI").GetMethods(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).
            First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters().Length = 4 AndAlso m.GetParameters()(0).ParameterType Is GetType(IntPtr))
        post.Invoke(Nothing, {c.Handle, [Enum].ToObject(wfa.GetType("System.Windows.Forms.Msg"), message), wParam, IntPtr.Zero})
    End Sub

    ''' <summary>The lines of a user file (UTF-16) in the program's FILES folder, as the program saved it.</summary>
    Friend Shared Function Saved(name As String) As String()
        Return File.ReadAllLines(Path.Combine(DataDir, "FILES", name), Encoding.Unicode)
    End Function

    ''' <summary>Types a value into a grid cell and leaves the row, as the user does.</summary>
    Friend Shared Sub Type(g As DataGridView, col As Integer, row As Integer, value As String)
        g.CurrentCell = g(col, row)
        g.BeginEdit(True)
        g.EditingControl.Text = value
        g.EndEdit()
        g.BindingContext(g.DataSource).EndCurrentEdit()
    End Sub

    Friend Shared Iterator Function AllControls(c As Control) As IEnumerable(Of Control)
        For Each x As Control In c.Controls
            Yield x
            For Each y In AllControls(x)
                Yield y
            Next
        Next
    End Function

End Class
