' Runs a cursor-macro editor window. On load it copies its settings and a saved point list from
' Form1's labels, then lets the user record, remove, replay and finish a sequence of screen points
' with configurable mouse gestures or keys. Label1's paint handler draws a crosshair and
' coordinate text at the shared position CP, plus arrowed lines and numbers for the points in RP.
' Replay hides the form and starts one of two millisecond timers; each step either jumps the
' cursor point to point or fills MP with interpolated points that TimerNanoSec walks every 15 ms.
' Every edit writes RP back to Form1.LabelMacroPoints as "X,Y/" text, and the Initialized flag
' keeps the point handlers inactive until Form1_Load has finished.
Imports System.Drawing.Drawing2D

Partial Public Class FormMacro
    ''' <summary>
    ''' Latest cursor position in screen coordinates, refreshed on each mouse move and copied into
    ''' RP when a point is recorded.
    ''' </summary>
    Dim CP As Point = System.Windows.Forms.Cursor.Position
    ''' <summary>
    ''' Recorded points in order. RP is never shrunk below one element, so while Clicks is 0 that
    ''' element is a placeholder that the first recorded point overwrites.
    ''' </summary>
    Dim RP() As Point = {System.Windows.Forms.Cursor.Position}
    ''' <summary>
    ''' Interpolated cursor positions for the walk segment in progress, rebuilt per segment and
    ''' consumed through index mi by TimerNanoSec_Tick.
    ''' </summary>
    Dim MP() As Point = {System.Windows.Forms.Cursor.Position}
    ''' <summary>
    ''' Number of real points in RP; drawing, saving and replay test this rather than RP.Length.
    ''' </summary>
    Dim Clicks As Integer = 0
    Dim mi As Integer = 0
    ''' <summary>
    ''' Replay step counter whose parity decides which beat-0 ticks start a new walk segment.
    ''' </summary>
    Dim TC As Integer = 0
    Dim ti As Integer = 0
    Dim WarpSW As Boolean = False
    Dim PointSW As Boolean = False
    Dim Opa As Single = 0
    Dim MC As Color = Color.Black
    Dim PC As Color = Color.Black
    Dim SC As Color = Color.Black
    Dim LW As Integer = 0
    ''' <summary>
    ''' Click1 to Click4 each hold one digit from 1 to 6 choosing the gesture for record, execute,
    ''' clear and finish; 1-3 are single left, middle and right clicks, 4-6 the same buttons
    ''' double-clicked, in ClickTexts order.
    ''' </summary>
    Dim Click1 As String = ""
    Dim Click2 As String = ""
    Dim Click3 As String = ""
    Dim Click4 As String = ""
    Dim miliSec As Integer = 0
    Dim MacroSlower As Double = 0
    Dim MacroCharPts As Double = 0
    Dim bitmap As Image
    Dim Initialized As Boolean = False
    ''' <summary>
    ''' Beat position inside a CycleMeter-tick cycle; starting at -1 makes the first tick land on
    ''' beat 0.
    ''' </summary>
    Dim cycle As Integer = -1
    Dim CycleMeter As Integer = 0
    Dim CycleThird As Integer = 0
    Dim player As System.Media.SoundPlayer = Nothing
    Dim MacroSoundSW As Boolean = False
    Dim dispX As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
    Dim dispY As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
    Dim UFOsize As Integer = 0
    Dim UFOshape As String = ""
    Dim GijiDekaSW As Boolean = False
    Dim ClickText As String = ""
    Dim ClickTexts() As String = {"左１", "中１", "右１", "左２", "中２", "右２"}
    Dim Eclicks As Integer = 0
    Dim mouseButton As String = ""


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When Form1 is cancelled nothing is read, so Initialized stays False and record, clear,
        ' execute and finish do nothing.
        If Form1.Cancelled Then Exit Sub
        ' A single click is acted on only after the system double-click time passes with no second
        ' click.
        Me.MMTimerDoubleClick.Interval = SystemInformation.DoubleClickTime

        WarpSW = Form1.LabelMacroSWs.Tag.ToString
        PointSW = Form1.LabelMacroSWs.Text
        Opa = CInt(Form1.LabelMacroColor.Tag)
        MC = System.Drawing.Color.FromArgb(CInt(Form1.LabelMacroColor.Text))
        PC = System.Drawing.Color.FromArgb(CInt(Form1.LabelMacroLine.Text))
        SC = System.Drawing.Color.FromArgb(CInt(Form1.LabelMacroForeColor.Text))
        LW = CInt(Form1.LabelMacroLine.Tag.ToString)
        ' LabelClicksMacroSWs.Text needs at least four digits, e.g. "1342" gives record on left
        ' single, execute on right single, clear on left double and finish on middle single.
        Click1 = Form1.LabelClicksMacroSWs.Text.Substring(0, 1)
        Click2 = Form1.LabelClicksMacroSWs.Text.Substring(1, 1)
        Click3 = Form1.LabelClicksMacroSWs.Text.Substring(2, 1)
        Click4 = Form1.LabelClicksMacroSWs.Text.Substring(3, 1)
        miliSec = Form1.LabelmiliSec.Text
        MacroSlower = Form1.LabelMacroSlower.Text
        MacroCharPts = Form1.LabelMacroCharPts.Text
        ' Characters 0 and 2 of LabelCycleMeter.Text are read, e.g. "4/0" gives CycleMeter 4 and
        ' CycleThird 0.
        CycleMeter = Form1.LabelCycleMeter.Text.Substring(0, 1)
        CycleThird = Form1.LabelCycleMeter.Text.Substring(2, 1)
        MacroSoundSW = Form1.LabelMacroSound.Text
        UFOsize = Form1.LabelUFOsize.Text
        UFOshape = Form1.LabelUFOshape.Text
        GijiDekaSW = Form1.LabelGijiDeka.Text
        ClickTextProc()

        ' Example: "100,200/300,400/" splits into "100,200", "300,400" and a trailing empty record
        ' that is skipped, giving RP = {(100,200),(300,400)} and Clicks = 2.
        Dim RecordsString As String = Form1.LabelMacroPoints.Text   ' X1,Y1/X2,Y2/X3,Y3/   形式の文字列が渡されている
        If RecordsString.Contains("/") Then
            Dim i As Integer = 0
            Dim C, c0 As Integer : C = 0 : c0 = 0
            For Each Record As String In RecordsString.Split("/")
                If Record <> "" Then  ' X1,Y1のデータがそこにある
                    c0 = Record.IndexOf(",")
                    C = CInt(Record.Substring(0, c0))  ' CはX1
                    c0 = CInt(Record.Substring(c0 + 1, Record.Length - c0 - 1))  ' c0はY1
                    ' RP grows one slot per record; text with no "/" leaves RP as its single
                    ' placeholder and Clicks at 0.
                    ReDim Preserve RP(i)
                    RP(i).X = C
                    RP(i).Y = c0
                    i += 1
                    Clicks = i
                End If
            Next
        End If

        Me.bitmap = My.Resources.dummyGif
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        ' With Opaque set, the background is not erased before painting, and OnPaint fills the
        ' client area with this image instead.
        Me.SetStyle(ControlStyles.Opaque, True)

        Me.Opacity = Opa / 100
        Me.BackColor = MC
        Me.Label1.BackColor = MC

        AddHandler Label1.Paint, AddressOf Label1_Paint

        ' Setting TopMost and clearing it again brings the window to the front without keeping it
        ' above other windows.
        Me.TopMost = True
        Me.TopMost = False

        Me.Activate()

        ' The step period is scaled by MacroSlower, e.g. 200 ms * 1.5 = 300 ms. Both timers get
        ' the same value, and TimerMili_selectionStart starts only one of them.
        TimerMiliSec.Interval = miliSec * MacroSlower
        TimerMiliSecDX.Interval = miliSec * MacroSlower
        TimerMiliSecDX.AutoReset = True
        ' SynchronizingObject raises Elapsed on the form's UI thread, so the shared tick routine
        ' runs there like the WinForms timer's Tick.
        TimerMiliSecDX.SynchronizingObject = Me

        ' Sub-step period for walking; TimerMili_TickProcess divides by it to get the number of
        ' points per segment.
        TimerNanoSec.Interval = 15

        Initialized = True

    End Sub

    ''' <summary>
    ''' Builds the help text, naming for each action its chosen gesture from ClickTexts plus its
    ''' keys. The Click digits index ClickTexts one-based, so each must lie in 1-6.
    ''' </summary>
    Private Sub ClickTextProc()
        ClickText = "1.記録=" & ClickTexts(CInt(Click1) - 1) & "/Space" & vbCrLf & _
                    "2.消去=" & ClickTexts(CInt(Click3) - 1) & "/Delete" & vbCrLf & _
                    "3.実行=" & ClickTexts(CInt(Click2) - 1) & "/Enter" & vbCrLf & _
                    "4.完了=" & ClickTexts(CInt(Click4) - 1) & "/[5]" & vbCrLf & _
                    "終了： E/Q/[9]/end " & vbCrLf & _
                    "設定： S/A/[8]/esc " & vbCrLf & _
                    "再開： R/Z/[7]/home"
    End Sub

    ''' <summary>
    ''' Both replay timers and the other timers are stopped first, then all four are disposed.
    ''' </summary>
    Private Sub FormMacro_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TimerMili_STOPproc()
        TimerNanoSec.Stop()
        MMTimerDoubleClick.Stop()

        TimerMiliSec.Dispose()
        TimerMiliSecDX.Dispose()
        TimerNanoSec.Dispose()
        MMTimerDoubleClick.Dispose()
    End Sub

    Private Sub Label1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim LC As String = ""
        Dim NS As String = ""

        Dim y0 As Integer
        Dim y1 As Integer
        Dim f2 As New System.Drawing.Font(Label1.Font.Name, 20, FontStyle.Regular)
        Dim sf As New StringFormat()
        Dim myBrush2 As New SolidBrush(SC)
        Dim myBrush As New SolidBrush(PC)
        Dim p As Pen = New Pen(myBrush, LW)
        p.StartCap = LineCap.Round
        p.EndCap = LineCap.ArrowAnchor

        Dim tmpPoint As Point
        ' This local text shadows the integer replay counter field TC.
        Dim TC As String = ""
        Dim i As Integer
        Dim x0 As Integer
        Dim x1 As Integer
        Dim f4 As System.Drawing.Font
        Dim Fst1 As FontStyle
        Dim f5size As Single
        Dim dispX, dispY As Integer

        TC = "X= " & CP.X.ToString & vbCrLf & "Y= " & CP.Y.ToString & vbCrLf & ClickText

        ' Crosshair arms reach 20 pixels each way from CP.
        x0 = CP.X - 20
        x1 = CP.X + 20
        y0 = CP.Y - 20
        y1 = CP.Y + 20

        e.Graphics.DrawLine(Pens.Black, CP.X, y0, CP.X, y1)
        e.Graphics.DrawLine(Pens.Black, x0, CP.Y, x1, CP.Y)

        Dim X_and_Y_SizeF As SizeF = e.Graphics.MeasureString(TC, f2, 1000, sf)
        tmpPoint = New Point(CP.X + 15, CP.Y + 15)
        ' The text sits 15 px below-right of the cursor and flips left and/or above when it would
        ' pass the working area, e.g. CP.X 1800 with a 300 px box and a 1920 px area gives 1815 +
        ' 300 > 1920, so X becomes 1500.
        Select Case True
            Case (tmpPoint.X + CInt(X_and_Y_SizeF.Width)) > SystemInformation.WorkingArea.Width And (tmpPoint.Y + CInt(X_and_Y_SizeF.Height)) > SystemInformation.WorkingArea.Height
                tmpPoint.X = CP.X - CInt(X_and_Y_SizeF.Width)
                tmpPoint.Y = CP.Y - CInt(X_and_Y_SizeF.Height)
            Case (tmpPoint.X + CInt(X_and_Y_SizeF.Width)) > SystemInformation.WorkingArea.Width And (tmpPoint.Y + CInt(X_and_Y_SizeF.Height)) <= SystemInformation.WorkingArea.Height
                tmpPoint.X = CP.X - CInt(X_and_Y_SizeF.Width)
            Case (tmpPoint.X + CInt(X_and_Y_SizeF.Width)) <= SystemInformation.WorkingArea.Width And (tmpPoint.Y + CInt(X_and_Y_SizeF.Height)) > SystemInformation.WorkingArea.Height
                tmpPoint.Y = CP.Y - CInt(X_and_Y_SizeF.Height)
        End Select
        e.Graphics.DrawString(TC, f2, myBrush2, tmpPoint)

        ' Each consecutive pair gets a line whose arrow cap points at the later point; fewer than
        ' two real points draw no line.
        If Clicks > 1 Then
            For i = 0 To RP.Length - 2
                e.Graphics.DrawLine(p, RP(i), RP(i + 1))
            Next
        End If

        ' Numbers are one-based at each point, in a bold font scaled by MacroCharPts, e.g. a 9 pt
        ' label font with factor 2 gives 18 pt.
        If PointSW AndAlso Clicks >= 1 Then
            f4 = Label1.Font
            Fst1 = FontStyle.Bold
            f5size = f4.Size
            f5size = f5size * MacroCharPts
            f4 = New Font(f4.FontFamily, f5size, Fst1)
            For i = 0 To RP.Length - 1
                e.Graphics.DrawString((i + 1).ToString, f4, myBrush2, RP(i))
            Next
            f4.Dispose()
        End If

        f2.Dispose() : sf.Dispose()
        ' Leaving the text empty means the next mouse move's " " is a real change, which makes the
        ' label repaint at the new CP.
        Label1.Text = ""
        myBrush2.Dispose() : myBrush.Dispose() : p.Dispose()
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, Label1.MouseMove
        CP = System.Windows.Forms.Cursor.Position
        Label1.Text = " "
    End Sub

    Private Sub Label1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        ' Click count and button are kept for MMTimerDoubleClick_Elapsed and Label1_MouseUp.
        Eclicks = e.Clicks
        Select Case e.Button
            Case MouseButtons.Left : mouseButton = "L"
            Case MouseButtons.Middle : mouseButton = "M"
            Case MouseButtons.Right : mouseButton = "R"
        End Select

        ' A first click only arms the timer; its action runs in MMTimerDoubleClick_Elapsed unless
        ' a second click arrives in time.
        If e.Clicks = 1 Then
            MMTimerDoubleClick.Enabled = True
            MMTimerDoubleClick.Start()
        End If
        ' A second click cancels the pending single action and runs the double-click action for
        ' codes 4-6. Select Case True takes only the first match, so a code shared by two actions
        ' runs record before clear. Execute is left to the button release in Label1_MouseUp.
        If e.Clicks = 2 Then
            MMTimerDoubleClick.Stop()
            Select Case e.Button
                Case MouseButtons.Left
                    Select Case True
                        Case Click1 = "4" : PointsRecording()
                        Case Click3 = "4" : PointsLastClear()
                        Case Click2 = "4" : Exit Sub
                        Case Click4 = "4" : MacroFinish()
                    End Select
                Case MouseButtons.Middle
                    Select Case True
                        Case Click1 = "5" : PointsRecording()
                        Case Click3 = "5" : PointsLastClear()
                        Case Click2 = "5" : Exit Sub
                        Case Click4 = "5" : MacroFinish()
                    End Select
                Case MouseButtons.Right
                    Select Case True
                        Case Click1 = "6" : PointsRecording()
                        Case Click3 = "6" : PointsLastClear()
                        Case Click2 = "6" : Exit Sub
                        Case Click4 = "6" : MacroFinish()
                    End Select
            End Select
        End If
    End Sub

    Private Sub MMTimerDoubleClick_Elapsed(sender As Object, e As System.EventArgs) Handles MMTimerDoubleClick.Elapsed
        MMTimerDoubleClick.Stop()

        ' After a double click Eclicks is 2, so a late timer expiry does nothing.
        If Eclicks = 2 Then Exit Sub
        Select Case mouseButton
            Case "L"
                Select Case True
                    Case Click1 = "1" : PointsRecording()
                    Case Click3 = "1" : PointsLastClear()
                    Case Click2 = "1" : MacroExecution()
                    Case Click4 = "1" : MacroFinish()
                End Select
            Case "M"
                Select Case True
                    Case Click1 = "2" : PointsRecording()
                    Case Click3 = "2" : PointsLastClear()
                    Case Click2 = "2" : MacroExecution()
                    Case Click4 = "2" : MacroFinish()
                End Select
            Case "R"
                Select Case True
                    Case Click1 = "3" : PointsRecording()
                    Case Click3 = "3" : PointsLastClear()
                    Case Click2 = "3" : MacroExecution()
                    Case Click4 = "3" : MacroFinish()
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Eclicks is still 2 from the double-click MouseDown, so the matching execute code runs when
    ''' the button is released.
    ''' </summary>
    Private Sub Label1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseUp
        If Eclicks = 2 Then
            Select Case e.Button
                Case MouseButtons.Left
                    Select Case True
                        Case Click2 = "4" : MacroExecution()
                    End Select
                Case MouseButtons.Middle
                    Select Case True
                        Case Click2 = "5" : MacroExecution()
                    End Select
                Case MouseButtons.Right
                    Select Case True
                        Case Click2 = "6" : MacroExecution()
                    End Select
            End Select
        End If
    End Sub

    Private Sub PointsRecording()
        If Initialized = False Then Exit Sub

        ' Any replay in progress stops before the list changes.
        TimerMili_STOPproc()
        TimerNanoSec.Stop()

        ' With Clicks 0 this reuses slot 0 and replaces the placeholder; with Clicks 2, RP grows
        ' to three elements and CP goes into index 2.
        ReDim Preserve RP(Clicks)             ' アレイの大きさを積算
        RP(Clicks) = CP                    ' カーソル位置をアレイに保存
        Clicks = Clicks + 1                      ' クリック数を増やす

        ' Saving after each change keeps Form1.LabelMacroPoints in step with RP.
        PointsSaving()
    End Sub

    Private Sub MacroExecution()
        If Initialized = False Then Exit Sub

        ' Replay needs at least two points; the form stays hidden until the tick routine passes
        ' the last point.
        If Clicks > 1 Then
            Me.Visible = False

            ' Resetting TC and ti makes replay begin at RP(0).
            TC = 0
            ti = 0
            TimerMili_selectionStart()

            PointsSaving()

        End If

        ' The four UFO forms are closed and disposed whether or not replay started.
        FormUFOcarpet.Close() : FormUFOcarpet.Dispose()
        FormUFOshape.Close() : FormUFOshape.Dispose()
        FormUFOcursor.Close() : FormUFOcursor.Dispose()
        FormUFOscanner.Close() : FormUFOscanner.Dispose()
    End Sub

    Private Sub PointsLastClear()
        If Initialized = False Then Exit Sub

        Dim i As Integer

        TimerMili_STOPproc()
        TimerNanoSec.Stop()

        ' RP and MP each lose their last element but never drop below one, so removing the only
        ' real point keeps it as a placeholder while Clicks falls to 0 and saving writes an empty
        ' string.
        i = RP.Count - 1
        If i > 0 Then ReDim Preserve RP(i - 1)

        i = MP.Count - 1
        If i > 0 Then ReDim Preserve MP(i - 1)

        If cycle > 0 Then cycle = cycle - 1

        If Clicks > 0 Then Clicks = Clicks - 1

        ' Walk indices are reset so a later replay starts from the beginning.
        mi = 0 : TC = 0 : ti = 0

        FormUFOcarpet.Close() : FormUFOcarpet.Dispose()
        FormUFOshape.Close() : FormUFOshape.Dispose()
        FormUFOcursor.Close() : FormUFOcursor.Dispose()
        FormUFOscanner.Close() : FormUFOscanner.Dispose()

        PointsSaving()
        Me.Refresh()
    End Sub

    Private Sub MacroFinish()
        If Initialized = False Then Exit Sub

        Me.WindowState = FormWindowState.Minimized


        PointsSaving()

        ' "Form1" restores Form1, maximised when LabelModeSW reads False. The three UFO names go
        ' through GoBackToUFO, and any other value leaves only the minimise and save.
        Select Case LabelMacroStartSW.Text
            Case "Form1"
                Form1.TopMost = True
                Form1.Visible = True
                If Form1.LabelModeSW.Text = False Then
                    Form1.WindowState = FormWindowState.Maximized
                Else
                    Form1.WindowState = FormWindowState.Normal
                End If

                Form1.Form1_ShownProc()
                Form1.Button1.Select()
                Form1.Activate()

            Case "UFOcursor", "UFOscanner", "UFOcarpet"
                GoBackToUFO()
        End Select

    End Sub

    Private Sub PointsSaving()
        If Initialized = False Then Exit Sub

        Dim TextButtons As String = ""
        ' Writes "X,Y/" per point, e.g. (100,200),(300,400) gives "100,200/300,400/", the format
        ' Form1_Load parses. With Clicks 0 the placeholder is skipped and an empty string is
        ' stored.
        If Not Clicks <= 0 Then
            For i As Integer = 0 To RP.Length - 1
                TextButtons = TextButtons & RP(i).X.ToString & "," & RP(i).Y.ToString & "/"
            Next
        End If
        Form1.LabelMacroPoints.Text = TextButtons
    End Sub

    Private Sub GoBackToUFO()
        If Initialized = False Then Exit Sub

        ' All four forms are closed and disposed, then rePositioning runs before FormUFOcarpet is
        ' shown.
        FormUFOcarpet.Close()
        FormUFOcarpet.Dispose()
        FormUFOshape.Close()
        FormUFOshape.Dispose()
        FormUFOcursor.Close()
        FormUFOcursor.Dispose()
        FormUFOscanner.Close()
        FormUFOscanner.Dispose()

        rePositioning()

        FormUFOcarpet.Show()

        ' Besides the carpet, the start mode picks a second form to show; "UFOcarpet" instead sets
        ' the carpet's Labelsw text.
        Select Case LabelMacroStartSW.Text
            Case "UFOcursor" : FormUFOshape.Show()
            Case "UFOscanner" : FormUFOscanner.Show()
            Case "UFOcarpet" : FormUFOcarpet.Labelsw.Text = "Carpet"
        End Select


        ' Resetting cycle to -1 makes the next replay tick start on beat 0.
        cycle = -1
    End Sub

    ''' <summary>
    ''' The image is stretched over the whole client rectangle; with the Opaque style this is the
    ''' only background fill.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)

        e.Graphics.DrawImage(bitmap, Me.ClientRectangle)
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' Each action has several keys across letters, the digit row, the numpad and function
            ' keys.
            Case Keys.Q, Keys.NumPad9, Keys.F9, Keys.E, Keys.D9, Keys.End
                Me.Close() : Me.Dispose()
                Form1.Close()
                System.Windows.Forms.Application.Exit()
            Case Keys.Space, Keys.Decimal, Keys.NumPad1, Keys.F1, Keys.D1, Keys.OemPeriod
                PointsRecording()
            Case Keys.Delete, Keys.Divide, Keys.NumPad2, Keys.F2, Keys.D2, Keys.Back
                PointsLastClear()


            Case Keys.Z, Keys.NumPad7, Keys.F7, Keys.R, Keys.D7, Keys.Home
                Form1.Label_Restart.Text = "Restart"
            Case Keys.S, Keys.NumPad8, Keys.F8, Keys.A, Keys.D8, Keys.Escape
                ' The settings keys close and dispose this form, open FormSettings, then exit the
                ' application if Form1.Quit_UnSAVE is True.
                Me.Close() : Me.Dispose()
                FormSettings.Show()
                If Form1.Quit_UnSAVE = True Then
                    Form1.Close()
                    System.Windows.Forms.Application.Exit()
                End If

            ' The page and plus/minus keys toggle the help text off and on.
            Case Keys.PageDown, Keys.PageUp, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                If Not ClickText = "" Then
                    ClickText = ""
                Else
                    ClickTextProc()
                End If
            Case Keys.Enter, Keys.Multiply, Keys.NumPad3, Keys.F3, Keys.D3, Keys.Return
                MacroExecution()
            Case Keys.D4, Keys.D5, Keys.D6, Keys.F4, Keys.F5, Keys.F6, Keys.NumPad4, Keys.NumPad5, Keys.NumPad6
                MacroFinish()
        End Select
    End Sub

    ''' <summary>
    ''' The precision timer's Elapsed and the WinForms timer's Tick share one tick routine.
    ''' </summary>
    Private Sub Timer1_miliSecDX_Elapsed(sender As Object, e As System.EventArgs) Handles TimerMiliSecDX.Elapsed
        TimerMili_TickProcess()
    End Sub

    Private Sub TimerMiliSec_Tick(sender As Object, e As System.EventArgs) Handles TimerMiliSec.Tick
        TimerMili_TickProcess()
    End Sub

    Private Sub TimerMili_TickProcess()

        ' cycle runs 0 to CycleMeter-1, and moves happen only on beat 0. With CycleMeter 4 and a
        ' 300 ms interval, the cursor steps every 1200 ms and the other ticks only play sounds.
        cycle = cycle + 1                             '  早送りかウォークの分岐
        If cycle > CycleMeter - 1 Then cycle = 0
        If cycle = 0 Then

            ' Warp jumps straight to RP(ti) each step; with three points, ti 0, 1 and 2 jump, and
            ' at ti 3 both timers stop and the form reappears.
            If WarpSW = True Then                  '_____________________________ < <  < <　　ワープ
                Select Case ti
                    Case Is < RP.Length
                        Cursor.Position = RP(ti)

                    Case Is >= RP.Length
                        TimerNanoSec.Stop() : TimerMili_STOPproc()
                        Me.Visible = True

                End Select
                ti = ti + 1

            Else                   '_____________________________ <　<　早送りか>　>　歩行の分岐

                Select Case ti
                    Case Is < RP.Length
                        ' The first walk step places the cursor on RP(0) and sets TC to 1. The
                        ' increment below makes TC 2, so the next step starts the first segment.
                        If ti = 0 Then                                        '_____ <  スタートアップ最初（準備）
                            Cursor.Position = RP(ti) : TC = 1
                            ti = 1

                        Else                                                '_____ <　　ポイント間の線描き
                            ' Segments start only on even TC, that is on every other step. row
                            ' counts the 15 ms sub-steps in one full cycle, e.g. 400 ms * 4 / 15 =
                            ' 106.67, stored as 107.
                            If TC Mod 2 = 0 Then : Dim j, row As Integer : row = TimerMiliSec.Interval * CycleMeter / TimerNanoSec.Interval

                                ' MP holds row+1 points from P0 to P1 inclusive, e.g. P0 (0,0), P1
                                ' (107,214) and row 107 give (j, 2j) and end exactly on P1.
                                ReDim MP(row)

                                Dim P0 As Point = RP(ti - 1)            ' 描く線の両端をPointで求める
                                Dim P1 As Point = RP(ti)
                                For j = 0 To row Step +1               '  線の引くポイント数だけ繰り返し
                                    MP(j).X = CInt(P0.X + ((P1.X - P0.X) / row) * j)
                                    MP(j).Y = CInt(P0.Y + ((P1.Y - P0.Y) / row) * j)
                                Next

                                mi = 0
                                TimerNanoSec.Start() : ti = ti + 1
                            End If
                        End If

                    ' ti = RP.Length adds one extra step so the last segment can be walked before
                    ' the stop at RP.Length+1.
                    Case Is = RP.Length : ti = ti + 1
                    Case Is >= RP.Length + 1
                        TimerNanoSec.Stop() : TimerMili_STOPproc()
                        Me.Visible = True

                End Select
                TC = TC + 1
            End If
        End If
        ' Beat 0 plays wavPath0, beats 1 and 3 play wavPath1, and beat 2 plays wavPath0 only when
        ' CycleThird is 0. Beats above 3 are silent.
        If MacroSoundSW Then
        Select Case cycle

            Case 0 : Form1.PlaySoundWave(Form1.wavPath0)
            Case 1 : Form1.PlaySoundWave(Form1.wavPath1)
            Case 2 : If CycleThird = 0 Then : Form1.PlaySoundWave(Form1.wavPath0)
                Else : Form1.PlaySoundWave(Form1.wavPath1)
                End If
            Case 3 : Form1.PlaySoundWave(Form1.wavPath1)
        End Select
        End If
    End Sub

    Private Sub TimerMili_selectionStart()
        ' Label_PrecisionTimerSW reading False picks the WinForms timer; otherwise the timer set
        ' up with SynchronizingObject in Form1_Load runs.
        If Form1.Label_PrecisionTimerSW.Text = False Then
            TimerMiliSec.Start()
        Else
            TimerMiliSecDX.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Both timers are stopped because either one may be the running timer.
    ''' </summary>
    Private Sub TimerMili_STOPproc()
        TimerMiliSec.Stop()
        TimerMiliSecDX.Enabled = False
    End Sub

    Private Sub TimerNanoSec_Tick(sender As Object, e As System.EventArgs) Handles TimerNanoSec.Tick
        ' The cursor moves one MP point per 15 ms tick, and the timer stops itself after the last
        ' point, so MP must be rebuilt and mi reset before each Start.
        Cursor.Position = MP(mi)

        mi = mi + 1
        If mi > MP.Length - 1 Then TimerNanoSec.Stop()
    End Sub

End Class
