Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Text.RegularExpressions
Imports Xunit
Imports UFOcursor

''' <summary>
''' Each job runs in a child process (RunScenario): the program's own start (My.Application → Form1) runs its main loop,
''' and a timer drives the steps of the job through the program's keys, clicks and command labels.
''' </summary>
Public Class UFOcursorTests

    Private Shared ReadOnly DataDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "brabetro", "UFOcursor")
    Private Shared ReadOnly Forms As UFOcursor.My.MyProject.MyForms = UFOcursor.My.MyProject.Forms

    ''' <summary>
    ''' Writes what the installer writes for a new user's trial, with the default settings file; with changes, also
    ''' the stored settings (see StoreSettings). The install date is read last, as the folder stands.
    ''' </summary>
    Public Shared Sub Install(Optional changes As String = Nothing)
        If Directory.Exists(DataDir) Then Directory.Delete(DataDir, True)
        Directory.CreateDirectory(Path.Combine(DataDir, "FILES"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FILES", "settei_init.xml"), Path.Combine(DataDir, "FILES", "settei_init.xml"))
        InitFileChange()
        If changes IsNot Nothing Then StoreSettings(changes)
        Dim installed As String = Directory.GetCreationTime(DataDir).ToString()
        Dim serial As String = "【 UFOcursor_" & installed & "-ABCDEFGH 】"
        Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\UFOcursor", False)
        Using key = Registry.CurrentUser.CreateSubKey("Software\brabetro\UFOcursor")
            key.SetValue("00_Installed AppPath", AppDomain.CurrentDomain.BaseDirectory)
            key.SetValue("01_Installed Date", installed)
            key.SetValue("02_Serial Number", serial)
            key.SetValue("99_Condition", "Trial")
        End Using
        If changes IsNot Nothing Then
            ' A later start: the first one kept the serial in the binary store.
            Settings.Instance = New Settings() With {.Settei = {serial}}
            Settings.SaveToRegistryBIN("")
            Settings.Instance = New Settings()
        End If
    End Sub

    ''' <summary>A scenario's own change to the default settings file, made as it is installed.</summary>
    Private Shared InitFileChange As Action = Sub()
                                              End Sub

    ''' <summary>
    ''' Stores the settings as the program saves them when it closes: the defaults of settei_init.xml with the
    ''' given changes ("index=value;..."), so that the start is not the first one.
    ''' </summary>
    Private Shared Sub StoreSettings(changes As String)
        Dim settei = XDocument.Load(Path.Combine(DataDir, "FILES", "settei_init.xml")).Root.Element("settings").Elements().Select(Function(x) x.Value).ToArray()
        For Each c In changes.Split(";"c).Where(Function(s) s <> "")
            settei(CInt(c.Split("="c)(0))) = c.Substring(c.IndexOf("="c) + 1)
        Next
        Settings.Instance = New Settings() With {.Settei = settei}
        Settings.SaveToXmlFile()
        Settings.Instance = New Settings()
    End Sub

    ''' <summary>
    ''' Starts the program through My.Application and runs the steps in turn, each polled every 100 ms until it
    ''' returns True. Exit code: 0 when every step held; 100 + steps done when the program ended its loop;
    ''' 200 + step when a step timed out; 50 on an exception in the program.
    ''' </summary>
    Private Shared Sub Drive(changes As String, ParamArray steps As Func(Of Boolean)())
        Install(changes)
        Dim n = 0, busy = False, sw = Stopwatch.StartNew()
        ExitOnException()
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               If busy Then Return
                               busy = True
                               If n = steps.Length Then Environment.Exit(0)
                               If steps(n)() Then
                                   n += 1 : sw.Restart()
                               ElseIf sw.ElapsedMilliseconds > 15000 Then
                                   Console.WriteLine("step " & n & " timed out; pointer " & Cursor.Position.ToString() & "; " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name & If(f.Visible, "+", "-") & f.Bounds.ToString())))
                                   Environment.Exit(200 + n)
                               End If
                               busy = False
                           End Sub
        t.Start()
        UFOcursor.My.MyProject.Application.Run(New String() {})
        Environment.Exit(100 + n)
    End Sub

    Private Shared Sub ExitOnException()
        AddHandler Application.ThreadException, Sub(s, e)
                                                    Console.WriteLine(e.Exception.ToString())
                                                    Environment.Exit(50)
                                                End Sub
    End Sub

    ''' <summary>
    ''' Starts the program on a new user's install (with changes, as in Install) that alter spoils; its refusal is answered with the default button.
    ''' Reports the message boxes shown. Exit code: 100 when the program ended its loop; 50 on an exception in the program.
    ''' </summary>
    Private Shared Sub Refused(changes As String, alter As Action)
        Install(changes)
        alter()
        ExitOnException()
        UFOcursor.My.MyProject.Application.Run(New String() {})
        Report(String.Join("|", Shown))
        Environment.Exit(100)
    End Sub

    ''' <summary>Raises a control's event the way Windows Forms does, through its protected On... method.</summary>
    Private Shared Sub Raise(target As Control, method As String, args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    Private Shared Function Key(target As Control, k As Keys) As Boolean
        Raise(target, "OnKeyDown", New KeyEventArgs(k))
        Return True
    End Function

    Private Shared Function Click(target As Control, button As MouseButtons, Optional clicks As Integer = 1) As Boolean
        Raise(target, "OnMouseDown", New MouseEventArgs(button, clicks, 1, 1, 0))
        Raise(target, "OnMouseUp", New MouseEventArgs(button, clicks, 1, 1, 0))
        Return True
    End Function

    ''' <summary>A step that waits for the given time.</summary>
    Private Shared Function Wait(ms As Integer) As Func(Of Boolean)
        Dim sw As Stopwatch = Nothing
        Return Function()
                   If sw Is Nothing Then sw = Stopwatch.StartNew()
                   Return sw.ElapsedMilliseconds >= ms
               End Function
    End Function

    Private Shared Function Started() As Boolean
        Return Forms.Form1.Visible AndAlso Forms.Form1.Button1.Visible
    End Function

    Private Shared Function Shows(f As Form) As Boolean
        Return Application.OpenForms.Cast(Of Form).Contains(f) AndAlso f.Visible
    End Function

    Private Shared ReadOnly Screen1 As Rectangle = Screen.PrimaryScreen.Bounds

    ''' <summary>The cell (column, row) of a cols × rows grid of the screen that holds the point.</summary>
    Private Shared Function CellOf(p As Point, cols As Integer, rows As Integer) As String
        Return (p.X * cols \ Screen1.Width) & "," & (p.Y * rows \ Screen1.Height)
    End Function

    Private Shared Function Report(text As String) As Boolean
        File.WriteAllText(Path.Combine(Path.GetTempPath(), "ufocursor-report.txt"), text)
        Return True
    End Function

    ''' <summary>Runs a scenario with its argument; returns its exit code and what it reported.</summary>
    Private Shared Function Run(scenario As String, Optional arg As String = "") As Tuple(Of Integer, String)
        Dim rp = Path.Combine(Path.GetTempPath(), "ufocursor-report.txt")
        If File.Exists(rp) Then File.Delete(rp)
        Environment.SetEnvironmentVariable("UFO_ARG", arg)
        Dim code = RunScenario(GetType(UFOcursorTests).FullName, scenario, 90000)
        Return Tuple.Create(code, If(File.Exists(rp), File.ReadAllText(rp), ""))
    End Function

    Private Shared ReadOnly Property Arg As String()
        Get
            Return Environment.GetEnvironmentVariable("UFO_ARG").Split("|"c)
        End Get
    End Property

    Private Shared Function Add(Of T)(list As List(Of T), item As T) As Boolean
        list.Add(item)
        Return True
    End Function

    Private Shared Function ParseRect(s As String) As Rectangle
        Dim n = Regex.Matches(s, "-?\d+").Cast(Of Match).Select(Function(m) CInt(m.Value)).ToArray()
        Return New Rectangle(n(0), n(1), n(2), n(3))
    End Function

    ' ---------------------------------------------------------------- area selection

    ''' <summary>Manual driver: key 2 moves the highlight once a press; key 1 selects it. Reports the pointer's cell and the overlay.</summary>
    Public Shared Sub VisitOrderScenario()
        Dim F1 = Forms.Form1
        Dim steps As New List(Of Func(Of Boolean)) From {AddressOf Started}
        For k = 1 To CInt(Arg(1))
            steps.Add(Function() Key(F1.Button1, Keys.D2))
        Next
        steps.Add(Function() Key(F1.Button1, Keys.D1))
        steps.Add(Function() Report(CellOf(Cursor.Position, CInt(Arg(2)), CInt(Arg(3))) & ";" & F1.Bounds.ToString()))
        Drive("70=Manual;" & Arg(0), steps.ToArray())
    End Sub

    <Theory>
    <InlineData("", 2, 2, 2, "1,1")>
    <InlineData("27=2", 2, 2, 1, "1,0")>
    <InlineData("27=9;28=False;29=ZZ;51=True", 4, 3, 3, "2,1")>
    <InlineData("27=9;28=False;29=NR;51=False", 2, 3, 3, "0,1")>
    <InlineData("27=9;28=False;29=NN;51=True", 4, 3, 3, "1,2")>
    Public Sub TheHighlightVisitsTheAreasInTheSetOrder(changes As String, presses As Integer, cols As Integer, rows As Integer, cell As String)
        Dim r = Run(NameOf(VisitOrderScenario), changes & "|" & presses & "|" & cols & "|" & rows)
        Assert.Equal(0, r.Item1)
        Dim parts = r.Item2.Split(";"c)
        ' The pointer sits in the centre of the selected cell, and the overlay shrinks to that cell.
        Assert.Equal(cell, parts(0))
        Dim area = ParseRect(parts(1))
        Assert.InRange(area.Width, Screen1.Width \ cols - 10, Screen1.Width \ cols + 10)
        Assert.InRange(area.Height, Screen1.Height \ rows - 10, Screen1.Height \ rows + 10)
        Assert.Equal(cell, CellOf(area.Location + New Size(area.Width \ 2, area.Height \ 2), cols, rows))
    End Sub

    ''' <summary>Auto driver at one tick a second: selecting after 2.5 s takes the area that the timer has reached.</summary>
    Public Shared Sub AutoTickScenario()
        Dim F1 = Forms.Form1
        Drive("", AddressOf Started, Wait(2500), Function() Key(F1.Button1, Keys.D1),
              Function() Report(CellOf(Cursor.Position, 2, 2)))
    End Sub

    <Fact>
    Public Sub TheHighlightMovesWithTheTick()
        Dim r = Run(NameOf(AutoTickScenario))
        Assert.Equal(0, r.Item1)
        ' Clockwise 2 × 2 from the upper right: the second tick is at the lower right, the third at the lower left.
        Assert.Contains(r.Item2, {"1,1", "0,1"})
    End Sub

    ''' <summary>
    ''' The default mouse mapping (173627), clicked on the area itself: right click moves the highlight, left click selects, right double-click
    ''' opens the settings.
    ''' </summary>
    Public Shared Sub MouseButtonsScenario()
        Dim F1 = Forms.Form1
        Dim dc = SystemInformation.DoubleClickTime + 300
        Drive("70=Manual", AddressOf Started,
              Function() Click(F1, MouseButtons.Right), Wait(dc),
              Function() Click(F1, MouseButtons.Right), Wait(dc),
              Function() Click(F1, MouseButtons.Left), Wait(dc),
              Function() Report(CellOf(Cursor.Position, 2, 2)) AndAlso Click(F1, MouseButtons.Right, 2),
              Function() Shows(Forms.FormSettings))
    End Sub

    <Fact>
    Public Sub MouseButtonsRunTheirMappedActions()
        Dim r = Run(NameOf(MouseButtonsScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("1,1", r.Item2)
    End Sub

    ''' <summary>Three selections (ClickDepth 3) narrow the area; the third hands over to the carpet and the UFO.</summary>
    Public Shared Sub NarrowingScenario()
        Dim F1 = Forms.Form1
        Dim areas As New List(Of Rectangle)
        Drive("70=Manual", AddressOf Started,
              Function() Key(F1.Button1, Keys.D1), Function() Add(areas, F1.Bounds),
              Function() Key(F1.Button1, Keys.D1), Function() Add(areas, F1.Bounds),
              Function() Key(F1.Button1, Keys.D1),
              Function() Shows(Forms.FormUFOcarpet) AndAlso Shows(Forms.FormUFOshape) AndAlso Shows(Forms.FormUFOcursor) AndAlso Not F1.Visible,
              Function() Report(String.Join(";", areas.Select(Function(a) a.ToString())) & ";" & Forms.FormUFOcarpet.Bounds.ToString() & ";" & Cursor.Position.ToString()))
    End Sub

    <Fact>
    Public Sub ClicksNarrowTheAreaDownToTheCarpet()
        Dim r = Run(NameOf(NarrowingScenario))
        Assert.Equal(0, r.Item1)
        Dim parts = r.Item2.Split(";"c)
        Dim q1 = ParseRect(parts(0)), q2 = ParseRect(parts(1)), carpet = ParseRect(parts(2))
        ' Each selection takes the first area visited, the upper right quarter of the last one.
        Assert.Equal("1,0", CellOf(q1.Location + New Size(q1.Width \ 2, q1.Height \ 2), 2, 2))
        Assert.True(q1.Contains(q2) AndAlso q2.Width < q1.Width * 0.6 AndAlso q2.Right = q1.Right AndAlso q2.Top = q1.Top, r.Item2)
        Assert.True(Rectangle.Inflate(q2, 1, 1).Contains(carpet) AndAlso carpet.Width < q2.Width * 0.6, r.Item2)
    End Sub

    ' ---------------------------------------------------------------- the carpet and the UFO cursor

    ''' <summary>Steps to the UFO: one selection (ClickDepth 1) of the upper right quarter, with a tick of 100 ms.</summary>
    Private Shared Function ToUFO(ParamArray more As Func(Of Boolean)()) As Func(Of Boolean)()
        Dim F1 = Forms.Form1
        Dim steps As New List(Of Func(Of Boolean)) From {
            AddressOf Started,
            Function() Key(F1.Button1, Keys.D1),
            Function() Shows(Forms.FormUFOcursor) AndAlso Shows(Forms.FormUFOcarpet)}
        steps.AddRange(more)
        Return steps.ToArray()
    End Function

    Private Const UFO As String = "70=Manual;31=1;0=100"

    Private Shared Function Tag() As String
        Return CStr(Forms.FormUFOcursor.LabelGiji.Tag)
    End Function

    ''' <summary>Records the symbols that the UFO steps through, then waits for "→", selects it and reports the glide.</summary>
    Public Shared Sub GlideScenario()
        Dim seen As New Text.StringBuilder, start As Point
        Drive(UFO, ToUFO(
              Function()
                  If seen.Length = 0 OrElse seen(seen.Length - 1) <> Tag()(0) Then seen.Append(Tag())
                  Return seen.Length > 14
              End Function,
              Function()
                  If Tag() <> "→" Then Return False
                  start = Cursor.Position
                  Return Key(Forms.FormUFOcursor, Keys.D1)
              End Function,
              Wait(300),
              Function() Forms.FormUFOcarpet.Visible AndAlso Forms.FormUFOcursor.Location.X > start.X,
              Wait(1500),
              Function() Report(seen.ToString() & ";" & start.ToString() & ";" & Cursor.Position.ToString() & ";" & Forms.FormUFOcursor.Bounds.ToString())))
    End Sub

    <Fact>
    Public Sub TheUFOCyclesItsDirectionsAndGlidesThePointer()
        Dim r = Run(NameOf(GlideScenario))
        Assert.Equal(0, r.Item1)
        Dim parts = r.Item2.Split(";"c)
        ' Cycle pattern 0 (◎□✚◎□✖), clockwise.
        Assert.Contains("◎□→↓←↑◎□↗↘↙↖", parts(0) & parts(0))
        ' Selecting "→" glides the pointer 100 px (idouRyou) to the right, with the pseudo cursor under it.
        Dim start = ParsePoint(parts(1)), now = ParsePoint(parts(2)), giji = ParseRect(parts(3))
        Assert.Equal(New Point(start.X + 100, start.Y), now)
        Assert.Equal(now, giji.Location + New Size(giji.Width \ 2, giji.Height \ 2))
    End Sub

    Private Shared Function ParsePoint(s As String) As Point
        Dim n = Regex.Matches(s, "-?\d+").Cast(Of Match).Select(Function(m) CInt(m.Value)).ToArray()
        Return New Point(n(0), n(1))
    End Function

    ''' <summary>The arrow keys glide, key 3 shifts the gear, key 6 warps, key 4 switches to the scanner.</summary>
    Public Shared Sub UFOKeysScenario()
        Dim start As Point, sw As Stopwatch = Nothing, lines As New List(Of String)
        Drive(UFO & ";17=True", ToUFO(
              Function()
                  start = Cursor.Position
                  Return Key(Forms.FormUFOcursor, Keys.Left)
              End Function,
              Function() Cursor.Position = New Point(start.X - 100, start.Y),
              Function() Key(Forms.FormUFOcursor, Keys.D3) AndAlso Add(lines, Forms.Form1.LabelTransmission.Text),
              Function()
                  If Tag() <> "↓" Then Return False
                  start = Cursor.Position
                  sw = Stopwatch.StartNew()
                  Return Key(Forms.FormUFOcursor, Keys.D6)
              End Function,
              Function() Cursor.Position = New Point(start.X, start.Y + 100) AndAlso Add(lines, CStr(sw.ElapsedMilliseconds \ 1000)),
              Wait(500),
              Function() Key(Forms.FormUFOcursor, Keys.D4),
              Function() Shows(Forms.FormUFOscanner) AndAlso Not Shows(Forms.FormUFOshape),
              Function() Report(String.Join(";", lines))))
    End Sub

    <Fact>
    Public Sub TheUFOKeysGlideShiftWarpAndSwitch()
        Dim r = Run(NameOf(UFOKeysScenario))
        Assert.Equal(0, r.Item1)
        ' Gear 1 → 2; the warp jumps the 100 px at once, where a glide at gear 2 takes two seconds.
        Assert.Equal("2;0", r.Item2)
    End Sub

    ''' <summary>The scanner (Label_CursolScaner S): key 1 starts the sweep over the carpet, key 1 again stops it.</summary>
    Public Shared Sub ScannerScenario()
        Dim F1 = Forms.Form1
        Dim seen As New List(Of Point)
        Drive("70=Manual;31=1;39=S", AddressOf Started,
              Function() Key(F1.Button1, Keys.D1),
              Function() Shows(Forms.FormUFOscanner) AndAlso Shows(Forms.FormUFOcarpet),
              Wait(500),
              Function() Key(Forms.FormUFOscanner, Keys.D1),
              Function() Add(seen, Cursor.Position) AndAlso seen.Distinct().Count() > 20,
              Function() Add(seen, New Point(Forms.FormUFOscanner.ClientSize)) AndAlso Key(Forms.FormUFOscanner, Keys.D1),
              Function() Not Forms.FormUFOscanner.Visible,
              Function() Report(seen.Last().ToString() & ";" & Forms.FormUFOcarpet.Bounds.ToString() & ";" & String.Join(" ", seen.Take(seen.Count - 1).Distinct())))
    End Sub

    <Fact>
    Public Sub TheScannerSweepsThePointerOverTheCarpet()
        Dim r = Run(NameOf(ScannerScenario))
        Assert.Equal(0, r.Item1)
        Dim parts = r.Item2.Split(";"c)
        ' The marker's client is its whole 10 x 10 window (no dialog frame), so the pointer at its centre is on it.
        Assert.Equal("{X=10,Y=10}", parts(0))
        Dim carpet = Rectangle.Inflate(ParseRect(parts(1)), 10, 10)
        Dim points = parts(2).Split(" "c).Select(AddressOf ParsePoint).ToList()
        Assert.All(points, Sub(p) Assert.True(carpet.Contains(p), p.ToString() & " outside " & parts(1)))
        Assert.True(points.Select(Function(p) p.X).Distinct().Count() > 5, parts(2))
    End Sub

    ''' <summary>
    ''' Selecting ◎ hides the UFO and clicks at the pointer: a window there gets the click. The carpet then blinks, and
    ''' selecting on it brings the UFO back.
    ''' </summary>
    Public Shared Sub ClickScenario()
        Dim target As Form = Nothing, clicks = 0
        Drive(UFO, ToUFO(
              Function()
                  If Tag() <> "◎" Then Return False
                  target = New Form With {.FormBorderStyle = FormBorderStyle.None, .StartPosition = FormStartPosition.Manual,
                                          .Bounds = New Rectangle(Cursor.Position - New Size(100, 100), New Size(200, 200))}
                  AddHandler target.MouseDown, Sub() clicks += 1
                  target.Show()
                  Return Key(Forms.FormUFOcursor, Keys.D1)
              End Function,
              Function() clicks = 1 AndAlso Not Forms.FormUFOcursor.Visible AndAlso Not Forms.FormUFOshape.Visible,
              Function() Forms.FormUFOcarpet.Visible,
              Function() Not Forms.FormUFOcarpet.Visible,
              Function() Key(Forms.FormUFOcarpet, Keys.D1),
              Function() Shows(Forms.FormUFOshape) AndAlso Shows(Forms.FormUFOcursor)))
    End Sub

    <Fact>
    Public Sub SelectingTheCentreClicksAtThePointerAndTheCarpetBringsTheUFOBack()
        Assert.Equal(0, Run(NameOf(ClickScenario)).Item1)
    End Sub

    ' ---------------------------------------------------------------- keys, the macro, the settings, the closing

    ''' <summary>On the area screen: + hides and shows the buttons, 3 shifts the speed, 4 switches the mode and restarts.</summary>
    Public Shared Sub AreaKeysScenario()
        Dim F1 = Forms.Form1
        Dim seen As New List(Of String)
        Drive("70=Manual;56=800;57=600", AddressOf Started,
              Function() Key(F1.Button1, Keys.Add) AndAlso Add(seen, CStr(F1.TableLayoutPanel1.Visible)),
              Function() Key(F1.Button1, Keys.Add) AndAlso Add(seen, CStr(F1.TableLayoutPanel1.Visible)),
              Function() Key(F1.Button1, Keys.D3) AndAlso Key(F1.Button1, Keys.D3) AndAlso Add(seen, CStr(F1.Timer1_miliSec.Interval)),
              Function() Key(F1.Button1, Keys.D4),
              Function() F1.Visible AndAlso F1.Bounds = New Rectangle(0, 0, 800, 600),
              Function() Report(String.Join(";", seen) & ";" & F1.LabelModeSW.Text))
    End Sub

    <Fact>
    Public Sub TheAreaKeysToggleShiftAndSwitchTheMode()
        Dim r = Run(NameOf(AreaKeysScenario))
        Assert.Equal(0, r.Item1)
        ' The second press of 3 doubles the tick of 1000 ms; mode 4 restarts over the set rectangle (0,0)-(800,600).
        Assert.Equal("False;True;2000;True", r.Item2)
    End Sub

    ''' <summary>Moves the pointer to the point over the macro window and records it there (key 1).</summary>
    Private Shared Function MacroPoint(p As Point) As Boolean
        Cursor.Position = p
        Raise(Forms.FormMacro, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, p.X, p.Y, 0))
        Return Key(Forms.FormMacro, Keys.D1)
    End Function

    ''' <summary>
    ''' The macro window that the start opens: key 1 records the pointer twice, 3 plays the points back (warp), 2 clears
    ''' the last. (Key 5 would bring it up from minimized, a state that Xvfb without a window manager never reports.)
    ''' </summary>
    Public Shared Sub MacroScenario()
        Dim F1 = Forms.Form1
        Dim seen As New List(Of String)
        Drive("70=Manual;0=100;93=True", AddressOf Started,
              Function() Shows(Forms.FormMacro),
              Function() MacroPoint(New Point(100, 100)), Function() MacroPoint(New Point(300, 200)),
              Function() Add(seen, F1.LabelMacroPoints.Text),
              Function()
                  Cursor.Position = New Point(600, 600)
                  Return Key(Forms.FormMacro, Keys.D3)
              End Function,
              Function() Not Forms.FormMacro.Visible,
              Function() Forms.FormMacro.Visible AndAlso Add(seen, Cursor.Position.ToString()),
              Function() Key(Forms.FormMacro, Keys.D2) AndAlso Add(seen, F1.LabelMacroPoints.Text),
              Function() Report(String.Join(";", seen)))
    End Sub

    <Fact>
    Public Sub TheMacroRecordsPlaysAndClearsPoints()
        Dim r = Run(NameOf(MacroScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("100,100/300,200/;{X=300,Y=200};100,100/", r.Item2)
    End Sub

    ''' <summary>Settings from key S: Cancel restarts with nothing changed, OK restarts with the change.</summary>
    Public Shared Sub SettingsOkCancelScenario()
        Dim F1 = Forms.Form1
        Dim seen As New List(Of String)
        Drive("70=Manual", AddressOf Started,
              Function() Key(F1.Button1, Keys.S),
              Function() Shows(Forms.FormSettings),
              Function()
                  Forms.FormSettings.CheckBoxRectFill.Checked = True
                  Answer(DialogResult.Yes)
                  Forms.FormSettings.Button_Cancel.PerformClick()
                  Return True
              End Function,
              Function() F1.Visible AndAlso Add(seen, F1.LabelRectFill.Text),
              Function() Key(F1.Button1, Keys.S),
              Function() Shows(Forms.FormSettings),
              Function()
                  Forms.FormSettings.CheckBoxRectFill.Checked = True
                  Forms.FormSettings.Button_OK.PerformClick()
                  Return True
              End Function,
              Function() F1.Visible AndAlso Add(seen, F1.LabelRectFill.Text),
              Function() Report(String.Join(";", seen)))
    End Sub

    <Fact>
    Public Sub SettingsOKKeepsAndCancelDropsTheChanges()
        Dim r = Run(NameOf(SettingsOkCancelScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("False;True", r.Item2)
    End Sub

    ''' <summary>Settings: initialize from settei_init.xml, then exit without saving.</summary>
    Public Shared Sub SettingsInitExitScenario()
        Dim F1 = Forms.Form1
        Dim seen As New List(Of String)
        Drive("70=Manual;38=True", AddressOf Started,
              Function() Key(F1.Button1, Keys.S),
              Function() Shows(Forms.FormSettings) AndAlso Add(seen, CStr(Forms.FormSettings.CheckBoxRectFill.Checked)),
              Function()
                  Answer(DialogResult.OK, DialogResult.OK)
                  ' The button is on a tab that is not shown, where PerformClick does nothing.
                  Raise(Forms.FormSettings.ButtonAllSettingsInitialize, "OnClick", EventArgs.Empty)
                  Return Add(seen, CStr(Forms.FormSettings.CheckBoxRectFill.Checked)) AndAlso Report(String.Join(";", seen))
              End Function,
              Function()
                  Answer(DialogResult.Yes)
                  Forms.FormSettings.Button_AppEXIT.PerformClick()
                  Return True
              End Function,
              Function() False)
    End Sub

    <Fact>
    Public Sub SettingsInitializeAndExitWithoutSaving()
        Dim r = Run(NameOf(SettingsInitExitScenario))
        ' The exit ends the program's loop after its step.
        Assert.Equal(105, r.Item1)
        Assert.Equal("True;False", r.Item2)
        ' Nothing was saved: the stored settings still hold the fill set before the start.
        Assert.Equal("True", StoredSetting(38))
    End Sub

    Private Shared Function StoredSetting(index As Integer) As String
        Return XDocument.Load(Path.Combine(DataDir, "UFOcursor.config")).Descendants("Settei").Elements().ElementAt(index).Value
    End Function

    ''' <summary>Key Q ends the program: it saves the settings and shows the splash with the trial's end.</summary>
    Public Shared Sub QuitScenario()
        Dim F1 = Forms.Form1
        Dim splash = Forms.SplashScreen1
        Drive("70=Manual;38=True", AddressOf Started,
              Function() Key(F1.Button1, Keys.D4),
              Function() F1.Visible AndAlso F1.LabelModeSW.Text = "True",
              Function() Key(F1.Button1, Keys.Q) AndAlso Report(splash.LabelLicence.Visible & ";" & splash.LabelLicence.Text),
              Function() False)
    End Sub

    <Fact>
    Public Sub QuitSavesTheSettingsAndShowsTheTrialSplash()
        Dim r = Run(NameOf(QuitScenario))
        Assert.Equal(104, r.Item1)
        Dim ends = CDate(Registry.CurrentUser.OpenSubKey("Software\brabetro\UFOcursor").GetValue("01_Installed Date")).AddDays(30).ToString("f")
        Assert.Equal("True;試用版　利用期限" & vbCrLf & ends, r.Item2)
        ' The mode switched by key 4 is saved.
        Assert.Equal("True", StoredSetting(78))
    End Sub

    ''' <summary>
    ''' The area rectangle: the settings apply and close, the white screen opens with the UFO to move the pointer, and
    ''' two clicks there set the corners P1 and P2 in the settings, which open again.
    ''' </summary>
    Public Shared Sub RectScenario()
        Dim F1 = Forms.Form1
        Dim corner = Function(p As Point) As Boolean
                         Cursor.Position = p
                         Raise(Forms.FormRectSetting, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, p.X, p.Y, 0))
                         Return Key(Forms.FormRectSetting, Keys.D1)
                     End Function
        Drive("70=Manual", AddressOf Started,
              Function() Key(F1.Button1, Keys.S),
              Function() Shows(Forms.FormSettings),
              Function()
                  Answer(DialogResult.OK)
                  Raise(Forms.FormSettings.Button_MyScreenSizeSetting, "OnClick", EventArgs.Empty)
                  Return True
              End Function,
              Function() Shows(Forms.FormRectSetting) AndAlso Shows(Forms.FormUFOcursor),
              Function() corner(New Point(700, 500)), Function() corner(New Point(200, 150)),
              Function() Shows(Forms.FormSettings) AndAlso Not Shows(Forms.FormRectSetting),
              Function()
                  Dim s = Forms.FormSettings
                  Return Report(s.NumericUpDownP1x.Value & "," & s.NumericUpDownP1y.Value & "," & s.NumericUpDownP2x.Value & "," & s.NumericUpDownP2y.Value)
              End Function)
    End Sub

    <Fact>
    Public Sub TwoClicksSetTheAreaRectangle()
        Dim r = Run(NameOf(RectScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("200,150,700,500", r.Item2)
    End Sub

    Private Const RunKey As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>Autostart on and off: the settings write and delete the program's value under HKCU Run.</summary>
    Public Shared Sub AutostartScenario()
        Dim F1 = Forms.Form1
        Dim seen As New List(Of String)
        ' Every Windows has this key.
        Registry.CurrentUser.CreateSubKey(RunKey).Close()
        Drive("70=Manual", AddressOf Started,
              Function() Key(F1.Button1, Keys.S),
              Function() Shows(Forms.FormSettings),
              Function()
                  Answer(DialogResult.OK, DialogResult.OK)
                  Raise(Forms.FormSettings.Button_AutoExec, "OnClick", EventArgs.Empty)
                  Return Add(seen, CStr(Registry.CurrentUser.OpenSubKey(RunKey).GetValue("UFOcursor")))
              End Function,
              Function()
                  Answer(DialogResult.OK, DialogResult.OK)
                  Raise(Forms.FormSettings.Button_AutoExecDisable, "OnClick", EventArgs.Empty)
                  Return Add(seen, CStr(Registry.CurrentUser.OpenSubKey(RunKey).GetValue("UFOcursor", "none")))
              End Function,
              Function() Report(String.Join(";", seen)))
    End Sub

    <Fact>
    Public Sub AutostartIsSetAndClearedInTheRunKey()
        Dim r = Run(NameOf(AutostartScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal(GetType(UFOcursorTests).Assembly.Location & ";none", r.Item2)
    End Sub

    ''' <summary>
    ''' Each settings tab in turn: a control on it is painted once the tab is selected (the area's message label no
    ''' longer repaints itself without end), and the tab's sample runs for a second without ending the program.
    ''' </summary>
    Public Shared Sub SettingsTabsScenario()
        Dim F1 = Forms.Form1
        Dim painted As New List(Of Integer)
        Dim steps As New List(Of Func(Of Boolean)) From {AddressOf Started, Function() Key(F1.Button1, Keys.S), Function() Shows(Forms.FormSettings)}
        For i = 0 To 11
            Dim tab = i
            steps.Add(Function()
                          For Each target As Control In Forms.FormSettings.TabControl1.TabPages(tab).Controls
                              AddHandler target.Paint, Sub() If Not painted.Contains(tab) Then painted.Add(tab)
                          Next
                          Forms.FormSettings.TabControl1.SelectedIndex = tab
                          Return True
                      End Function)
            steps.Add(Function() painted.Contains(tab))
            steps.Add(Wait(1000))
        Next
        steps.Add(Function() Report(String.Join(",", painted)))
        Drive("70=Manual", steps.ToArray())
    End Sub

    <Fact>
    Public Sub EverySettingsTabIsPaintedAndOpens()
        Dim r = Run(NameOf(SettingsTabsScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("0,1,2,3,4,5,6,7,8,9,10,11", r.Item2)
    End Sub

    ''' <summary>Runs a screen for a few beats with the area sound off and reports whether any sound was played.</summary>
    Public Shared Sub SoundScenario()
        Dim F1 = Forms.Form1
        Dim played = Function() Report(CStr(GetType(UFOcursor.Form1).GetField("waveBuffer", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(F1) IsNot Nothing))
        Select Case Arg(1)
            Case "cursor" : Drive(UFO & ";102=False;" & Arg(0), ToUFO(Wait(2000), played))
            Case "carpet" : Drive("70=Manual;31=1;39=N;0=100;102=False;" & Arg(0), AddressOf Started, Function() Key(F1.Button1, Keys.D1),
                                  Function() Shows(Forms.FormUFOcarpet), Wait(2000), played)
            Case "macro" : Drive("70=Manual;0=100;93=True;102=False;" & Arg(0), AddressOf Started, Function() Shows(Forms.FormMacro),
                                 Function() MacroPoint(New Point(100, 100)), Function() MacroPoint(New Point(300, 200)),
                                 Function() Key(Forms.FormMacro, Keys.D3), Wait(2000), played)
        End Select
    End Sub

    <Theory>
    <InlineData("10=True", "cursor", "True")>
    <InlineData("10=False", "cursor", "False")>
    <InlineData("19=True", "carpet", "True")>
    <InlineData("19=False", "carpet", "False")>
    <InlineData("96=True", "macro", "True")>
    <InlineData("96=False", "macro", "False")>
    Public Sub EachScreenPlaysItsBeatOnlyWithItsSoundOn(changes As String, screen As String, played As String)
        Dim r = Run(NameOf(SoundScenario), changes & "|" & screen)
        Assert.Equal(0, r.Item1)
        Assert.Equal(played, r.Item2)
    End Sub

    ''' <summary>The 巡回マクロ tab: its sample records its four points (rounds 1 to 4) and replays them.</summary>
    Public Shared Sub MacroTabScenario()
        Dim repeat = GetType(UFOcursor.FormSettings).GetField("repeat", BindingFlags.Instance Or BindingFlags.NonPublic)
        Drive("70=Manual;0=300", AddressOf Started, Function() Key(Forms.Form1.Button1, Keys.S), Function() Shows(Forms.FormSettings),
              Function()
                  Forms.FormSettings.TabControl1.SelectedIndex = 10
                  Return True
              End Function,
              Function() CInt(repeat.GetValue(Forms.FormSettings)) = 6)
    End Sub

    ''' <summary>The カスタム pattern "3,12" with its first row unticked on the grid: OK keeps the second row alone.</summary>
    Public Shared Sub CyclePatternScenario()
        Dim F1 = Forms.Form1
        Drive("70=Manual;84=3,12", AddressOf Started, Function() Key(F1.Button1, Keys.S), Function() Shows(Forms.FormSettings),
              Function()
                  Forms.FormSettings.TabControl1.SelectedIndex = 5
                  Return True
              End Function,
              Function()
                  Forms.FormSettings.DataGridViewCSP(3, 0).Value = False
                  Forms.FormSettings.Button_OK.PerformClick()
                  Return True
              End Function,
              Function() F1.Visible AndAlso Report(CStr(F1.LabelCyclePattern.Tag)))
    End Sub

    <Fact>
    Public Sub TheCustomPatternSavesOnlyItsTickedRows()
        Dim r = Run(NameOf(CyclePatternScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("12", r.Item2)
    End Sub

    <Fact>
    Public Sub TheMacroTabSampleRecordsAndReplaysItsPoints()
        Assert.Equal(0, Run(NameOf(MacroTabScenario)).Item1)
    End Sub

    Public Shared Sub MissingDataFileScenario()
        Refused(Nothing, Sub() File.Delete(Path.Combine(DataDir, "FILES", "settei_init.xml")))
    End Sub

    <Fact>
    Public Sub TheMissingDataFileRefusalEndsTheProgram()
        Dim r = Run(NameOf(MissingDataFileScenario))
        Assert.Equal(100, r.Item1)
        Assert.Contains("必要なファイルがありません", r.Item2)
    End Sub

    Public Shared Sub NoTrialValuesScenario()
        Refused("70=Manual", Sub() Registry.CurrentUser.DeleteSubKeyTree("Software\brabetro\UFOcursor"))
    End Sub

    ''' <summary>Without the trial values the licence refusal starts the Uninstall beside the program and ends it.</summary>
    <Fact>
    Public Sub TheLicenceRefusalStartsTheUninstallAndEnds()
        Dim log = Path.Combine(Path.GetTempPath(), "ufocursor-started.log")
        Dim saved = Environment.GetEnvironmentVariable("STUB_LOG")
        File.Delete(log)
        Environment.SetEnvironmentVariable("STUB_LOG", log)
        Try
            Dim r = Run(NameOf(NoTrialValuesScenario))
            Assert.Equal(100, r.Item1)
            Assert.Contains("不正行為を検出しました", r.Item2)
            Assert.True(WaitFor(Function() File.Exists(log) AndAlso File.ReadAllText(log).StartsWith("Uninstall.exe")))
        Finally
            Environment.SetEnvironmentVariable("STUB_LOG", saved)
        End Try
    End Sub

    ''' <summary>The first start (no stored settings) opens the settings with the two-page guide.</summary>
    Public Shared Sub FirstStartScenario()
        Answer(DialogResult.Yes, DialogResult.No)
        Drive(Nothing,
              Function() Shows(Forms.FormSettings) AndAlso Shown.Count = 2 AndAlso Not Forms.Form1.SYOKI_GAMEN,
              Function() Report(String.Join("|", Shown.Select(Function(s) s.Substring(0, s.IndexOf(":"c))))))
    End Sub

    <Fact>
    Public Sub TheFirstStartOpensTheSettingsWithTheGuide()
        Dim r = Run(NameOf(FirstStartScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("初回設定時の操作説明　(1/2)|初回設定時の操作説明　(2/2)", r.Item2)
    End Sub

    ''' <summary>The first start on a settings file that lacks one value (the message corner, 値98).</summary>
    Public Shared Sub ShortDataFileScenario()
        InitFileChange = Sub()
                             Dim file = Path.Combine(DataDir, "FILES", "settei_init.xml")
                             Dim doc = XDocument.Load(file)
                             doc.Root.Element("settings").Element("値98").Remove()
                             doc.Save(file)
                         End Sub
        FirstStartScenario()
    End Sub

    <Fact>
    Public Sub TheFirstStartTakesASettingsFileThatLacksAValue()
        Dim r = Run(NameOf(ShortDataFileScenario))
        Assert.Equal(0, r.Item1)
        Assert.Equal("初回設定時の操作説明　(1/2)|初回設定時の操作説明　(2/2)", r.Item2)
    End Sub

End Class
