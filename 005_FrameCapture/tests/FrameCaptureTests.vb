Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports FrameCapture
Imports Xunit

Public Class FrameCaptureTests

    Private Shared ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "Frame Capture")
    Private Shared ReadOnly SaveDir As String = Path.Combine(Path.GetTempPath(), "fc-tests")

    ''' <summary>Writes the values that the installer writes for a new user's trial; the serial carries the install date.</summary>
    Public Shared Sub Install()
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Directory.CreateDirectory(DataDir)
        Dim instDate As String = Directory.GetCreationTime(DataDir).ToString()
        Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\Frame Capture", False)
        Using key = Registry.CurrentUser.CreateSubKey("Software\brabetro\Frame Capture")
            key.SetValue("00_Installed AppPath", Path.Combine(Application.StartupPath, "Frame Capture.exe"))
            key.SetValue("01_Installed Date", instDate)
            key.SetValue("02_Serial Number", "【 Frame Capture_" & instDate & "-ABCDEFGH 】")
            key.SetValue("99_Condition", "Trial")
        End Using
        If Directory.Exists(SaveDir) Then Directory.Delete(SaveDir, True)
        Directory.CreateDirectory(SaveDir)
        Settings.Instance = New Settings()
    End Sub

    Private Shared Function Started(Optional install As Boolean = True) As Form1
        If install Then FrameCaptureTests.Install()
        Global.FrameCapture.My.MyProject.Forms.Form1 = Nothing
        Dim f As Form1 = Global.FrameCapture.My.MyProject.Forms.Form1
        ShowForm(f)
        ' The licence check in Shown has run once it has stored the serial in the binary value.
        Assert.True(WaitFor(Function() Registry.CurrentUser.OpenSubKey("Software\brabetro\Frame Capture").GetValue("") IsNot Nothing), String.Join(" | ", Shown))
        Return f
    End Function

    ''' <summary>Points the save fields at the test folder: name "shot", 3 digits from 7, PNG.</summary>
    Private Shared Sub SaveTo(f As Form1)
        f.LabelFolderPath1.Text = SaveDir
        f.TextBoxFileName1.Text = "shot"
        f.NumericUpDownKeta1.Value = 3
        f.TextBoxNumbering1.Text = "007"
        f.RB_png1.Checked = True
    End Sub

    <Fact>
    Public Sub StartsBehindTheLicenceCheckAsATrial()
        Using f = Started()
            Assert.True(f.Visible)
            Assert.Empty(Shown)
            Using key = Registry.CurrentUser.OpenSubKey("Software\brabetro\Frame Capture")
                Assert.Equal("Trial", key.GetValue("99_Condition"))
            End Using
            Assert.Equal(f.TextBoxFileName1.Text, f.TextBoxFileName4.Text)
            Assert.Equal("横" & f.PictureBox1.Width & "x縦" & f.PictureBox1.Height, f.LabelSize1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShutterSavesThePixelsOfTheFramedArea()
        Using f = Started()
            SaveTo(f)
            f.optCHKas = True
            Dim r As New Rectangle(f.PictureBox1.PointToScreen(Point.Empty), f.PictureBox1.ClientSize)
            Using under As New Form With {.FormBorderStyle = FormBorderStyle.None, .BackColor = Color.FromArgb(200, 30, 60), .StartPosition = FormStartPosition.Manual, .ShowInTaskbar = False}
                under.Bounds = Rectangle.Inflate(r, 20, 20)
                under.Show()
                f.BringToFront()
                Pump(500)
                Dim expected As New Bitmap(r.Width, r.Height)
                Using g = Graphics.FromImage(expected)
                    g.CopyFromScreen(r.Location, Point.Empty, r.Size)
                End Using
                f.ButtonShutter1.PerformClick()
                Dim file = Path.Combine(SaveDir, "shot007.png")
                Assert.True(IO.File.Exists(file))
                Assert.Equal("008", f.TextBoxNumbering1.Text)
                Using saved As New Bitmap(file)
                    Assert.Equal(r.Size, saved.Size)
                    Assert.Equal(Color.FromArgb(200, 30, 60).ToArgb(), saved.GetPixel(r.Width \ 2, r.Height \ 2).ToArgb())
                    ' Before the shot the screen there shows the frame's own inside, not the window under it.
                    Assert.NotEqual(expected.GetPixel(r.Width \ 2, r.Height \ 2).ToArgb(), saved.GetPixel(r.Width \ 2, r.Height \ 2).ToArgb())
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>Runs the action on the first visible form of type T once it opens (for modal dialogs).</summary>
    Private Shared Sub WhenShown(Of T As Form)(action As Action(Of T))
        Dim tm As New Timer With {.Interval = 100}
        AddHandler tm.Tick, Sub()
                                Dim d = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                If d Is Nothing Then Return
                                tm.Stop()
                                action(d)
                            End Sub
        tm.Start()
    End Sub

    ''' <summary>Clicks a control as the mouse does (PerformClick skips the focus-less ButtonEx).</summary>
    Private Shared Sub ClickOn(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Dialog() As DialogPicture
        Return Global.FrameCapture.My.MyProject.Forms.DialogPicture
    End Function

    ''' <summary>Picks an adjustment in the preview's list as the user does (SelectionChangeCommitted).</summary>
    Private Shared Sub Adjust(d As DialogPicture, index As Integer)
        d.ComboBoxAdjust.SelectedIndex = index
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(d.ComboBoxAdjust, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ShotWithoutAutoSaveShowsThePreviewAndItsSaveButtonSavesIt()
        Using f = Started()
            SaveTo(f)
            f.ButtonShutter1.PerformClick()
            Assert.True(WaitFor(Function() f.DiagPicIsDisplayed AndAlso Dialog().Visible))
            Assert.Equal(f.PictureBox1.ClientSize, Dialog().PictureBox1.Image.Size)
            Assert.Equal("shot007", Dialog().TextBoxFileName.Text)
            Assert.False(IO.File.Exists(Path.Combine(SaveDir, "shot007.png")))
            Dialog().ButtonSave.PerformClick()
            Assert.True(IO.File.Exists(Path.Combine(SaveDir, "shot007.png")))
            Assert.Equal("shot008", Dialog().TextBoxFileName.Text)
            Dialog().Close()
            Assert.False(f.DiagPicIsDisplayed)
        End Using
    End Sub

    <Fact>
    Public Sub EachFormatIsWrittenInItsOwnEncoding()
        Using f = Started()
            SaveTo(f)
            f.optCHKas = True
            Dim formats = {ImageFormat.Bmp, ImageFormat.Gif, ImageFormat.Jpeg, ImageFormat.Png, ImageFormat.Tiff}
            Dim buttons = {f.RB_bmp2, f.RB_gif3, f.RB_jpg4, f.RB_png1, f.RB_tif2}
            Dim exts = {".bmp", ".gif", ".jpg", ".png", ".tif"}
            For i = 0 To 4
                buttons(i).Checked = True
                Assert.Equal(i, Dialog().ComboBoxKAKUCHO.SelectedIndex)
                f.Shutter_proc()
                Dim file = Path.Combine(SaveDir, "shot" & (7 + i).ToString("000") & exts(i))
                Using img = Image.FromFile(file)
                    Assert.Equal(formats(i).Guid, img.RawFormat.Guid)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AFixedNameAsksBeforeOverwriting()
        Using f = Started()
            SaveTo(f)
            f.NumericUpDownKeta1.Value = 0
            f.optCHKas = True
            Dim file = Path.Combine(SaveDir, "shot.png")
            IO.File.WriteAllText(file, "old")
            Answer(DialogResult.Yes)
            f.Shutter_proc()
            Assert.Contains("上書きしてよろしいですか", Shown(0))
            Using img = Image.FromFile(file)
                Assert.Equal(f.PictureBox1.ClientSize, img.Size)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TheSelfTimerCountsDownThenShoots()
        Using f = Started()
            f.NumericUpDownSec1.Value = 2
            ClickOn(f.ButtonExTimer1)
            Assert.Equal("2", f.ButtonExTimer1.Text)
            Assert.Equal("STOP", f.ButtonShutter1.Text)
            Assert.False(f.ITsw)
            Assert.True(WaitFor(Function() f.ITsw, 5000))
            Assert.Equal("Timer", f.ButtonExTimer1.Text)
            Assert.True(WaitFor(Function() Dialog().Visible))
        End Using
    End Sub

    <Fact>
    Public Sub ABurstTakesTheSetNumberOfShotsThenShowsThePreview()
        Using f = Started()
            f.optCHKbs = True
            f.optNUMbsC = 3
            f.BurstTimer.Interval = 200
            f.ButtonShutter1.PerformClick()
            Assert.False(f.DiagPicIsDisplayed)
            Assert.True(WaitFor(Function() f.ITL = 2 AndAlso f.DiagPicIsDisplayed, 5000))
            Assert.True(WaitFor(Function() Not f.BurstTimer.Enabled, 3000))
            Assert.Equal("連続撮影", f.ButtonShutter1.Text)
            Assert.Equal("3 / 3", Dialog().LabelITP.Text)
            Dialog().ButtonBack.PerformClick()
            Assert.Equal(1, Dialog().ITP)
            Assert.True(Dialog().ButtonFore.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TheFourFacesShareTheSaveFolderAndFullScreenShotsTheWholeScreen()
        Using f = Started()
            f.LabelFolderPath3.Text = SaveDir
            Assert.Equal(SaveDir, f.LabelFolderPath1.Text)
            Assert.Equal(SaveDir, f.LabelFolderPath4.Text)
            f.CheckBoxFullScreen2.Checked = True
            Assert.True(f.CheckBoxFullScreen1.Checked)
            Dim scr = Screen.PrimaryScreen.Bounds.Size
            Assert.Equal("横" & scr.Width & "x縦" & scr.Height, f.LabelSize1.Text)
            f.Shutter_proc()
            Assert.Equal(scr, f.ImgSzTbl(f.ITL))
        End Using
    End Sub

    <Fact>
    Public Sub TheChosenCursorIsDrawnIntoAFullScreenShot()
        Using f = Started()
            WhenShown(Of DialogCursors)(Sub(d)
                                            d.RadioButton5.Checked = True
                                            GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(d.RadioButton5, {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
                                        End Sub)
            ClickOn(f.LabelCursor1)
            Assert.Equal("4", f.CheckBoxCursor1.Tag.ToString())
            Assert.Equal("4", f.LabelCursor3.Tag.ToString())
            f.CheckBoxFullScreen1.Checked = True
            Cursor.Position = New Point(f.Left + 5, f.Bottom + 150)
            f.Shutter_proc()
            Dim without = CType(f.ImageTbl(f.ITL), Bitmap).GetPixel(f.Left + 10, f.Bottom + 155)
            f.CheckBoxCursor4.Checked = True
            Assert.True(f.CheckBoxCursor1.Checked)
            f.Shutter_proc()
            Dim shot = CType(f.ImageTbl(f.ITL), Bitmap)
            Dim changed = 0
            For x = 0 To 20
                For y = 0 To 20
                    If shot.GetPixel(f.Left + 5 + x, f.Bottom + 150 + y) <> without Then changed += 1
                Next
            Next
            Assert.True(changed > 10)
        End Using
    End Sub

    <Fact>
    Public Sub TheControlStripMovesToEachSide()
        Using f = Started()
            f.RadioButton_T1.Checked = True
            Assert.False(f.SplitContainerBase_T.Panel1Collapsed)
            Assert.True(f.SplitContainerBase_B.Panel2Collapsed)
            Assert.True(f.TextBoxFileName2.Enabled)
            Assert.False(f.TextBoxFileName1.Enabled)
            f.RadioButton_L2.Checked = True
            Assert.True(f.RadioButton_L1.Checked)
            Assert.False(f.SplitContainerBase_L.Panel1Collapsed)
            Assert.True(f.SplitContainerBase_T.Panel1Collapsed)
            f.RadioButton_R1.Checked = True
            Assert.False(f.SplitContainerBase_R.Panel2Collapsed)
            Assert.True(f.TextBoxFileName4.Enabled)
            f.RadioButton_B1.Checked = True
            Assert.False(f.SplitContainerBase_B.Panel2Collapsed)
            Assert.True(f.SplitContainerBase_R.Panel2Collapsed)
        End Using
    End Sub

    ''' <summary>Hands the control a mouse message as the X11 driver does (Mono selects on WM_LBUTTONDOWN).</summary>
    Private Shared Sub Mouse(c As Control, msg As Integer, x As Integer, y As Integer)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {Message.Create(c.Handle, msg, New IntPtr(If(msg = &H202, 0, 1)), New IntPtr(y << 16 Or x))})
    End Sub

    <Fact>
    Public Sub DraggingASplitterResizesTheFrameAndLeavesTheStrip()
        Using f = Started()
            Dim sc = f.SplitContainer_T, d = sc.SplitterDistance, y = sc.SplitterRectangle.Y + 1
            Mouse(sc, &H201, 100, y)
            Mouse(sc, &H200, 100, y - 20)
            Mouse(sc, &H202, 100, y - 20)
            Assert.Equal(d - 20, sc.SplitterDistance)
            Assert.True(f.RadioButton_B1.Checked)
            Assert.True(f.SplitContainerBase_R.Panel2Collapsed)
        End Using
    End Sub

    <Fact>
    Public Sub NudgesMoveTheFrameAndEdgeButtonsResizeIt()
        Using f = Started()
            Dim loc = f.Location
            f.ButtonMTP1.PerformClick()
            f.ButtonMRT1.PerformClick()
            Assert.Equal(New Point(loc.X + 1, loc.Y - 1), f.Location)
            Dim sz = f.Size
            f.ButtonORR.PerformClick()
            f.ButtonOTU.PerformClick()
            Assert.Equal(New Size(sz.Width + 1, sz.Height + 1), f.Size)
            Dim inner = f.PictureBox1.Height
            f.ButtonIBD.PerformClick()
            Pump(100)
            Assert.Equal(inner + 1, f.PictureBox1.Height)
            Assert.Equal("横" & f.PictureBox1.Width & "x縦" & f.PictureBox1.Height, f.LabelSize1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CentringPutsTheFramedAreaInTheMiddleOfTheScreen()
        Using f = Started()
            Answer(DialogResult.Yes, DialogResult.Yes)
            f.ButtonCTR1.PerformClick()
            Dim r As New Rectangle(f.PictureBox1.PointToScreen(Point.Empty), f.PictureBox1.ClientSize)
            Dim scr = Screen.PrimaryScreen.Bounds
            Assert.InRange(r.X + r.Width \ 2 - scr.Width \ 2, -1, 1)
            Assert.InRange(r.Y + r.Height \ 2 - scr.Height \ 2, -1, 1)
        End Using
    End Sub

    <Fact>
    Public Sub FittingToAWindowWaitsForTheClickThenSizesAndPlacesTheFramedArea()
        Using f = Started()
            Dim opt = Global.FrameCapture.My.MyProject.Forms.FormOptions
            Answer(DialogResult.Yes)
            opt.TaisyouSentaku()
            Assert.Equal(0.0, opt.Opacity)
            Dim timer = CType(GetType(FormOptions).GetField("_TimerAttatch", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(opt), Timer)
            Assert.True(timer.Enabled)
            timer.Stop()
            opt.Dispose()
            ' What the fit does with the chosen window's rectangle.
            f.optNUMszW = 300 : f.optNUMszH = 200 : f.optNUMptX = 150 : f.optNUMptY = 120
            f.optRBTpLT = True
            f.swResizeAndMove = True
            f.sizeResize()
            f.move2orderedPoint()
            Assert.Equal(New Rectangle(150, 120, 300, 200), New Rectangle(f.PictureBox1.PointToScreen(Point.Empty), f.PictureBox1.ClientSize))
        End Using
    End Sub

    <Fact>
    Public Sub TheSightCoversTheFramedAreaAndIsRemovedAgain()
        Using f = Started()
            f.ButtonTargetScope1.PerformClick()
            Dim t = Application.OpenForms.OfType(Of FormTarget)().Single()
            Assert.Equal("照準を" & vbNewLine & "消去", f.ButtonTargetScope1.Text)
            Assert.Equal(f.Bounds, t.Bounds)
            Assert.Equal(New Size(f.PictureBox1.Width + 2, f.PictureBox1.Height + 2), t.PictureBox1.Size)
            Pump(300)
            Dim centre = t.PictureBox1.PointToScreen(New Point(t.PictureBox1.ClientSize.Width \ 2, 5))
            Using bmp As New Bitmap(1, 1)
                Using g = Graphics.FromImage(bmp)
                    g.CopyFromScreen(centre, Point.Empty, New Size(1, 1))
                End Using
                Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
            End Using
            f.ButtonTargetScope1.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of FormTarget)())
            Assert.Equal("照準を" & vbNewLine & "表示", f.ButtonTargetScope2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheSightCoversTheFramedAreaAfterAMove()
        Using f = Started()
            f.Location = New Point(f.Left + 40, f.Top + 30)
            Pump(300)
            f.ButtonTargetScope1.PerformClick()
            Dim t = Application.OpenForms.OfType(Of FormTarget)().Single()
            Pump(300)
            Assert.Equal(f.PictureBox1.PointToScreen(New Point(-2, -2)), t.PointToScreen(t.PictureBox1.Location))
            f.ButtonTargetScope1.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub TheOptionsDialogSetsBurstModeAndItsPreviewAdjustsThePicture()
        Using f = Started()
            f.Shutter_proc()
            Dim src, neg As Color
            WhenShown(Of FormOptions)(Sub(o)
                                          For i = 0 To o.TabControl1.TabCount - 1
                                              o.TabControl1.SelectedIndex = i
                                          Next
                                          Assert.Equal(6, o.ComboBoxSound.Items.Count)
                                          Assert.DoesNotContain(vbLf, o.ComboBoxSound.Items(1).ToString())
                                          o.ButtonGETpic.PerformClick()
                                          o.RadioButtonSimul05.Checked = True
                                          src = CType(o.PictureBox1.Image, Bitmap).GetPixel(2, 2)
                                          neg = CType(o.PictureBox2.Image, Bitmap).GetPixel(2, 2)
                                          o.CheckBoxBURST.Checked = True
                                          o.NumericUpDownCount.Value = 4
                                          o.ButtonOK.PerformClick()
                                      End Sub)
            f.ButtonOption1.PerformClick()
            Assert.True(f.optCHKbs)
            Assert.Equal(4, f.optNUMbsC)
            Assert.Equal(5, f.optRBsm)
            Assert.Equal("連続撮影", f.ButtonShutter1.Text)
            Assert.Equal(255, CInt(src.R) + neg.R)
            Assert.Equal(255, CInt(src.B) + neg.B)
        End Using
    End Sub

    <Fact>
    Public Sub OpeningAndCancellingTheOptionsLeavesTheAdjustmentsAsTheyWere()
        Using f = Started(), red As New Bitmap(8, 8)
            Graphics.FromImage(red).Clear(Color.Red)
            f.DuplexSimul_proc(0, red, red.Size)
            Dim d = Dialog()
            Dim sepia = Function()
                            d.ITP = 0
                            Adjust(d, 4)
                            Return CType(f.ImageTbl(d.ITP), Bitmap).GetPixel(3, 3)
                        End Function
            Dim before = sepia()
            WhenShown(Of FormOptions)(Sub(o) o.ButtonCancel.PerformClick())
            f.ButtonOption1.PerformClick()
            Assert.Equal(before, sepia())
        End Using
    End Sub

    <Fact>
    Public Sub LinkingAllThreeColoursLetsRedDownOnlyUntilTheLowestReachesZero()
        Using f = Started()
            ' R highest, B in the middle, G lowest: R may fall by 150 at most, to the R-G gap of 50.
            f.SplitContainer_B.BackColor = Color.FromArgb(200, 150, 180)
            Dim rMin As Decimal
            WhenShown(Of FormOptions)(Sub(o)
                                          ClickOn(o.Button_ColorTrackSync)
                                          rMin = o.NumericUpDown_R.Minimum
                                          o.ButtonCancel.PerformClick()
                                      End Sub)
            f.ButtonOption1.PerformClick()
            Assert.Equal(50D, rMin)
        End Using
    End Sub

    <Fact>
    Public Sub AFullPreviewTableDropsItsOldestShotForTheNextOne()
        Using f = Started()
            Dim shot As New Bitmap(8, 8), last As New Bitmap(9, 9)
            For i = 0 To f.ITMAX
                f.DuplexSimul_proc(f.ITL, shot, shot.Size)
            Next
            f.DuplexSimul_proc(f.ITL, last, last.Size)
            f.DiagPicDisp()
            Assert.Equal(f.ITMAX, f.ITL)
            Assert.Same(last, f.ImageTbl(f.ITMAX))
            Assert.Equal((f.ITMAX + 1) & " / " & (f.ITMAX + 1), Dialog().LabelITP.Text)
            Dialog().Close()
        End Using
    End Sub

    <Fact>
    Public Sub DraggingTheTitleMovesTheFrame()
        Using f = Started()
            Dim loc = f.Location
            Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            GetType(Control).GetMethod("OnMouseDown", flags).Invoke(f.Label_ControlTitlebar, {New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0)})
            GetType(Control).GetMethod("OnMouseMove", flags).Invoke(f.Label_ControlTitlebar, {New MouseEventArgs(MouseButtons.Left, 0, 40, 25, 0)})
            Assert.Equal(New Point(loc.X + 30, loc.Y + 20), f.Location)
            GetType(Control).GetMethod("OnMouseUp", flags).Invoke(f.Label_ControlTitlebar, {New MouseEventArgs(MouseButtons.Left, 1, 40, 25, 0)})
            GetType(Control).GetMethod("OnMouseMove", flags).Invoke(f.Panel_BC, {New MouseEventArgs(MouseButtons.Left, 0, 80, 80, 0)})
            Assert.Equal(New Point(loc.X + 30, loc.Y + 20), f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingShowsTheTrialSplashAndTheSettingsComeBackOnTheNextRun()
        Dim f = Started()
        SaveTo(f)
        f.RadioButton_L1.Checked = True
        f.Location = New Point(40, 30)
        f.Size = New Size(737, 479)
        f.SplitContainer_L.SplitterDistance += 10
        Dim spd = f.SplitContainer_L.SplitterDistance
        Dim licence As String = Nothing
        WhenShown(Of SplashScreen1)(Sub(sp)
                                        licence = sp.LabelLicence.Text
                                        sp.Close()
                                    End Sub)
        f.Close()
        Assert.StartsWith("試用版" & ChrW(&H3000) & "利用期限", licence)
        Assert.True(IO.File.Exists(Path.Combine(DataDir, "Frame Capture.config")))
        Using g = Started(install:=False)
            Assert.Empty(Shown)
            Assert.Equal(SaveDir, g.LabelFolderPath2.Text)
            Assert.Equal("shot", g.TextBoxFileName4.Text)
            Assert.True(g.RB_png3.Checked)
            Assert.True(g.RadioButton_L1.Checked)
            Assert.False(g.SplitContainerBase_L.Panel1Collapsed)
            Assert.Equal(New Point(40, 30), g.Location)
            Assert.Equal(New Size(737, 479), g.Size)
            Assert.Equal(spd, g.SplitContainer_L.SplitterDistance)
        End Using
    End Sub

    <Fact>
    Public Sub ARestartWithTheStripAtTheBottomShowsTheFrameAtItsClosingSize()
        Dim f = Started()
        Dim frame = f.PictureBox1.Size
        WhenShown(Of SplashScreen1)(Sub(sp) sp.Close())
        f.Close()
        Using g = Started(install:=False)
            Assert.Equal(frame, g.PictureBox1.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ARefusalWithTheStripOnTheRightEndsCleanlyAndStartsUninstall()
        Dim log = NewStubLog()
        SiblingStandIn(GetType(Form1), "Uninstall.exe")
        Assert.Equal(0, RunScenario(GetType(FrameCaptureTests).FullName, NameOf(RefuseWithTheStripOnTheRight)))
        Assert.True(Logged(log, "Uninstall.exe"))
    End Sub

    ''' <summary>Closes with the strip on the right, then starts as the program does with a changed install date.</summary>
    Public Shared Sub RefuseWithTheStripOnTheRight()
        Dim f = Started()
        f.RadioButton_R1.Checked = True
        WhenShown(Of SplashScreen1)(Sub(sp) sp.Close())
        f.Close()
        Registry.CurrentUser.CreateSubKey("Software\brabetro\Frame Capture").SetValue("01_Installed Date", "2001/01/01 0:00:00")
        Global.FrameCapture.My.MyProject.Forms.Form1 = Nothing
        Application.Run(Global.FrameCapture.My.MyProject.Forms.Form1)
    End Sub

    <Fact>
    Public Sub ThePreviewAddsAnAdjustedCopyDuplicatesAndDeletes()
        Using f = Started()
            f.Shutter_proc()
            Dim d = Dialog()
            Adjust(d, 5)
            Assert.Equal(1, f.ITL)
            Assert.Equal(1, d.ITP)
            Dim orig = CType(f.ImageTbl(0), Bitmap).GetPixel(3, 3)
            Dim neg = CType(f.ImageTbl(1), Bitmap).GetPixel(3, 3)
            Assert.Equal(255, CInt(orig.G) + neg.G)
            d.ButtonDuplex.PerformClick()
            Assert.Equal(2, f.ITL)
            Assert.Same(f.ImageTbl(1), f.ImageTbl(2))
            Assert.Equal("3 / 3", d.LabelITP.Text)
            d.ButtonDelete.PerformClick()
            d.ButtonDelete.PerformClick()
            Assert.Equal(0, f.ITL)
            Assert.Equal("1 / 1", d.LabelITP.Text)
            d.ButtonDelete.PerformClick()
            Assert.False(f.ITsw)
            Assert.False(d.Visible)
            Assert.False(f.DiagPicIsDisplayed)
        End Using
    End Sub

End Class
