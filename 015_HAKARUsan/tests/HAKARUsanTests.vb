Imports System.Reflection
Imports System.Windows.Forms
Imports HAKARUsan
Imports Xunit

Public Class HAKARUsanTests

#Region "Child-side helpers"

    Private Shared Function Scenario(name As String) As MethodInfo
        Return GetType(HAKARUsanTests).GetMethod(name)
    End Function

    ''' <summary>Starts Form1 as My.Application does (its default instance); the first-run notice is answered.</summary>
    Private Shared Function Start() As Form1
        Reset()
        Dim f As Form1 = HAKARUsan.My.MyProject.Forms.Form1
        f.Show()
        WaitFor(Function() f.Opacity > 0)
        Pump(300)
        Return f
    End Function

    Private Shared Function Dpi() As Single
        Using g = HAKARUsan.My.MyProject.Forms.Form1.CreateGraphics()
            Return g.DpiX
        End Using
    End Function

    Private Shared Sub Click(menu As ToolStripMenuItem)
        menu.PerformClick()
        Pump(100)
    End Sub

    Private Shared Sub Click(label As Label)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(label, {EventArgs.Empty})
        Pump(100)
    End Sub

#End Region

    <Fact>
    Public Sub ShowsItsSizeInTheChosenUnitAndCorner()
        Assert.Equal(0, RunChild(Scenario(NameOf(Units)), NewHome()))
    End Sub

    Public Shared Sub Units()
        Dim f = Start()
        Assert.Contains(Shown, Function(s) s.StartsWith("初期値起動時の確認事項"))
        Assert.Equal("縦 300 px" & vbCrLf & "横 500 px", f.Label1.Text)
        f.RadioButton_centi.Checked = True
        Assert.EndsWith("横 " & (500 * 2.54 / Dpi()).ToString("F3") & " cm", f.Label2.Text)
        f.RadioButton_inch4.Checked = True
        Assert.EndsWith("横 " & (500 / Dpi()).ToString("F3") & " in", f.Label2.Text)
        f.RadioButton_snJP.Checked = True
        Assert.EndsWith("横 " & (500 * 25.4 / Dpi() / (1000 / 33)).ToString("F3") & " 寸", f.Label2.Text)
        f.RadioButton_snWH.Checked = True
        Assert.EndsWith("横 " & (500 * 25.4 / Dpi() / (1000 / 26.4)).ToString("F3") & " 寸", f.Label2.Text)
        f.RadioButton_angle.Checked = True
        Assert.StartsWith("角度: " & (Math.Atan2(300, 500) * 180 / Math.PI).ToString("F6") & "°", f.Label2.Text)
        f.RadioButton_TL.Checked = True
        Assert.True(f.RadioButton_BR.Checked)
        f.RadioButton_TR.Checked = True
        Assert.True(f.RadioButton_BL.Checked)
    End Sub

    <Fact>
    Public Sub RulerKeepsItsOpacity()
        Assert.Equal(0, RunChild(Scenario(NameOf(Opacity)), NewHome()))
    End Sub

    Public Shared Sub Opacity()
        Assert.Equal(0.85, Start().Opacity, 2)
    End Sub

    <Fact>
    Public Sub CalibrationScalesThePhysicalUnits()
        Assert.Equal(0, RunChild(Scenario(NameOf(Calibration)), NewHome()))
    End Sub

    Public Shared Sub Calibration()
        Dim f = Start()
        f.RadioButton_centi.Checked = True
        Click(f.Label_Plus1000)
        Assert.Equal(2D, f.NumericUpDown1.Value)
        Assert.EndsWith("横 " & (500 * 2.54 / Dpi() / 2).ToString("F3") & " cm", f.Label2.Text)
        Click(f.Label_Plus1)
        Assert.Equal(2D, f.NumericUpDown2.Value)
        Assert.EndsWith("横 " & (500 * 2.54 / Dpi() / 4).ToString("F3") & " cm", f.Label2.Text)
        f.CheckBox_Extra.Checked = False
        Assert.EndsWith("横 " & (500 * 2.54 / Dpi()).ToString("F3") & " cm", f.Label2.Text)
        f.RadioButton_pixel.Checked = True
        f.CheckBox_Extra.Checked = True
        Assert.EndsWith("横 500.000 px", f.Label2.Text)
        f.CheckBox_pixelX.Checked = True
        Assert.EndsWith("横 125.000 px", f.Label2.Text)
        Click(f.Label_Reset1)
        Click(f.Label_Minus100)
        Click(f.Label_Minus10)
        Assert.Equal(0.89D, f.NumericUpDown1.Value)
        Click(f.Label_Minus1000)
        Assert.Equal(0.89D, f.NumericUpDown1.Value)
    End Sub

    <Fact>
    Public Sub RulerDrawsTheDiagonalAndTheScale()
        Assert.Equal(0, RunChild(Scenario(NameOf(Drawing)), NewHome()))
    End Sub

    ''' <summary>Dark pixels in row y of the form as drawn, and whether a pixel within 3 of (x, y) is red.</summary>
    Private Shared Function Drawn(f As Form1, y As Integer, x As Integer, ByRef red As Boolean) As Integer
        Using b As New Drawing.Bitmap(f.Width, f.Height)
            f.DrawToBitmap(b, New Drawing.Rectangle(0, 0, f.Width, f.Height))
            red = Enumerable.Range(Math.Max(0, x - 3), 7).Any(Function(i) i < f.Width AndAlso b.GetPixel(i, y).R > 200 AndAlso b.GetPixel(i, y).G < 60)
            Return Enumerable.Range(0, f.Width).Count(Function(i) b.GetPixel(i, y).GetBrightness() < 0.2)
        End Using
    End Function

    Public Shared Sub Drawing()
        Dim f = Start()
        Dim red As Boolean
        ' Ticks every 10 px along the top, 5 to 30 px long; the diagonal from the top-right corner.
        Assert.Equal(50, Drawn(f, 2, 497, red))
        Assert.True(red)
        Assert.Equal(25, Drawn(f, 12, 0, red))
        f.RadioButton_TL.Checked = True
        Drawn(f, 2, 3, red)
        Assert.True(red)
        f.CheckBox_Scale.Checked = False
        Assert.Equal(0, Drawn(f, 2, 0, red))
    End Sub

    <Fact>
    Public Sub PresetsSetTheSize()
        Assert.Equal(0, RunChild(Scenario(NameOf(Presets)), NewHome()))
    End Sub

    Public Shared Sub Presets()
        Dim f = Start()
        Click(f.Label_VGA)
        Assert.Equal(New Drawing.Size(640, 480), f.Size)
        Assert.Equal("縦 480 px" & vbCrLf & "横 640 px", f.Label1.Text)
        Click(f.ToolStripMenuItem_SizeXGA)
        Assert.Equal(New Drawing.Size(1024, 768), f.Size)
        Click(f.Label_WXGA)
        Assert.Equal(New Drawing.Size(1280, 800), f.Size)
        Click(f.ToolStripMenuItem_SizeInit)
        Assert.Equal(New Drawing.Size(500, 300), f.Size)
        f.ComboBox1.SelectedIndex = 2
        Assert.Equal(New Drawing.Size(640, 360), f.Size)
        f.ComboBox3.SelectedIndex = 3
        Dim mm = Function(v As Double) CInt(v * Dpi() / 25.4)
        Assert.Equal(New Drawing.Size(mm(100), mm(148)), f.Size)
        f.ComboBox2.SelectedIndex = 7
        Assert.Contains(Shown, Function(s) s.Contains("画面サイズの制約"))
        Assert.Equal(New Drawing.Size(mm(297), mm(210)), f.Size)
        f.ComboBox4.SelectedIndex = 4
        Assert.Equal(New Drawing.Size(CInt(11 * Dpi()), CInt(8.5 * Dpi())), f.Size)
    End Sub

    <Fact>
    Public Sub EdgesGrowShrinkMoveSwapAndCentre()
        Assert.Equal(0, RunChild(Scenario(NameOf(Edges)), NewHome()))
    End Sub

    Public Shared Sub Edges()
        Dim f = Start()
        f.Location = New Drawing.Point(100, 100)
        Click(f.Label_upT)
        Assert.Equal(New Drawing.Rectangle(100, 99, 500, 301), f.Bounds)
        Click(f.Label_dnL)
        Assert.Equal(New Drawing.Rectangle(101, 99, 499, 301), f.Bounds)
        Click(f.Label_upR)
        Click(f.Label_dnB)
        Assert.Equal(New Drawing.Rectangle(101, 99, 500, 300), f.Bounds)
        Click(f.Label_mvBR)
        Assert.Equal(New Drawing.Point(102, 100), f.Location)
        Click(f.Label_Change)
        Assert.Equal(New Drawing.Size(300, 500), f.Size)
        Answer(DialogResult.Yes, DialogResult.No)
        Click(f.Label_Center)
        Assert.Equal(New Drawing.Point(CInt(Screen.PrimaryScreen.WorkingArea.Width / 2 - 150), CInt(Screen.PrimaryScreen.WorkingArea.Height / 2 - 250)), f.Location)
        f.CheckBox_Center.Checked = True
        Assert.Equal(New Drawing.Point(1280 \ 2 - 150, 1024 \ 2 - 250), f.Location)
        Assert.False(f.Label_Center.Enabled)
    End Sub

    <Fact>
    Public Sub ContextMenuSwitchesStateAppearanceCopiesAndExits()
        Assert.Equal(0, RunChild(Scenario(NameOf(ContextMenu)), NewHome()))
    End Sub

    Public Shared Sub ContextMenu()
        Dim f = Start()
        Click(f.ToolStripMenuItem_OuterFrame)
        Assert.Equal(FormBorderStyle.Sizable, f.FormBorderStyle)
        Click(f.ToolStripMenuItem_OuterFrame)
        Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
        Click(f.ToolStripMenuItem_Scale)
        Assert.False(f.CheckBox_Scale.Checked)
        Click(f.ToolStripMenuItem_Location)
        Assert.True(f.CheckBox_Location.Checked)
        Click(f.ToolStripMenuItem_Setting1)
        Assert.True(f.TableLayoutPanel_Settings.Visible)
        ' Without a window manager (Xvfb) the window state itself does not change; what the items set does.
        Click(f.ToolStripMenuItem_Maximize)
        Assert.Equal(FormBorderStyle.None, f.FormBorderStyle)
        Assert.Equal({"0", "0", "500", "300"}, f.settei.Take(4))
        f.Size = New Drawing.Size(700, 400)
        Click(f.ToolStripMenuItem_Normalize)
        Assert.Equal(New Drawing.Size(500, 300), f.Size)
        Click(f.ToolStripMenuItem_Minimize)
        Click(f.ToolStripMenuItem_Copy)
        Assert.StartsWith("縦 300.000 px", Clipboard.GetText())
        Assert.Contains("対角線: 583.095 px", Clipboard.GetText())
        Dim splash As Boolean = False
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub() splash = splash OrElse Application.OpenForms.OfType(Of SplashScreen1)().Any(Function(s) s.Visible AndAlso s.Label1.Visible)
        watch.Start()
        Click(f.ToolStripMenuItem_EXIT)
        Assert.True(f.IsDisposed)
        Assert.True(splash)
    End Sub

    <Fact>
    Public Sub CtrlCOnTheRulerCopiesTheMeasurement()
        Assert.Equal(0, RunChild(Scenario(NameOf(CtrlC)), NewHome()))
    End Sub

    ''' <summary>A click on the ruler and Ctrl+C from the X keyboard (xdotool), 300 ms apart, in the form's own message
    ''' loop (Application.Run, as the program runs it): only that loop hands typed keys to PreviewKeyDown.</summary>
    Public Shared Sub CtrlC()
        Dim f = Start()
        Clipboard.SetText("-")
        Dim steps As New Queue(Of String)({"mousemove 100 60 click 1", "key ctrl+c"})
        Dim copied As String = Nothing
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   If steps.Count > 0 Then Process.Start("xdotool", steps.Dequeue()).WaitForExit() : Return
                                   t.Stop()
                                   copied = Clipboard.GetText()
                                   f.Close()
                               End Sub
            t.Start()
            Application.Run(f)
        End Using
        Assert.StartsWith("縦 300.000 px", copied)
    End Sub

    <Fact>
    Public Sub LocationAndSizeSubmenusMoveAndResize()
        Assert.Equal(0, RunChild(Scenario(NameOf(Submenus)), NewHome()))
    End Sub

    Public Shared Sub Submenus()
        Dim f = Start()
        Click(f.ToolStripMenuItem_LE3)
        Assert.Equal(New Drawing.Point(1280 - 500, 1024 - 300), f.Location)
        Click(f.ToolStripMenuItem_LCU)
        Click(f.ToolStripMenuItem_LCL)
        Assert.Equal(New Drawing.Point(770, 714), f.Location)
        Click(f.ToolStripMenuItem_LE1)
        Assert.Equal(New Drawing.Point(0, 0), f.Location)
        Click(f.ToolStripMenuItem_LSC)
        Assert.Equal(New Drawing.Point(390, 362), f.Location)
        Click(f.ToolStripMenuItem_MEV)
        Click(f.ToolStripMenuItem_MRH)
        Assert.Equal(New Drawing.Size(490, 350), f.Size)
        Click(f.ToolStripMenuItem_MZS)
        Assert.Equal(New Drawing.Size(350, 490), f.Size)
    End Sub

    <Fact>
    Public Sub TaskbarToggleAndTrayIcon()
        Assert.Equal(0, RunChild(Scenario(NameOf(TaskbarAndTray)), NewHome()))
    End Sub

    Public Shared Sub TaskbarAndTray()
        Dim f = Start()
        Dim before As Boolean = f.ShowInTaskbar
        Click(f.ToolStripMenuItem_TSKB)
        Assert.NotEqual(before, f.ShowInTaskbar)
        Assert.True(f.Visible)
        ' The tray icon brings back the ruler that 最小化（非表示） hid.
        f.Visible = False
        Dim tray As MethodInfo = GetType(Form1).GetMethod("NotifyIcon1_MouseDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        tray.Invoke(f, {f.NotifyIcon1, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Pump(200)
        Assert.True(f.Visible)
        Assert.True(f.TopMost)
        Assert.Equal(New Drawing.Size(500, 300), f.Size)
    End Sub

    <Fact>
    Public Sub TargetSelectionStartsFollowingTheNextWindow()
        Assert.Equal(0, RunChild(Scenario(NameOf(TargetSelection)), NewHome()))
    End Sub

    Public Shared Sub TargetSelection()
        Dim f = Start()
        Dim timer As Timer = CType(GetType(Form1).GetField("_TimerAttatch", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), Timer)
        Answer(DialogResult.Cancel, DialogResult.OK)
        Click(f.ToolStripMenuItem_TaisyouSentaku)
        Assert.Contains(Shown, Function(s) s.StartsWith("対象選択のキャンセル"))
        Assert.False(timer.Enabled)
        Answer(DialogResult.No)
        Click(f.ToolStripMenuItem_TaisyouSentaku)
        Assert.True(timer.Enabled)
        Assert.Equal(100, timer.Interval)
        ' The Windows-DLL stand-in has no foreground window to follow: each tick leaves the ruler as it is.
        Pump(400)
        Assert.Equal(New Drawing.Size(500, 300), f.Size)
    End Sub

    <Fact>
    Public Sub ConversionTableShowsTheSizeInEveryUnit()
        Assert.Equal(0, RunChild(Scenario(NameOf(ConversionTable)), NewHome()))
    End Sub

    Public Shared Sub ConversionTable()
        Dim f = Start()
        Click(f.換算表ToolStripMenuItem)
        Dim t As Form2 = HAKARUsan.My.MyProject.Forms.Form2
        Assert.True(t.Visible)
        Assert.True(f.F2Available)
        Assert.Equal(6, t.DataGridView1.Rows.Count)
        Assert.Equal("500.000", t.DataGridView1.Rows(0).Cells(2).Value)
        Assert.Equal((500 * 2.54 / Dpi()).ToString("F3"), t.DataGridView1.Rows(1).Cells(2).Value)
        Assert.Equal((300 / Dpi()).ToString("F3"), t.DataGridView1.Rows(2).Cells(1).Value)
        Assert.Equal("True", f.settei(17))
        t.Close()
        Assert.False(f.F2Available)
        Assert.Equal("False", f.settei(17))
    End Sub

    <Fact>
    Public Sub ExitsWithTheConversionTableOpen()
        Assert.Equal(0, RunChild(Scenario(NameOf(ExitWithTable)), NewHome()))
    End Sub

    Public Shared Sub ExitWithTable()
        Dim f = Start()
        Click(f.換算表ToolStripMenuItem)
        Click(f.ToolStripMenuItem_EXIT)
        Assert.Empty(Application.OpenForms)
        ' The closing table leaves the closed ruler alone: no new default Form1 is made.
        Assert.Same(f, HAKARUsan.My.MyProject.Forms.m_Form1)
        Assert.Equal("True", f.settei(17))
    End Sub

    <Fact>
    Public Sub SettingsAreKeptBetweenRuns()
        Dim h As String = NewHome()
        Assert.Equal(0, RunChild(Scenario(NameOf(ChangeSettingsAndClose)), h))
        Assert.Equal(0, RunChild(Scenario(NameOf(SettingsRestored)), h))
    End Sub

    Public Shared Sub ChangeSettingsAndClose()
        Dim f = Start()
        f.RadioButton_centi.Checked = True
        f.NumericUpDown1.Value = 1.5D
        Click(f.Label_VGA)
        f.Location = New Drawing.Point(20, 30)
        Click(f.換算表ToolStripMenuItem)
        f.Close()
        Assert.True(f.IsDisposed)
    End Sub

    Public Shared Sub SettingsRestored()
        Dim f = Start()
        Assert.DoesNotContain(Shown, Function(s) s.StartsWith("初期値起動時の確認事項"))
        Assert.True(f.RadioButton_centi.Checked)
        Assert.Equal(1.5D, f.NumericUpDown1.Value)
        Assert.Equal(New Drawing.Rectangle(20, 30, 640, 480), f.Bounds)
        Assert.True(HAKARUsan.My.MyProject.Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub RulerComesBackFromTheRestoredTable()
        Dim h As String = NewHome()
        Assert.Equal(0, RunChild(Scenario(NameOf(ChangeSettingsAndClose)), h))
        Assert.Equal(0, RunChild(Scenario(NameOf(RulerFromTheTable)), h))
    End Sub

    Public Shared Sub RulerFromTheTable()
        Dim f = Start()
        ' (600, 450) lies in the ruler's saved bounds, clear of the table; with no window there the screen is black.
        Dim onScreen As Func(Of Boolean) = Function()
                                               Using b As New Drawing.Bitmap(1, 1), g = Graphics.FromImage(b)
                                                   g.CopyFromScreen(600, 450, 0, 0, New Drawing.Size(1, 1))
                                                   Return b.GetPixel(0, 0).ToArgb() <> Color.Black.ToArgb()
                                               End Using
                                           End Function
        Assert.False(f.Visible OrElse onScreen())
        HAKARUsan.My.MyProject.Forms.Form2.Button_Teigi.PerformClick()
        Pump(200)
        Assert.True(f.Visible AndAlso onScreen())
        Assert.Equal(New Drawing.Rectangle(20, 30, 640, 480), f.Bounds)
    End Sub

End Class
