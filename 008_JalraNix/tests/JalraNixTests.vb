Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports JalraNix
Imports Xunit

Public Class JalraNixTests

#Region "Child-side helpers"

    Private Shared WithEvents DialogWatcher As Timer
    Private Shared acceptDialog1 As Boolean

    ''' <summary>Answers the 確認事項 dialog (Dialog1) whenever it opens: accept ticks CheckBox1 and presses 承認.</summary>
    Private Shared Sub AnswerDialog1(accept As Boolean)
        acceptDialog1 = accept
        DialogWatcher = New Timer With {.Interval = 50}
        DialogWatcher.Start()
    End Sub

    Private Shared Sub DialogWatcher_Tick(sender As Object, e As EventArgs) Handles DialogWatcher.Tick
        For Each d As Dialog1 In Application.OpenForms.OfType(Of Dialog1)().Where(Function(f) f.Visible).ToList()
            If acceptDialog1 Then
                d.CheckBox1.Checked = True
                d.OK_Button.PerformClick()
            Else
                d.Cancel_Button.PerformClick()
            End If
        Next
    End Sub


    Private Shared ReadOnly Home As String = Environment.GetEnvironmentVariable("HOME")

    ''' <summary>
    ''' The test process opens its display connection before the first child starts. Its first
    ''' connection, made only after eight child scenarios, failed now and then in full-suite runs
    ''' ("Could not open display"), which failed every later test that builds a form here.
    ''' </summary>
    Shared Sub New()
        Dim bounds = Screen.PrimaryScreen.Bounds
    End Sub

    Private Shared Function Scenario(name As String) As MethodInfo
        Return GetType(JalraNixTests).GetMethod(name)
    End Function

    ''' <summary>The built-in font table as the web serves it (LF line ends).</summary>
    Private Shared Function BuiltInTable() As String
        Return JalraNix.My.Resources.RecommendedFonts.Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' The web stand-in in HOME/web. Online it answers the connection probe and serves the version
    ''' list, the font table and Demo Serif's archive and manual; offline it answers nothing.
    ''' </summary>
    Private Shared Function Web(online As Boolean, Optional table As String = Nothing, Optional archiveAt As String = "fonts.example/download") As WebStandIn
        Dim root As String = Path.Combine(Home, "web")
        Directory.CreateDirectory(root)
        If online Then
            Directory.CreateDirectory(Path.Combine(root, "www.yahoo.com"))
            Dim texts As String = Path.Combine(root, "brabetro.jp", "DataTexts")
            Directory.CreateDirectory(texts)
            File.WriteAllText(Path.Combine(texts, "AppVersions.txt"), "")
            File.WriteAllText(Path.Combine(texts, "RecommendedFonts.txt"), If(table, BuiltInTable()))
            Dim archive As String = Path.Combine(root, archiveAt)
            Directory.CreateDirectory(archive)
            Dim ttf As String = Path.Combine(Home, "DemoSerif-Regular.ttf")
            File.Copy("/usr/share/fonts/truetype/dejavu/DejaVuSerif-Bold.ttf", ttf, True)
            Using z As New Ionic.Zip.ZipFile()
                z.AddFile(ttf, "")
                z.Save(Path.Combine(archive, "DemoSerif.zip"))
            End Using
            Directory.CreateDirectory(Path.Combine(root, "fonts.example", "docs"))
            File.WriteAllText(Path.Combine(root, "fonts.example", "docs", "DemoSerif.pdf"), "%PDF-1.4 manual")
        End If
        Dim server As New WebStandIn(root)
        Cleanup.Add(server)
        Return server
    End Function

    ''' <summary>
    ''' Starts Form1 as My.Application does (its default instance), with the answers given to the
    ''' boxes, after the data folder that the installer makes.
    ''' </summary>
    Private Shared Function Start(accept As Boolean, ParamArray answers As DialogResult()) As Form1
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName, Application.ProductName))
        Reset()
        Answer(answers)
        AnswerDialog1(accept)
        Dim f As Form1 = JalraNix.My.MyProject.Forms.Form1
        f.Show()
        WaitFor(Function() f.IsDisposed OrElse (f.Visible AndAlso Not Application.OpenForms.OfType(Of Dialog1)().Any(Function(d) d.Visible)))
        Pump(300)
        Return f
    End Function

    ''' <summary>Starts Form1 with the web stand-in offline: the built-in table is taken.</summary>
    Private Shared Function StartOffline() As Form1
        Web(False)
        Return Start(True, DialogResult.No, DialogResult.OK)
    End Function

    Private Shared Function Row(f As Form1, fontName As String) As DataGridViewRow
        Return f.DataGridViewEx1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(14).Value) = fontName)
    End Function

    Private Shared Function Started() As String
        Dim log As String = Path.Combine(Home, "started.log")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    Private Shared Sub Tick(f As Form1, fontName As String)
        Row(f, fontName).Cells(0).Value = True
        f.DataGridViewEx1.EndEdit()
    End Sub

