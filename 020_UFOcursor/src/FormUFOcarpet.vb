''' <summary>
''' Shows a topmost window in the carpet color that either blinks in time with a repeating tick
''' cycle or stays shown, and turns mouse and keyboard gestures on it into the program's actions.
''' Load reads every setting from the text of labels on Form1, and Initialized must be set there
''' before SpeedChange, UFOchg2Scanner or MacroStartExit will act. Other forms drive the window by
''' writing command words into Labelsw, whose TextChanged handler sets TimerSW and starts or stops
''' one of two timers. Each tick goes through TickProcess, which advances cycle, plays sounds and
''' flips swBlink to show or hide the window. A single click waits out the system double-click time
''' on MMTimerDoubleClick, while a double click acts at once; both are routed through the six Click
''' codes.
''' </summary>
Public Class FormUFOcarpet
    Dim dispX As Integer
    Dim dispY As Integer
    Dim miliSec As Integer
    ''' <summary>
    ''' When True, the shown phase puts the window at its normal size, centered on the mouse; when
    ''' False, the window is maximized.
    ''' </summary>
    Dim carpetNormSW As Boolean
    Dim CarpetSoundSW As Boolean
    Dim CarpetColor As Color
    Dim CarpetSpeedmeterColor As Color
    Dim CarpetMessageColor As Color
    ''' <summary>
    ''' Multiplier applied to miliSec for both timer intervals; for example, miliSec 100 and
    ''' BrinkSlower 1.5 give a tick every 150 ms.
    ''' </summary>
    Dim BrinkSlower As Double
    ''' <summary>
    ''' Gate read by TickProcess, which ignores any tick that arrives while this is False, so
    ''' stopping clears this flag and also calls Timer1miliSec_STOPproc.
    ''' </summary>
    Dim TimerSW As Boolean
    ''' <summary>
    ''' Current blink phase: False means the next tick shows the window, True means it is minimized
    ''' and hidden. TickProcess flips it each time cycle returns to 0.
    ''' </summary>
    Dim swBlink As Boolean
    Dim player As System.Media.SoundPlayer
    Dim i As Integer
    Dim GijiDekaSW As Boolean
    Dim Cp As Point
    Dim Mp As Point
    Dim UFOsize As Integer
    Dim UFOshape As String 'UFOのシェイプ
    ''' <summary>
    ''' Position within the tick cycle, counting 0 to CycleMeter - 1. It is not reset when a timer
    ''' restarts, so a new run continues from the last value.
    ''' </summary>
    Dim cycle As Integer
    ''' <summary>
    ''' CycleMeter is the number of ticks per cycle, and CycleThird chooses which sound plays at
    ''' cycle step 2.
    ''' </summary>
    Dim CycleMeter As Integer
    Dim CycleThird As Integer
    ''' <summary>
    ''' Click1 to Click6 each hold one digit set on Form1: 1 to 3 mean a single left, middle or
    ''' right click, and 4 to 6 a double click of the same buttons. Click1 runs ClickProc (single
    ''' clicks only), Click2 runs SpeedChange, Click4 runs MacroStartExit and Click5 runs
    ''' UFOchg2Scanner.
    ''' </summary>
    Dim Click1 As String
    Dim Click2 As String
    Dim Click3 As String
    Dim Click4 As String
    Dim Click5 As String
    Dim Click6 As String
    ''' <summary>
    ''' Speed step, one of 1, 2, 4 or 8, cycled by SpeedChange and shown as the speed meter glyph.
    ''' </summary>
    Dim Transmission As Integer
    ''' <summary>
    ''' Click count of the latest MouseDown, checked later by the double-click timer and by MouseUp
    ''' to tell a single click from the first press of a double click.
    ''' </summary>
    Dim Eclicks As Integer
    Dim mouseButton As String
    Dim Hani1 As Point
    Dim Hani2 As Point
    ''' <summary>
    ''' Set at the end of Load; SpeedChange, UFOchg2Scanner and MacroStartExit return at once while
    ''' it is False.
    ''' </summary>
    Dim Initialized As Boolean

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Settings arrive as label text on Form1 and are converted here. Text that CInt, CDbl or
        ' CBool cannot convert throws, and Load stops before Initialized is set.
        miliSec = CInt(Form1.LabelmiliSec.Text)
        BrinkSlower = CDbl(Form1.LabelBrinkSlower.Text)
        carpetNormSW = CBool(Form1.LabelcarpetNorm.Text)
        CarpetColor = Color.FromArgb(CInt(Form1.LabelCarpetColor.Text))
        CarpetSpeedmeterColor = Color.FromArgb(CInt(Form1.LabelCarpetSpeedMeterColor.Text))
        ' The cycle setting packs two digits: the first character gives the ticks per cycle and
        ' the third the step-2 sound choice. For a text whose first and third characters are 4 and
        ' 1, CycleMeter is 4 and CycleThird is 1.
        CycleMeter = CInt(Form1.LabelCycleMeter.Text.Substring(0, 1))
        CycleThird = CInt(Form1.LabelCycleMeter.Text.Substring(2, 1))
        CarpetSoundSW = CBool(Form1.LabelCarpetSound.Text)
        Transmission = CInt(Form1.LabelTransmission.Text)
        CarpetSize_Reset()
        ' Opacity is stored as a whole percentage, so 80 becomes 0.8.
        Me.Opacity = CInt(Form1.LabelOpacity3.Text) / 100
        Me.BackColor = CarpetColor
        Me.Location = New Point(CInt(Form1.LabelcarpetX.Text), CInt(Form1.LabelcarpetY.Text))
        Me.TopMost = True

        ' A single click is acted on only after this system double-click interval passes, so a
        ' second press can cancel the pending single-click action.
        MMTimerDoubleClick.Interval =
            System.Windows.Forms.SystemInformation.DoubleClickTime

        ' Six one-character codes, one per action slot; the text needs at least six characters, or
        ' Substring throws.
        Click1 = Form1.LabelClicksCrsrSWs.Text.Substring(0, 1)
        Click2 = Form1.LabelClicksCrsrSWs.Text.Substring(1, 1)
        Click3 = Form1.LabelClicksCrsrSWs.Text.Substring(2, 1)
        Click4 = Form1.LabelClicksCrsrSWs.Text.Substring(3, 1)
        Click5 = Form1.LabelClicksCrsrSWs.Text.Substring(4, 1)
        Click6 = Form1.LabelClicksCrsrSWs.Text.Substring(5, 1)

        ' The speed meter and message start out drawn in the background color, so they stay
        ' invisible until a setting or UFOcarpetMessage gives them another ForeColor.
        LabelSpeedMeter.Text = " "
        LabelSpeedMeter.BackColor = Me.BackColor
        LabelSpeedMeter.ForeColor = Me.BackColor
        ' The label text is converted to Boolean, so it must read as True or False. The glyph gets
        ' shorter as the step grows, from a full block at 1 to the lowest bar at 8.
        If Form1.LabelCarpetSpeedMeter.Text Then
            Select Case Form1.LabelTransmission.Text
                Case "1"
                    LabelSpeedMeter.Text = "█"
                Case "2"
                    LabelSpeedMeter.Text = "▆"
                Case "4"
                    LabelSpeedMeter.Text = "▃"
                Case "8"
                    LabelSpeedMeter.Text = "▂"
            End Select
            LabelSpeedMeter.ForeColor = CarpetSpeedmeterColor
        End If

        Label_Message.Text = ""
        Label_Message.BackColor = Me.BackColor
        Label_Message.ForeColor = Me.BackColor

        ' Both timers get the same interval, but only one is started, chosen by
        ' Timer1miliSec_selectionStart.
        Timer1miliSec.Interval = miliSec * BrinkSlower
        Timer1miliSecDX.Interval = miliSec * BrinkSlower
        Timer1miliSecDX.AutoReset = True
        ' With SynchronizingObject set, Elapsed of this System.Timers.Timer is raised on the
        ' form's thread, so TickProcess can change the window directly.
        Timer1miliSecDX.SynchronizingObject = Me
        Initialized = True

    End Sub


    Private Sub FormUFOcarpet_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' All three timers are stopped and freed so that no tick or delayed click reaches a
        ' closing form.
        Timer1miliSec.Stop()
        Timer1miliSecDX.Enabled = False
        MMTimerDoubleClick.Stop()
        Timer1miliSec.Dispose()
        Timer1miliSecDX.Dispose()
        MMTimerDoubleClick.Dispose()
    End Sub

    Private Sub FormUFOcarpet_MouseDown(sender As Object, e As MouseEventArgs) Handles LabelSpeedMeter.MouseDown, Label_Message.MouseDown, Me.MouseDown
        ' e.Clicks is 1 on the first press and 2 on a second press within the double-click time;
        ' the value is kept for the Elapsed and MouseUp handlers.
        Eclicks = e.Clicks

        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                mouseButton = "L"
            Case Windows.Forms.MouseButtons.Middle
                mouseButton = "M"
            Case Windows.Forms.MouseButtons.Right
                mouseButton = "R"
        End Select

        ' On a first press, the wait starts or restarts, and the action is chosen later in
        ' MMTimerDoubleClick_Elapsed.
        If e.Clicks = 1 Then
            MMTimerDoubleClick.Enabled = True
            MMTimerDoubleClick.Start()
        End If
        ' On a second press, the pending single-click wait is cancelled and the double click acts
        ' now, using codes 4, 5 and 6 for left, middle and right.
        If e.Clicks = 2 Then
            MMTimerDoubleClick.Stop()
            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left

                    ' Select Case True takes the first slot whose code matches, so a gesture
                    ' assigned to Click1 or Click3 ends the lookup before the later slots are
                    ' tested.
                    Select Case True
                        Case Click1 = "4"

                        Case Click3 = "4"

                        Case Click2 = "4"
                            SpeedChange()
                        Case Click5 = "4"
                            UFOchg2Scanner()
                        Case Click4 = "4"
                            MacroStartExit()
                        Case Click6 = "4"

                    End Select

                Case Windows.Forms.MouseButtons.Middle
                    Select Case True
                        Case Click1 = "5"

                        Case Click3 = "5"

                        Case Click2 = "5"
                            SpeedChange()
                        Case Click5 = "5"
                            UFOchg2Scanner()
                        Case Click4 = "5"
                            MacroStartExit()
                        Case Click6 = "5"

                    End Select

                Case Windows.Forms.MouseButtons.Right
                    Select Case True
                        Case Click1 = "6"

                        Case Click3 = "6"

                        Case Click2 = "6"
                            SpeedChange()
                        Case Click5 = "6"
                            UFOchg2Scanner()
                        Case Click4 = "6"
                            MacroStartExit()
                        Case Click6 = "6"


                    End Select
            End Select
        End If
    End Sub

    Private Sub MMTimerDoubleClick_Elapsed(sender As Object, e As EventArgs) Handles MMTimerDoubleClick.Elapsed
        ' The timer is stopped first so that it fires only once per click.
        MMTimerDoubleClick.Stop()

        ' A double click was already handled in MouseDown.
        If Eclicks = 2 Then
            Exit Sub
        End If

        ' mouseButton was set by the latest MouseDown; any button other than left, middle or right
        ' leaves the previous value in place.
        Select Case mouseButton
            Case "L"
                Select Case True
                    Case Click1 = "1"
                    ' When Form1's mouse-up mode is on, slot 1 is handled by FormUFOcarpet_MouseUp
                    ' instead, so ClickProc is skipped here; the other slots still wait for this
                    ' timer.
                    If Form1.Label_ClickMouseUP.Text Then
                    Else
                        ClickProc()
                    End If
                    Case Click3 = "1"

                    Case Click2 = "1"
                        SpeedChange()
                    Case Click5 = "1"
                        UFOchg2Scanner()
                    Case Click4 = "1"
                        MacroStartExit()
                    Case Click6 = "1"

                End Select

            Case "M"
                Select Case True
                    Case Click1 = "2"

                        If Form1.Label_ClickMouseUP.Text Then
                        Else
                            ClickProc()
                        End If

                    Case Click3 = "2"

                    Case Click2 = "2"
                        SpeedChange()
                    Case Click5 = "2"
                        UFOchg2Scanner()
                    Case Click4 = "2"
                        MacroStartExit()
                    Case Click6 = "2"

                End Select

            Case "R"
                Select Case True
                    Case Click1 = "3"
                    If Form1.Label_ClickMouseUP.Text Then
                    Else
                        ClickProc()
                    End If
                    Case Click3 = "3"

                    Case Click2 = "3"
                        SpeedChange()
                    Case Click5 = "3"
                        UFOchg2Scanner()
                    Case Click4 = "3"
                        MacroStartExit()
                    Case Click6 = "3"


                End Select

        End Select
    End Sub

    Private Sub FormUFOcarpet_MouseUp(sender As Object, e As MouseEventArgs) Handles LabelSpeedMeter.MouseUp, Label_Message.MouseUp, Me.MouseUp



        ' Acts only in mouse-up mode, where releasing a first click runs ClickProc at once,
        ' without the double-click wait.
        If Form1.Label_ClickMouseUP.Text Then
        Else
            Exit Sub
        End If
        If Eclicks = 1 Then

            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left
                    Select Case True
                        Case Click1 = "1"
                            ClickProc()

                    End Select

                Case Windows.Forms.MouseButtons.Middle
                    Select Case True
                        Case Click1 = "2"
                            ClickProc()

                    End Select
                Case Windows.Forms.MouseButtons.Right
                    Select Case True
                        Case Click1 = "3"
                            ClickProc()

                    End Select
            End Select
        End If
        If Eclicks = 2 Then


        End If

    End Sub
    Private Sub ClickProc()

        ' Either of these two Form1 label states ends the switch to cursor mode early: "Restart"
        ' is written to Form1.Label_Restart and every window is left as it is.
        If Form1.Label_CursolScaner.Text = "N" Then
            Form1.Label_Restart.Text = "Restart"
            Exit Sub
        End If

        If Form1.Label_AfterScaner.Text = "A" Then
            Form1.Label_Restart.Text = "Restart"
            Exit Sub
        End If

        ' The shape and cursor windows are brought forward and the scanner is hidden; then this
        ' form is shown and repositioned before the cursor window is activated.
        FormUFOshape.TopMost = True
        FormUFOshape.Visible = True
        FormUFOshape.WindowState = FormWindowState.Normal
        FormUFOcursor.TopMost = True
        FormUFOcursor.Visible = True
        FormUFOcursor.WindowState = FormWindowState.Normal
        FormUFOscanner.WindowState = FormWindowState.Minimized
        FormUFOscanner.TopMost = False
        FormUFOscanner.Visible = False

        Me.TopMost = True
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        rePositioning()

        FormUFOcursor.Activate()

        ' Blinking ends: the flag and timers are turned off, the phase is reset to shown, and
        ' FormUFOshape is sent "start" through its Labelsw text.
        TimerSW = False
        Timer1miliSec_STOPproc()
        swBlink = False
        FormUFOshape.Labelsw.Text = "start"
        UFOcarpetMessage("Cursor")
    End Sub
    Private Sub MacroStartExit()
        If Initialized = False Then Exit Sub
        ' Toggles the macro window. When it is minimized, it is maximized and the other windows
        ' are closed; when maximized, it is minimized; in the Normal state nothing happens.
        Select Case FormMacro.WindowState
            Case FormWindowState.Minimized
                ' The start-switch label is written before the other windows close, and this form
                ' closes and disposes itself before FormMacro.Activate runs.
                FormMacro.LabelMacroStartSW.Text = "UFOcarpet"
                FormMacro.TopMost = True
                FormMacro.WindowState = FormWindowState.Maximized
                FormUFOscanner.Close()
                FormUFOscanner.Dispose()
                FormUFOcursor.Close()
                FormUFOcursor.Dispose()
                FormUFOshape.Close()
                FormUFOshape.Dispose()
                Me.Close()
                Me.Dispose()

                FormMacro.Activate()
            Case FormWindowState.Maximized
                FormMacro.WindowState = FormWindowState.Minimized
        End Select
    End Sub

    Private Sub Timer1_miliSecDX_Elapsed(sender As Object, e As EventArgs) Handles Timer1miliSecDX.Elapsed
        TickProcess()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1miliSec.Tick
        TickProcess()
    End Sub

    ''' <summary>
    ''' Shared by the handlers of both timers.
    ''' </summary>
    Private Sub TickProcess()
        If TimerSW Then
        Else
            Exit Sub
        End If
        ' With CycleMeter 4, cycle runs 1, 2, 3, 0, 1, ... and swBlink flips at each 0. With 150
        ' ms ticks, the window therefore changes between shown and hidden every 600 ms. With
        ' CycleMeter 1 or less, cycle stays 0 and the phase flips on every tick.
        cycle += 1
        If cycle > CycleMeter - 1 Then
            cycle = 0
        End If

        Select Case cycle

            Case 0
                If CarpetSoundSW Then Form1.PlaySoundWave(Form1.wavPath0)
                If swBlink = True Then
                    swBlink = False
                Else
                    swBlink = True
                End If
            Case 1
                If CarpetSoundSW Then Form1.PlaySoundWave(Form1.wavPath1)
            Case 2
                ' Step 2 plays wavPath0 when CycleThird is 0 and wavPath1 otherwise; step 3 plays
                ' wavPath1, and steps past 3 play nothing.
                If CycleThird = 0 Then
                    If CarpetSoundSW Then Form1.PlaySoundWave(Form1.wavPath0)
                Else
                    If CarpetSoundSW Then Form1.PlaySoundWave(Form1.wavPath1)
                End If

            Case 3
                If CarpetSoundSW Then Form1.PlaySoundWave(Form1.wavPath1)
        End Select

        ' The shown phase repeats on every tick until the next flip, so each tick resizes,
        ' recenters and refreshes the window.
        If swBlink = False Then
            Me.Visible = True
            If carpetNormSW Then

                Me.WindowState = FormWindowState.Normal


                CarpetSize_Reset()

                ' Set the location of the dialog so that it
                ' appears centered on the current mouse position.
                Dim loc As New Point
                ' For example, a cursor at (500, 300) and a 200 x 100 window give the location
                ' (400, 250). The division yields a Double, which is converted back to Integer on
                ' assignment.
                loc.X = Cursor.Position.X - Me.Width / 2
                loc.Y = Cursor.Position.Y - Me.Height / 2
                Me.Location = loc

            Else
                Me.WindowState = FormWindowState.Maximized

            End If

            Me.TopMost = True
            ' The message label is pinned to the bottom-right corner again after each size change.
            Label_Message.Location =
                    New Point(Me.Width - Label_Message.Width, Me.Height - Label_Message.Height)

            Me.Refresh()
        Else
            ' The hidden phase minimizes and hides the window; VisibleChanged then calls
            ' CarpetSize_Reset.
            Me.WindowState = FormWindowState.Minimized
            Me.TopMost = False
            Me.Visible = False
        End If


    End Sub
    ''' <summary>
    ''' Command channel: other forms write a word into Labelsw, and this handler applies it.
    ''' </summary>
    Private Sub Labelsw_TextChanged(sender As Object, e As System.EventArgs) Handles Labelsw.TextChanged


        Select Case Labelsw.Text
            Case "move2"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                ' The words move2, limit, Scanner and move6 clear TimerSW and stop the timers. The
                ' words pause, stop, stop6 and Carpet start a timer, and they differ in the
                ' starting phase: swBlink False shows the window on the first tick, while True
                ' keeps it hidden until the next flip at cycle 0.
                TimerSW = False
                Timer1miliSec_STOPproc()
            Case "pause"
                Me.WindowState = FormWindowState.Minimized
                Me.TopMost = False
                Me.Visible = False
                TimerSW = True
                i = -1
                Timer1miliSec_selectionStart()
                swBlink = False
            Case "stop"
                Me.WindowState = FormWindowState.Minimized
                Me.TopMost = False
                Me.Visible = False
                TimerSW = True
                i = -1
                Timer1miliSec_selectionStart()
                swBlink = True
                UFOcarpetMessage("Blink")
            Case "limit"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = False
                TimerSW = False
                Timer1miliSec_STOPproc()
                UFOcarpetMessage("Cursor")
            Case "Scanner"
                Me.TopMost = True
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                TimerSW = False
                Timer1miliSec_STOPproc()
                swBlink = False
                CarpetSize_Reset()

            Case "move6"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                FormUFOscanner.TopMost = True
                TimerSW = False
                Timer1miliSec_STOPproc()
            Case "stop6"
                Me.WindowState = FormWindowState.Minimized
                Me.Visible = False
                TimerSW = True
                i = -1
                Timer1miliSec_selectionStart()
                swBlink = False
                ' stop6 and Carpet return before the text is cleared, so the word stays in
                ' Labelsw, and writing the same word again raises no TextChanged until the text
                ' changes.
                Exit Sub
            Case "Carpet"
                Me.TopMost = True
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                TimerSW = True
                i = -1
                Timer1miliSec_selectionStart()
                swBlink = True
                UFOcarpetMessage("Blink")
                Exit Sub
            Case Else
                Exit Select

        End Select
        ' Clearing the text raises TextChanged again with an empty string, which falls to Case
        ' Else, and lets the same word be sent again later.
        Labelsw.Text = ""
    End Sub
    Private Sub Timer1miliSec_selectionStart()
        ' The label text must read as a Boolean: True starts the System.Timers.Timer
        ' Timer1miliSecDX, and False starts the form timer Timer1miliSec.
        If Form1.Label_PrecisionTimerSW.Text Then
            Timer1miliSecDX.Enabled = True
        Else
            Timer1miliSec.Start()
        End If
    End Sub
    Private Sub Timer1miliSec_STOPproc()
        ' Both timers are stopped, because either one may be running.
        Timer1miliSec.Stop()
        Timer1miliSecDX.Enabled = False
    End Sub
    Private Sub UFOchg2Scanner()
        If Initialized = False Then Exit Sub
        ' The scanner and shape forms are closed and disposed, and FormUFOscanner.Show then
        ' creates a fresh default instance. Before that, Labelsw "Scanner" stops the blinking and
        ' resets this form's size.
        FormUFOscanner.Close()
        FormUFOscanner.Dispose()
        FormUFOshape.Close()
        FormUFOshape.Dispose()
        Labelsw.Text = "Scanner"
        UFOcarpetMessage("Scanner")
        FormUFOscanner.Show()

        FormUFOscanner.Visible = True
        FormUFOscanner.TopMost = True
    End Sub
    Private Sub SpeedChange()
        If Initialized = False Then Exit Sub
        ' Steps through 1 → 2 → 4 → 8 → 1, so 8 becomes 1. Any other value stays as it is but is
        ' still written back.
        Select Case Transmission
            Case 1
                Transmission = 2
            Case 2
                Transmission = 4
            Case 4
                Transmission = 8
            Case 8
                Transmission = 1
        End Select
        ' The new step is written to Form1 so the label there matches this form.
        Form1.LabelTransmission.Text = Transmission.ToString
        SpeedMeter()
    End Sub
    Private Sub SpeedMeter()
        ' Only Text is set here; the ForeColor set in Load stays in effect.
        If Form1.LabelCarpetSpeedMeter.Text Then
            Select Case Transmission
                Case 1
                    LabelSpeedMeter.Text = "█"
                Case 2
                    LabelSpeedMeter.Text = "▆"
                Case 4
                    LabelSpeedMeter.Text = "▃"
                Case 8
                    LabelSpeedMeter.Text = "▂"
            End Select
        End If
    End Sub
    Private Sub FormUFOcarpet_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' End, 9, E and Q quit the application; Escape, 8, A and S open the settings; Home, 7, R
        ' and Z request a restart; PageUp, PageDown, plus and minus toggle the message; 0, 1,
        ' Enter and Space run ClickProc. 3 runs SpeedChange, 4 runs UFOchg2Scanner and 5 runs
        ' MacroStartExit, while Tab and 2 do nothing. Each digit works the same on the number row,
        ' the numpad and the matching function key.
        Select Case e.KeyCode

            Case Keys.End, Keys.D9, Keys.E, Keys.Q, Keys.NumPad9, Keys.F9
                Me.Close()
                Me.Dispose()
                Form1.Close()
                Application.Exit()

            Case Keys.Escape, Keys.D8, Keys.A, Keys.S, Keys.NumPad8, Keys.F8
                ' This form closes itself before the settings open only when this label reads
                ' False.
                If Form1.LabelSettingsAllowToEndUser.Text Then

                Else
                    Me.Close()
                    Me.Dispose()
                End If
                FormSettings.Show()
                ' FormSettings.Show does not block, so Quit_UnSAVE is read straight after the
                ' settings window appears.
                If Form1.Quit_UnSAVE Then
                    Form1.Close()
                    Application.Exit()
                End If

            Case Keys.Home, Keys.D7, Keys.R, Keys.Z, Keys.NumPad7, Keys.F7
                Form1.Label_Restart.Text = "Restart"

            Case Keys.PageUp, Keys.PageDown, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                If Label_Message.Visible = False Then
                    Label_Message.Visible = True
                Else
                    Label_Message.Visible = False
                End If
            Case Keys.D0, Keys.NumPad0, Keys.F10
                ClickProc()
            Case Keys.Enter, Keys.Space, Keys.D1, Keys.NumPad1, Keys.F1
                ClickProc()

            Case Keys.Tab, Keys.D2, Keys.NumPad2, Keys.F2
            Case Keys.D3, Keys.NumPad3, Keys.F3
                SpeedChange()

            Case Keys.D4, Keys.NumPad4, Keys.F4
                UFOchg2Scanner()

            Case Keys.D5, Keys.NumPad5, Keys.F5
                MacroStartExit()

        End Select
    End Sub
    ''' <summary>
    ''' Same key map as FormUFOcarpet_KeyDown, raised when a label has focus; the two handlers must
    ''' be kept in step.
    ''' </summary>
    Private Sub Labels_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles LabelSpeedMeter.PreviewKeyDown, Label_Message.PreviewKeyDown
        Select Case e.KeyCode

            Case Keys.End, Keys.D9, Keys.E, Keys.Q, Keys.NumPad9, Keys.F9
                Me.Close()
                Me.Dispose()
                Form1.Close()
                Application.Exit()

            Case Keys.Escape, Keys.D8, Keys.A, Keys.S, Keys.NumPad8, Keys.F8
                If Form1.LabelSettingsAllowToEndUser.Text Then
                Else
                    Me.Close()
                    Me.Dispose()
                End If
                FormSettings.Show()
                If Form1.Quit_UnSAVE Then
                    Form1.Close()
                    Application.Exit()
                End If

            Case Keys.Home, Keys.D7, Keys.R, Keys.Z, Keys.NumPad7, Keys.F7
                Form1.Label_Restart.Text = "Restart"

            Case Keys.PageUp, Keys.PageDown, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                If Label_Message.Visible = False Then
                    Label_Message.Visible = True
                Else
                    Label_Message.Visible = False
                End If
            Case Keys.D0, Keys.NumPad0, Keys.F10
                ClickProc()
            Case Keys.Enter, Keys.Space, Keys.D1, Keys.NumPad1, Keys.F1
                ClickProc()

            Case Keys.Tab, Keys.D2, Keys.NumPad2, Keys.F2
            Case Keys.D3, Keys.NumPad3, Keys.F3
                SpeedChange()

            Case Keys.D4, Keys.NumPad4, Keys.F4
                UFOchg2Scanner()

            Case Keys.D5, Keys.NumPad5, Keys.F5
                MacroStartExit()

        End Select

    End Sub
    Sub UFOcarpetMessage(ByVal sw As String)

        ' The text is rebuilt only when message display is on; the placement below runs either
        ' way.
        If Form1.LabelCarpetMessageDisp.Text Then
            Label_Message.Text = ""
            ' Each index ends with vbCrLf even when its text is skipped, so every line keeps its
            ' position. With six help texts, "MOVING" gives text 0, a blank line, text 2 and three
            ' blank lines; an unknown word gives only line breaks.
            For index As Integer = 0 To Form1.UFO_HelpTexts.Length - 1

                Select Case sw
                    Case "Cursor"
                        Label_Message.Text += Form1.UFO_HelpTexts(index)

                    Case "MOVING"
                        If index = 0 Or index = 2 Then
                            Label_Message.Text += Form1.UFO_HelpTexts(index)
                        End If

                    Case "Scanner"
                        If index = 1 Or index = 5 Then
                        Else
                            Label_Message.Text += Form1.UFO_HelpTexts(index)
                        End If

                    Case "Blink", "Carpet"
                        If index = 0 Or index = 2 Or index = 3 Or index = 4 Then
                            Label_Message.Text += Form1.UFO_HelpTexts(index)
                        End If
                End Select
                Label_Message.Text += vbCrLf

            Next

            ' carpetComonMSG follows the help lines, and the message color is applied only here.
            Label_Message.Text += Form1.carpetComonMSG
            Label_Message.ForeColor = Color.FromArgb(CInt(Form1.LabelCarpetMessageColor.Text))
        End If
        ' The form and label are refreshed before the label's size is used to pin it to the
        ' bottom-right corner.
        Me.Refresh()
        Label_Message.Refresh()
        Label_Message.Location =
            New Point(Me.Width - Label_Message.Width, Me.Height - Label_Message.Height)
        Me.Refresh()
    End Sub


    Private Sub FormUFOcarpet_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Showing the form and every visibility change, including each blink, restore the stored
        ' size.
        CarpetSize_Reset()
    End Sub


    Private Sub FormUFOcarpet_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        CarpetSize_Reset()
    End Sub
    ''' <summary>
    ''' カーペットの大きさを Form1 に記録した選択域に戻します。スキャナーが主のときは、走査の刻みに合わせた大きさ（Tag）にします。
    ''' </summary>
    Private Sub CarpetSize_Reset()
        ' Tag values are converted with CInt, so both Tags must hold whole numbers whenever
        ' Label_LordOfCarpet is "Scanner".
        If Form1.Label_LordOfCarpet.Text = "Scanner" Then
            Me.Size = New Size(CInt(Form1.LabelcarpetW.Tag), CInt(Form1.LabelcarpetH.Tag))
        Else
            Me.Size = New Size(CInt(Form1.LabelcarpetW.Text), CInt(Form1.LabelcarpetH.Text))
        End If
    End Sub

End Class
