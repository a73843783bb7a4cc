Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports CallaLin
Imports Xunit

Public Class CallaLinTests

    Private Shared ReadOnly Forms As CallaLin.My.MyProject.MyForms = CallaLin.My.MyProject.Forms

    Shared Sub New()
        ' Under Mono, mouse messages still queued for a form disposed by an earlier test raise
        ' ObjectDisposedException; without a handler Mono answers that with Application.Exit.
        AddHandler Application.ThreadException, Sub(sender, e) Console.WriteLine(e.Exception.Message)
    End Sub

    ''' <summary>Starts Form1 as the program's default instance, as My.Application does, with no settings file.</summary>
    Private Shared Function Started() As Form1
        ' The program's settings folder: AppData\Company\Product of the program's own assembly.
        Dim asm = GetType(Form1).Assembly
        Dim cfg = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
                               asm.GetCustomAttribute(Of AssemblyCompanyAttribute)().Company, asm.GetCustomAttribute(Of AssemblyProductAttribute)().Product)
        Forms.Form1 = Nothing
        If Directory.Exists(cfg) Then Directory.Delete(cfg, True)
        Dim f = ShowForm(Forms.Form1)
        Pump(200)
        Return f
    End Function

    ''' <summary>Raises a control's event the way Windows Forms does, through its protected On... method.</summary>
    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public,
                                   Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    <DllImport("libX11.so.6")> Private Shared Function XOpenDisplay(name As IntPtr) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XStringToKeysym(name As String) As IntPtr
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XKeysymToKeycode(display As IntPtr, keysym As IntPtr) As Byte
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XSendEvent(display As IntPtr, window As IntPtr, propagate As Boolean, mask As IntPtr, ev As Long()) As Integer
    End Function
    <DllImport("libX11.so.6")> Private Shared Function XCloseDisplay(display As IntPtr) As Integer
    End Function

    ''' <summary>Types on the X display, as the keyboard does, to the overlay's window: the keys (X names such as
    ''' "Control_L", "r", "F2") are pressed in order and released in reverse. Mono hands them to the focused control.
    ''' (Mono's SendKeys sends nothing without a window manager's active window, and types F2 as "q".)</summary>
    Private Shared Sub Key(f As Form1, ParamArray keys As String())
        Dim d = XOpenDisplay(IntPtr.Zero)
        For Each type In {2, 3}
            For Each k In If(type = 2, keys, keys.Reverse())
                ' An XEvent holding an XKeyEvent: type (KeyPress 2, KeyRelease 3), ..., window, ..., state | keycode << 32, same_screen.
                Dim ev(23) As Long
                ev(0) = type : ev(4) = f.Handle.ToInt64() : ev(10) = CLng(XKeysymToKeycode(d, XStringToKeysym(k))) << 32 : ev(11) = 1
                XSendEvent(d, f.Handle, False, IntPtr.Zero, ev)
            Next
        Next
        XCloseDisplay(d)
    End Sub

    ''' <summary>Runs the steps, 300 ms apart, in the form's own message loop (Application.Run, as the program runs it):
    ''' only that loop hands typed keys to PreviewKeyDown, which DoEvents skips. Then the form is closed.</summary>
    Private Shared Sub InLoop(f As Form, ParamArray steps As Action())
        Dim fault As Exception = Nothing
        Dim i = 0
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   Try
                                       If i < steps.Length Then i += 1 : steps(i - 1)() : Return
                                   Catch ex As Exception
                                       fault = ex
                                   End Try
                                   t.Stop()
                                   f.Close()
                               End Sub
            t.Start()
            Application.Run(f)
        End Using
        If fault IsNot Nothing Then Throw fault
    End Sub

    Private Shared Function InRegion(f As Form1, screenPt As Point) As Boolean
        Using g = f.CreateGraphics()
            ' The region is measured from the window's corner: the picture box plus the border and title bar.
            Dim p = f.PictureBox1.PointToClient(screenPt)
            Dim bw = (f.Width - f.PictureBox1.Width) \ 2
            Return f.Region.IsVisible(New Point(p.X + bw, p.Y + bw + f.Panel_TitleBar.Height), g)
        End Using
    End Function

    <Fact>
    Public Sub FrameIsCutOutAroundThePointerAndFollowsIt()
        Using f = Started()
            Assert.Equal(New Size(800, 300), New Size(f.chou, f.tann))
            Cursor.Position = New Point(400, 350)
            Assert.True(WaitFor(Function() f.curr = New Point(400, 350)))
            Pump(100)
            Assert.False(InRegion(f, New Point(400, 350)))
            Assert.False(InRegion(f, New Point(400 + 390, 350)))
            Assert.True(InRegion(f, New Point(400, 350 + 160)))
            Assert.True(InRegion(f, New Point(400 + 410, 350)))
        End Using
    End Sub

    <Fact>
    Public Sub MenuSetsColoursShapeAndFrameSize()
        Using f = Started()
            f.ToolStripMenuItem_CRD.PerformClick()
            Assert.Equal(Color.Red.ToArgb(), f.PictureBox1.BackColor.ToArgb())
            Dim op = f.Opacity
            f.ToolStripMenuItem_Brighter.PerformClick()
            Assert.True(f.Opacity < op)
            f.ToolStripMenuItem_WSE.PerformClick()
            Assert.True(f.elsw)
            f.ToolStripMenuItem_WS3.PerformClick()
            Assert.Equal(3, f.wdct)
            f.ToolStripMenuItem_WEV.PerformClick()
            Assert.Equal(350, f.tann)
            f.ToolStripMenuItem_WZM.PerformClick()
            Assert.Equal(New Size(20, 20), New Size(f.chou, f.tann))
            f.ToolStripMenuItem_WRH.PerformClick()
            Assert.Contains(Shown, Function(s) s.Contains("窓枠・大きさの変更は失敗しました"))
            Assert.Equal(20, f.chou)
            f.chou = 25
            f.ToolStripMenuItem_WindowReduce10.PerformClick()
            Assert.Equal(20, f.chou)
            f.ToolStripMenuItem_WMX.PerformClick()
            Assert.Equal(f.Width, f.chou)
            Dim y = f.Location.Y
            f.ToolStripMenuItem_LCD.PerformClick()
            Assert.Equal(y + 10, f.Location.Y)
            f.ToolStripMenuItem_FLFx.PerformClick()
            Assert.False(f.tmsw)
            Assert.False(f.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub KeysTypedOnTheClickedOverlaySwitchShapeColoursAndSize()
        Using f = Started()
            Raise(f.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Raise(f.PictureBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            InLoop(f, Sub() Key(f, "F1"), Sub() Assert.True(f.elsw),
                   Sub() Key(f, "Control_L", "r"), Sub() Assert.Equal(Color.Red.ToArgb(), f.PictureBox1.BackColor.ToArgb()),
                   Sub() Key(f, "Alt_L", "b"), Sub() Assert.Equal(Color.Blue.ToArgb(), f.wdcl.ToArgb()),
                   Sub() Key(f, "F6"), Sub() Assert.Equal(New Size(800, 300), New Size(f.chou, f.tann)),
                   Sub() Key(f, "F2"), Sub() Assert.False(f.wdsw),
                   Sub() Key(f, "space"), Sub() Assert.False(f.tmsw),
                   Sub() Key(f, "Return"), Sub() Assert.NotNull(f.PictureBox1.BackgroundImage))
        End Using
    End Sub

    <Fact>
    Public Sub DoubleClickStartsTheDemoAndDragMovesTheWindow()
        Using f = Started()
            Raise(f.PictureBox1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0))
            Assert.True(f.dmsw)
            Dim loc = f.Location
            Raise(f.PictureBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            Raise(f.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 15, 0))
            Raise(f.PictureBox1, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 30, 15, 0))
            Assert.Equal(New Point(loc.X + 20, loc.Y + 5), f.Location)
            Raise(f.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 60, 60, 0))
            Assert.Equal(New Point(loc.X + 20, loc.Y + 5), f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub TitleBarButtonsAndTrayIconRestoreTheWindow()
        Using f = Started()
            Answer(DialogResult.OK)
            Raise(f.Label_ControlMinimize, "OnClick", EventArgs.Empty)
            Assert.False(f.Visible)
            Dim tray = GetType(Form1).GetMethod("NotifyIcon1_MouseDown", BindingFlags.Instance Or BindingFlags.NonPublic)
            tray.Invoke(f, {f.NotifyIcon1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SimplePanelMovesTheFrameAndEscapeUndoes()
        Dim f = Started()
        f.ToolStripMenuItem_FLFx.PerformClick()
        Dim f2 = ShowForm(Forms.Form2)
        Pump(200)
        f2.Location = New Point(100, 120)
        f2.Size = New Size(300, 200)
        Pump(100)
        Assert.Equal(New Size(300, 200), New Size(f.chou, f.tann))
        Assert.Equal(New Point(250, 220), f.curr)
        Raise(f2.Label1, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Escape))
        Assert.True(WaitFor(Function() f2.IsDisposed))
        Assert.Equal(New Size(800, 300), New Size(f.chou, f.tann))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub OptionsOkAppliesFrameSizeShapeAndOpacity()
        Dim f = Started()
        Dim o = ShowForm(Forms.FormOptions)
        Pump(200)
        Assert.Equal(3, o.TabControl1.TabPages.Count)
        o.NumericUpDown_WW.Value = 500
        o.NumericUpDown_WH.Value = 200
        o.RadioButton6.Checked = True
        o.NumericUpDown_A.Value = 50
        o.ButtonOK.PerformClick()
        Assert.Equal(New Size(500, 200), New Size(f.chou, f.tann))
        Assert.False(f.elsw)
        Assert.Equal(2, f.wdct)
        Assert.Equal(0.5, f.optOPACITY)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub LinkingAllThreeColoursLetsRedDownOnlyUntilTheLowestReachesZero()
        Dim f = Started()
        Dim o = ShowForm(Forms.FormOptions)
        ' R highest, B in the middle, G lowest: R may fall by 150 at most, to the R-G gap of 50.
        o.NumericUpDown_R.Value = 200
        o.NumericUpDown_G.Value = 150
        o.NumericUpDown_B.Value = 180
        o.Button_ColorTrackSync.PerformClick()
        Assert.Equal(50D, o.NumericUpDown_R.Minimum)
        o.ButtonCancel.PerformClick()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub OptionsShowAndApplyHoleOrDrawnFrame()
        Dim f = Started()
        f.ToolStripMenuItem_OpCL.PerformClick()
        Assert.True(WaitFor(Function() f.PictureBox1.BackgroundImage IsNot Nothing))
        Dim o = ShowForm(Forms.FormOptions)
        Assert.True(o.RadioButton15.Checked)
        o.RadioButton16.Checked = True
        o.ButtonOK.PerformClick()
        Assert.False(f.dmsw)
        Assert.Null(f.PictureBox1.BackgroundImage)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub OptionsOkWithHoleUnderFollowCautionsAndReturns()
        Assert.Equal(0, RunScenario(GetType(CallaLinTests).FullName, NameOf(HoleUnderFollowScenario), 30000))
    End Sub

    ''' <summary>Under 追尾 with 図示, 設定画面 → 穴あき → OK; exits 0 when the caution was shown and the dialog has returned.</summary>
    Public Shared Sub HoleUnderFollowScenario()
        Dim f = Started()
        f.ToolStripMenuItem_OpCL.PerformClick()
        Dim ok As New Timer With {.Interval = 100}
        AddHandler ok.Tick, Sub()
                                Dim o = Application.OpenForms.OfType(Of FormOptions)().FirstOrDefault(Function(x) x.Visible)
                                If o Is Nothing Then Return
                                ok.Stop()
                                o.RadioButton16.Checked = True
                                o.ButtonOK.PerformClick()
                            End Sub
        ok.Start()
        f.ToolStripMenuItem_Settings.PerformClick()
        Environment.Exit(If(Shown.Any(Function(s) s.Contains("［追尾］中のご注意")), 0, 1))
    End Sub

    <Fact>
    Public Sub OptionsRefuseOpacityBelowTwentyPercent()
        Dim f = Started()
        Dim o = ShowForm(Forms.FormOptions)
        Pump(200)
        o.NumericUpDown_WW.Value = 500
        o.NumericUpDown_A.Value = 10
        o.ButtonOK.PerformClick()
        Assert.Contains(Shown, Function(s) s.Contains("透明度の安全対策"))
        Assert.Equal(800, f.chou)
        o.ButtonCancel.PerformClick()
        Assert.True(o.IsDisposed)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub TargetSelectionCancelsOrWaitsForTheClickedWindow()
        Dim f = Started()
        Dim o = ShowForm(Forms.FormOptions)
        o.TabControl1.SelectedIndex = 1
        Pump(200)
        Answer(DialogResult.Cancel, DialogResult.OK)
        o.ButtonWindow.PerformClick()
        Assert.Contains(Shown, Function(s) s.Contains("対象選択のキャンセル"))
        Assert.Equal(1.0, o.Opacity)
        Answer(DialogResult.Yes)
        o.ButtonWindow.PerformClick()
        Assert.Equal(0.0, o.Opacity)
        o.Close()
        f.Dispose()
    End Sub

    <Fact>
    Public Sub WebPageMenuOpensTheDescriptionInTheBrowser()
        Dim site = Path.Combine(Path.GetTempPath(), "callalin-web")
        Directory.CreateDirectory(Path.Combine(site, "www.yahoo.com"))
        Dim log = Environment.GetEnvironmentVariable("STUB_LOG")
        Dim before = If(File.Exists(log), File.ReadAllText(log).Length, 0)
        Using web As New WebStandIn(site)
            Dim f = Started()
            f.ToolStripMenuItem_WebAccess.PerformClick()
            Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).Substring(before).Contains("CallaLin_Detail.html")))
            f.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub SettingsAreKeptBetweenRuns()
        Dim f = Started()
        f.ToolStripMenuItem_WS2.PerformClick()
        f.ToolStripMenuItem_CGR.PerformClick()
        f.ToolStripMenuItem_WEH.PerformClick()
        f.Close()
        Forms.Form1 = Nothing
        Dim g = ShowForm(Forms.Form1)
        Assert.Equal(2, g.wdct)
        Assert.Equal(850, g.chou)
        Assert.Equal(Color.Green.ToArgb(), g.PictureBox1.BackColor.ToArgb())
        g.Dispose()
    End Sub

End Class