#End Region

    <Fact>
    Public Sub StartAcceptsItsCallersAndRefusesOthers()
        Assert.Equal(0, RunChild(Scenario(NameOf(StartedByRosettaCalc)), NewHome(), "RosettaCalc"))
        Assert.Equal(0, RunChild(Scenario(NameOf(StartedByOther)), NewHome(), "Other"))
    End Sub

    Public Shared Sub StartedByRosettaCalc()
        Dim f = StartOffline()
        Assert.True(f.CheckBox_RosettaCalc.Checked)
        Assert.False(f.CheckBox_UniCharFinder.Checked)
        Assert.True(f.Visible)
    End Sub

    Public Shared Sub StartedByOther()
        Dim f = StartOffline()
        Assert.Contains(Shown, Function(s) s.StartsWith("コマンドエラー"))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub RefusingTheConfirmationEndsTheProgram()
        Assert.Equal(0, RunChild(Scenario(NameOf(ConfirmationRefused)), NewHome()))
    End Sub

    Public Shared Sub ConfirmationRefused()
        Web(False)
        Dim f = Start(False, DialogResult.No, DialogResult.OK, DialogResult.OK)
        Assert.Contains(Shown, Function(s) s.StartsWith("確認事項の不承認"))
        Assert.True(WaitFor(Function() f.IsDisposed))
    End Sub

    <Fact>
    Public Sub FontTableComesFromTheWebWhenNewerElseBuiltIn()
        Assert.Equal(0, RunChild(Scenario(NameOf(NewerTableFromTheWeb)), NewHome()))
        Assert.Equal(0, RunChild(Scenario(NameOf(BrokenTableFromTheWeb)), NewHome()))
        Assert.Equal(0, RunChild(Scenario(NameOf(NoWebUsesBuiltIn)), NewHome()))
        Assert.Equal(0, RunChild(Scenario(NameOf(SameTableWithCrLfFromTheWeb)), NewHome()))
        Assert.Equal(0, RunChild(Scenario(NameOf(FailedTextDownloadsUseBuiltIn)), NewHome()))
    End Sub

    Public Shared Sub NewerTableFromTheWeb()
        Dim table As String = BuiltInTable().Replace("2020/04/01", "2099/01/01").Replace("Demo Symbols", "Web Only Font")
        Web(True, table)
        Dim f = Start(True, DialogResult.Yes, DialogResult.OK)
        Assert.Contains(Shown, Function(s) s.StartsWith("最新データ適用の確認"))
        f.RadioButton3.Checked = True
        Assert.NotNull(Row(f, "Web Only Font"))
    End Sub

    Public Shared Sub BrokenTableFromTheWeb()
        Web(True, BuiltInTable().Replace("2020/04/01", "2099/01/01").Replace("http://fonts.example/", "ftp://fonts.example/"))
        Dim f = Start(True, DialogResult.OK)
        Assert.Contains(Shown, Function(s) s.StartsWith("初期データを適用します(A)"))
        Assert.NotNull(Row(f, "Demo Symbols"))
    End Sub

    Public Shared Sub NoWebUsesBuiltIn()
        Dim f = StartOffline()
        Assert.Contains(Shown, Function(s) s.StartsWith("インターネット接続をご確認ください"))
        Assert.Contains(Shown, Function(s) s.StartsWith("初期データが適用されました"))
        Assert.Equal(4, f.DataGridViewEx1.Rows.Count)
    End Sub

    Public Shared Sub SameTableWithCrLfFromTheWeb()
        Web(True, JalraNix.My.Resources.RecommendedFonts)
        Dim f = Start(True)
        Assert.Empty(Shown)
        Assert.Equal(4, f.DataGridViewEx1.Rows.Count)
    End Sub

    Public Shared Sub FailedTextDownloadsUseBuiltIn()
        ' The probe answers, but the version list and the font table are missing (404).
        Web(True)
        Directory.Delete(Path.Combine(Home, "web", "brabetro.jp"), True)
        Dim f = Start(True, DialogResult.No, DialogResult.OK)
        Assert.Contains(Shown, Function(s) s.StartsWith("インターネット接続をご確認ください"))
        Assert.Equal(4, f.DataGridViewEx1.Rows.Count)
    End Sub

    Private Shared Function NetRecommendCheck(table As String) As Boolean
        Using f As New Form1()
            Return CBool(GetType(Form1).GetMethod("netRecommendCheck", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {table}))
        End Using
    End Function

    <Fact>
    Public Sub NetRecommendCheckAcceptsAGoodTable()
        Assert.True(NetRecommendCheck(JalraNix.My.Resources.RecommendedFonts))
    End Sub

    <Theory>
    <InlineData("【2020/04/01】", "2020/04/01")>
    <InlineData("【2020/04/01】", "【2016/04/01】")>
    <InlineData("【2020/04/01】", "【2020/13/01】")>
    <InlineData("http://fonts.example/download/DemoSerif.zip", "fonts.example/download/DemoSerif.zip")>
    <InlineData("http://fonts.example/download/DemoSerif.zip", "http://fonts.example/download/Demo Serif.zip")>
    <InlineData(vbTab & "Example Foundry" & vbTab & "1200" & vbTab & "800", vbTab & vbTab & "1200" & vbTab & "800")>
    <InlineData(vbTab & "Example Foundry" & vbTab & "1200" & vbTab & "800", vbTab & "Example Foundry" & vbTab & "1.2k" & vbTab & "800")>
    <InlineData("ＭＳ ゴシック" & vbTab, "ＭＳ ゴシック" & vbTab & vbTab)>
    Public Sub NetRecommendCheckRejectsABrokenTable(good As String, broken As String)
        Dim table As String = JalraNix.My.Resources.RecommendedFonts
        Assert.Contains(good, table)
        Assert.False(NetRecommendCheck(table.Replace(good, broken)))
    End Sub

    <Fact>
    Public Sub RadioButtonsAndSourcesFilterTheTable()
        Assert.Equal(0, RunChild(Scenario(NameOf(Filtering)), NewHome()))
    End Sub

    Public Shared Sub Filtering()
        Dim f = StartOffline()
        Dim count = Function() f.DataGridViewEx1.Rows.Count
        f.RadioButton3.Checked = True
        Assert.Equal(5, count())
        f.RadioButton1.Checked = True
        Assert.Equal(3, count())
        f.CheckBox_UniCharFinder.Checked = True
        Assert.Equal(2, count())
        f.CheckBox_UniCharFinder.Checked = False
        f.CheckBox_RosettaCalc.Checked = True
        Assert.Equal(2, count())
        Assert.NotNull(Row(f, "Demo Symbols"))
        f.RadioButton2.Checked = True
        Assert.Equal(3, count())
    End Sub

    <Fact>
    Public Sub RowButtonsOpenTheirAddresses()
        Assert.Equal(0, RunChild(Scenario(NameOf(RowButtons)), NewHome()))
    End Sub

    Public Shared Sub RowButtons()
        Dim f = StartOffline()
        f.RadioButton3.Checked = True
        Dim click As MethodInfo = GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each name In {"Site", "説明", "page", "pdf", "個別DL"}
            click.Invoke(f.DataGridViewEx1, {New DataGridViewCellEventArgs(f.DataGridViewEx1.Columns(name).Index, Row(f, "Demo Serif").Index)})
        Next
        click.Invoke(f.DataGridViewEx1, {New DataGridViewCellEventArgs(f.DataGridViewEx1.Columns("個別DL").Index, Row(f, "ＭＳ ゴシック").Index)})
        ' The browser stand-in writes its line when it has started.
        Assert.True(WaitFor(Function() Started().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length >= 5))
        Pump(500)
        For Each url In {"http://fonts.example/", "http://fonts.example/demoserif.html", "http://fonts.example/download.html",
                         "http://fonts.example/docs/DemoSerif.pdf", "http://fonts.example/download/DemoSerif.zip"}
            Assert.Contains("xdg-open " & url & vbLf, Started())
        Next
        Assert.Equal(5, Started().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length)
    End Sub

    <Fact>
    Public Sub FontsAreSelectedByHandOrAll()
        Assert.Equal(0, RunChild(Scenario(NameOf(Selecting)), NewHome()))
    End Sub

    Public Shared Sub Selecting()
        Dim f = StartOffline()
        f.CheckBox1.Checked = True
        Assert.False(f.ButtonStartDownload.Enabled)
        Tick(f, "Demo Symbols")
        Assert.Contains("対象件数 【 １ 件 】", f.LabelDispText.Text)
        Assert.True(f.ButtonStartDownload.Enabled)
        f.CheckBoxALL.Checked = True
        Assert.Contains("全 4 件のうち、対象件数 【 ４ 件 】", f.LabelDispText.Text)
    End Sub

    <Fact>
    Public Sub TickingTheFontsNotInstalledUpdatesTheCount()
        Assert.Equal(0, RunChild(Scenario(NameOf(TickingNotInstalled)), NewHome()))
    End Sub

    Public Shared Sub TickingNotInstalled()
        Dim f = StartOffline()
        f.CheckBox1.Checked = True
        Assert.False(f.ButtonStartDownload.Enabled)
        f.ButtonFontChecker.PerformClick()
        Assert.False(CBool(Row(f, "DejaVu Sans").Cells(0).Value))
        Assert.True(CBool(Row(f, "Demo Serif").Cells(0).Value))
        Assert.Contains("全 4 件のうち、対象件数 【 ３ 件 】", f.LabelDispText.Text)
        Assert.True(f.ButtonStartDownload.Enabled)
    End Sub

    <Fact>
    Public Sub WorkFolderIsChosenInTheFolderDialog()
        Assert.Equal(0, RunChild(Scenario(NameOf(ChoosingTheWorkFolder)), NewHome()))
    End Sub

    Public Shared Sub ChoosingTheWorkFolder()
        Dim f = StartOffline()
        f.CheckBox2.Checked = True
        Assert.Contains("作業用フォルダを指定してください", f.LabelDispText.Text)
        Dim chooser As New Timer With {.Interval = 100}
        AddHandler chooser.Tick, Sub()
                                     For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x IsNot f).ToList()
                                         d.AcceptButton?.PerformClick()
                                     Next
                                 End Sub
        chooser.Start()
        f.Button1.PerformClick()
        chooser.Stop()
        Assert.Contains("作業用フォルダにあるファイルを対象に", f.LabelDispText.Text)
        Assert.True(f.ButtonStartDownload.Enabled)
    End Sub

    <Fact>
    Public Sub BatchRunDownloadsUnzipsAndInstallsAFont()
        Assert.Equal(0, RunChild(Scenario(NameOf(BatchRun)), NewHome()))
    End Sub

    Public Shared Sub BatchRun()
        Web(True)
        Dim f = Start(True)
        Tick(f, "Demo Serif")
        f.CheckBox1.Checked = True
        f.CheckBoxPDF.Checked = True
        f.CheckBox2.Checked = True
        f.CheckBox2x.Checked = True
        f.CheckBox3.Checked = True
        f.CheckBoxOpenWkFolder.Checked = False
        Answer(DialogResult.Yes, DialogResult.OK, DialogResult.OK)
        f.ButtonStartDownload.PerformClick()
        Dim work As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), JalraNix.My.MyProject.Application.Info.AssemblyName)
        Assert.True(File.Exists(Path.Combine(work, "_downloads", "DemoSerif.pdf")))
        Assert.False(File.Exists(Path.Combine(work, "_downloads", "DemoSerif.zip")))
        Assert.True(File.Exists(Path.Combine(work, "DemoSerif", "DemoSerif-Regular.ttf")))
        Assert.True(File.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Fonts), "DemoSerif-Regular.ttf")))
        Using key = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts")
            Assert.Contains("DemoSerif-Regular.ttf", key.GetValueNames().Select(Function(n) CStr(key.GetValue(n))))
        End Using
        Dim log As String = File.ReadAllText(f.myLogFilePath)
        Assert.Contains("フォントのダウンロード：対象 [1] 件、失敗 [0] 件", log)
        Assert.Contains("圧縮ファイルの解凍展開：対象 [1] 件、失敗 [0] 件", log)
        Assert.Contains("フォントのインストール作業がすべて終了しました。", log)
        Assert.Contains(Shown, Function(s) s.StartsWith("処理終了"))
    End Sub

    <Fact>
    Public Sub StartShowsADownloadTotalOverTwoGigabytes()
        Assert.Equal(0, RunChild(Scenario(NameOf(LargeTotal)), NewHome()))
    End Sub

    Public Shared Sub LargeTotal()
        ' Two archives of 1,100,000,000 bytes each.
        Web(True, BuiltInTable().Replace("2020/04/01", "2099/01/01").Replace(vbTab & "1200" & vbTab, vbTab & "1100000000" & vbTab))
        Dim f = Start(True, DialogResult.Yes, DialogResult.OK)
        Tick(f, "DejaVu Sans")
        Tick(f, "Demo Serif")
        f.CheckBox1.Checked = True
        Answer(DialogResult.No)
        f.ButtonStartDownload.PerformClick()
        ' With less than 5.5 GB free, the warning names the working space (2.5 times the total) instead.
        Assert.Contains(Shown, Function(s) (s.StartsWith("処理の開始:") AndAlso s.Contains("2,200,000,000 bytes")) OrElse
                                           (s.StartsWith("処理を開始できません。") AndAlso s.Contains("5,500,000,000 bytes")))
    End Sub

    <Fact>
    Public Sub ExtractionBuildsTheRowOfAnEntryStartedAfterATick()
        Dim dir As String = NewHome()
        Dim zip As String = Path.Combine(dir, "abc.zip")
        Using z As New Ionic.Zip.ZipFile()
            For Each name In {"a.txt", "b.txt", "c.txt"}
                z.AddEntry(name, name)
            Next
            z.Save(zip)
        End Using
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Using d As New DialogExtract()
            GetType(DialogExtract).GetMethod("DialogExtract_Load", flags).Invoke(d, {d, EventArgs.Empty})
            GetType(DialogExtract).GetField("exP", flags).SetValue(d, dir)
            Dim tick As MethodInfo = GetType(DialogExtract).GetMethod("Timer1_Tick", flags)
            Using z = Ionic.Zip.ZipFile.Read(zip)
                AddHandler z.ExtractProgress, CType(GetType(DialogExtract).GetMethod("zip_ExtractProgress", flags).CreateDelegate(GetType(EventHandler(Of Ionic.Zip.ExtractProgressEventArgs)), d), EventHandler(Of Ionic.Zip.ExtractProgressEventArgs))
                ' Timer1 ticks after each entry has finished, before the next one has started.
                AddHandler z.ExtractProgress, Sub(s, e)
                                                  If e.EventType = Ionic.Zip.ZipProgressEventType.Extracting_AfterExtractEntry Then tick.Invoke(d, {d, EventArgs.Empty})
                                              End Sub
                z.ExtractAll(dir)
            End Using
            Assert.Equal("# 3　c.txt", d.TableLayoutPanel1.GetControlFromPosition(0, 2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub FailedDownloadIsRetriedFromTheMirror()
        Assert.Equal(0, RunChild(Scenario(NameOf(MirrorRetry)), NewHome()))
        Assert.Equal(0, RunChild(Scenario(NameOf(MirrorRetryOfRenamedFiles)), NewHome()))
    End Sub

    Public Shared Sub MirrorRetry()
        Web(True, archiveAt:="font-mirror.example/Downloads/fonts")
        Dim f = Start(True)
        Tick(f, "Demo Serif")
        f.CheckBox1.Checked = True
        f.CheckBoxOpenWkFolder.Checked = False
        Answer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
        f.ButtonStartDownload.PerformClick()
        Assert.Contains(Shown, Function(s) s.StartsWith("ダウンロード失敗"))
        Dim log As String = File.ReadAllText(f.myLogFilePath)
        Assert.Contains("DemoSerif.zip ：ダウンロード成功", log)
        Assert.Contains("フォントのダウンロード：対象 [1] 件、失敗 [0] 件", log)
    End Sub

    Public Shared Sub MirrorRetryOfRenamedFiles()
        ' The mirror keeps "SignWriting%202010.ttf" as SignWriting_2010.ttf, and so on.
        Web(True, BuiltInTable().Replace("2020/04/01", "2099/01/01").
            Replace("http://fonts.example/download/DemoSymbols.ttf", "http://fonts.example/download/SignWriting%202010.ttf").
            Replace("http://fonts.example/docs/DemoSerif.pdf", "http://fonts.example/docs/Cretan%20Hieroglyphs.pdf"))
        Dim mirror As String = Path.Combine(Home, "web", "font-mirror.example", "Downloads", "fonts")
        Directory.CreateDirectory(mirror)
        File.Copy("/usr/share/fonts/truetype/dejavu/DejaVuSerif-Bold.ttf", Path.Combine(mirror, "SignWriting_2010.ttf"))
        File.WriteAllText(Path.Combine(mirror, "Cretan_Hieroglyphs.pdf"), "%PDF-1.4 manual")
        Dim f = Start(True, DialogResult.Yes, DialogResult.OK)
        Tick(f, "Demo Serif")
        Tick(f, "Demo Symbols")
        f.CheckBox1.Checked = True
        f.CheckBoxPDF.Checked = True
        f.CheckBoxOpenWkFolder.Checked = False
        Answer(DialogResult.Yes, DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
        f.ButtonStartDownload.PerformClick()
        Dim downloads As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), JalraNix.My.MyProject.Application.Info.AssemblyName, "_downloads")
        Assert.True(File.Exists(Path.Combine(downloads, "SignWriting 2010.ttf")))
        Assert.True(File.Exists(Path.Combine(downloads, "Cretan Hieroglyphs.pdf")))
    End Sub

    <Fact>
    Public Sub EndOpensTheLogAndTheWorkFolder()
        Assert.Equal(0, RunChild(Scenario(NameOf(OpenLogAndFolder)), NewHome()))
    End Sub

    Public Shared Sub OpenLogAndFolder()
        Web(True)
        Dim f = Start(True)
        Tick(f, "Demo Serif")
        f.CheckBox1.Checked = True
        Assert.True(f.CheckBoxOpenWkFolder.Checked)
        Answer(DialogResult.Yes, DialogResult.OK)
        f.ButtonStartDownload.PerformClick()
        Assert.True(WaitFor(Function() Started().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length >= 2))
        Assert.Contains(Path.GetFileName(f.myLogFilePath), Started())
        Assert.Contains(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), JalraNix.My.MyProject.Application.Info.AssemblyName) & vbLf, Started())
    End Sub

    <Fact>
    Public Sub RestrictedSiteRowsShowTheirMessageAndOpenTheSite()
        Assert.Equal(0, RunChild(Scenario(NameOf(RestrictedSite)), NewHome()))
    End Sub

    Public Shared Sub RestrictedSite()
        Dim f = StartOffline()
        Tick(f, "Demo Restricted")
        f.CheckBox1.Checked = True
        Answer(DialogResult.Yes, DialogResult.OK)
        f.ButtonStartDownload.PerformClick()
        Assert.Contains(Shown, Function(s) s.StartsWith("制限事項に該当しました"))
        Assert.True(WaitFor(Function() Started().Contains("xdg-open http://font-archive.example/ufas/" & vbLf)))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub StatusButtonOffersTheFontViewerPage()
        Assert.Equal(0, RunChild(Scenario(NameOf(FontViewerPage)), NewHome()))
    End Sub

    Public Shared Sub FontViewerPage()
        Dim f = StartOffline()
        Answer(DialogResult.Yes, DialogResult.OK)
        f.Button3.PerformClick()
        Assert.Contains(Shown, Function(s) s.StartsWith("対象アプリが見当たりません"))
        Assert.True(WaitFor(Function() Started().Contains("xdg-open https://brabetro.example/Overview/dNetFontViewer.html" & vbLf)))
    End Sub

    <Fact>
    Public Sub SettingsAreKeptBetweenRuns()
        Dim h As String = NewHome()
        Assert.Equal(0, RunChild(Scenario(NameOf(ChangeSettingsAndClose)), h))
        Assert.Equal(0, RunChild(Scenario(NameOf(SettingsRestored)), h))
    End Sub

    Public Shared Sub ChangeSettingsAndClose()
        Dim f = StartOffline()
        f.RadioButton3.Checked = True
        f.CheckBoxPDF.Checked = True
        f.Close()
        Assert.True(f.IsDisposed)
    End Sub

    Public Shared Sub SettingsRestored()
        Dim f = StartOffline()
        Assert.True(f.RadioButton3.Checked)
        Assert.True(f.CheckBoxPDF.Checked)
        Assert.True(JalraNix.My.MyProject.Forms.Dialog1.CheckBox1.Checked)
    End Sub

End Class
