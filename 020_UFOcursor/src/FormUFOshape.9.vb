' Turns direction commands into highlighting on a nine-button compass of ExButton controls and
' into a target screen point on FormUFOcursor, and it also reacts to command words and keys.
' procArrow sends an arrow glyph to one of eight direction routines. Each routine resets colours
' through ColorDefaultProc, highlights its own button, copies that button's Tag to
' FormUFOcursor.LabelGiji.Tag and writes the point into the ByRef argument; procCenter does the
' same for the middle button. All of these return early, leaving p unchanged, until Initialized is
' True. Labelsw works as a command mailbox: other code writes a word into its Text,
' Labelsw_TextChanged acts on it and clears it, and the key handler feeds it too.
Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

#Region "Items"

#End Region

    ''' <summary>
    ''' Stores the command glyph in the centre button's Tag. The glyphs "◎" and "♯" highlight the
    ''' whole compass (the centre plus all eight outer buttons), and any other glyph highlights only
    ''' the centre. Unlike the direction routines, it does not call ColorDefaultProc first, so in
    ''' the Else case the outer buttons keep whatever colours they already had.
    ''' </summary>
    Private Sub procCenter(ByRef p As Point, ACT As String)
        If Initialized = False Then
            Exit Sub
        End If

        ExButtonCenter.Tag = ACT
        Select Case ExButtonCenter.Tag
            Case "◎", "♯"
                ExButtonCenter.BackColor = colorSelect
                ExButtonCenter.ForeColor = colorSelectFore
                ExButtonUM.BackColor = colorSelect
                ExButtonUR.BackColor = colorSelect
                ExButtonMR.BackColor = colorSelect
                ExButtonBR.BackColor = colorSelect
                ExButtonBM.BackColor = colorSelect
                ExButtonBL.BackColor = colorSelect
                ExButtonML.BackColor = colorSelect
                ExButtonUL.BackColor = colorSelect

                ExButtonUM.ForeColor = colorSelectFore
                ExButtonUR.ForeColor = colorSelectFore
                ExButtonMR.ForeColor = colorSelectFore
                ExButtonBR.ForeColor = colorSelectFore
                ExButtonBM.ForeColor = colorSelectFore
                ExButtonBL.ForeColor = colorSelectFore
                ExButtonML.ForeColor = colorSelectFore
                ExButtonUL.ForeColor = colorSelectFore
            Case Else
                ExButtonCenter.BackColor = colorSelect
                ExButtonCenter.ForeColor = colorSelectFore
        End Select

        ' Hands the same glyph to FormUFOcursor through LabelGiji.Tag, as every direction routine
        ' does with its own button's Tag.
        FormUFOcursor.LabelGiji.Tag = ExButtonCenter.Tag

        ' Aims at the middle of the cursor form. The "/" gives a Double that is rounded into the
        ' Integer field: with Location.X 100 and Width 45, 100 + 22.5 = 122.5 becomes 122, because
        ' VB rounds halves to the even number.
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))
    End Sub

    ''' <summary>
    ''' Sends an arrow glyph to its direction routine, which fills p; a glyph outside the eight
    ''' arrows leaves p and the button colours unchanged. Afterwards, the centre button's Tag gets a
    ''' bar glyph chosen from Me.Tag when the speed meter is on, or a single space when it is off.
    ''' </summary>
    Private Sub procArrow(ByRef p As Point, ACT As String)
        If Initialized = False Then
            Exit Sub
        End If

        Select Case ACT
            Case "↖"
                procUpperLeft(p)
            Case "←"
                procMidLeft(p)
            Case "↙"
                procBottomLeft(p)
            Case "↓"
                procBottomMid(p)
            Case "↘"
                procBottomRight(p)
            Case "→"
                procMidRight(p)
            Case "↗"
                procUpperRight(p)
            Case "↑"
                procUpperMid(p)

        End Select

        ' Form1.LabelUFOSpeedMeter.Text is converted implicitly to Boolean, so it must hold text
        ' such as "True" or "False".
        If Form1.LabelUFOSpeedMeter.Text Then

            If Me.Tag.ToString <> "" Then
                ' Me.Tag is expected to hold an integer string. The values 1, 2, 4 and 8 map to
                ' ever shorter block glyphs, and any other number leaves the centre Tag at its
                ' previous value.
                Select Case CInt(Me.Tag.ToString)
                    Case 1
                        ExButtonCenter.Tag = "█"
                    Case 2
                        ExButtonCenter.Tag = "▆"
                    Case 4
                        ExButtonCenter.Tag = "▃"
                    Case 8
                        ExButtonCenter.Tag = "▂"
                End Select
            End If

        Else

            ExButtonCenter.Tag = " "
        End If

        ' The button ends with empty Text; only its Tag keeps the glyph.
        ExButtonCenter.Text = ExButtonCenter.Tag.ToString
        ExButtonCenter.Text = ""

    End Sub


    ''' <summary>
    ''' Highlights the middle-right button, hands its Tag to LabelGiji and aims p at the cursor
    ''' form's centre. When GijiDekaSW is on and Form1.LabelMouseCursorMover.Text converts to True,
    ''' p moves instead to the right edge, 5 px inside, at mid height: a form at (200, 300) sized 60
    ''' × 40 gives (255, 320).
    ''' </summary>
    Private Sub procMidRight(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If


        ColorDefaultProc()
        ExButtonMR.BackColor = colorSelect
        ExButtonMR.ForeColor = colorSelectFore
        FormUFOcursor.LabelGiji.Tag = ExButtonMR.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        ' VB's And does not short-circuit, so the label text is converted to Boolean even when
        ' GijiDekaSW is False.
        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 5
            p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))
        End If

    End Sub
    ''' <summary>
    ''' Follows the procMidRight pattern for the bottom-middle button. The edge point is centred
    ''' across and 5 px above the bottom, so the 60 × 40 form at (200, 300) gives (230, 335).
    ''' </summary>
    Private Sub procBottomMid(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        ExButtonBM.BackColor = colorSelect
        ExButtonBM.ForeColor = colorSelectFore

        FormUFOcursor.LabelGiji.Tag = ExButtonBM.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then

            p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
            p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 5
        End If
    End Sub
    ''' <summary>
    ''' Follows the procMidRight pattern for the middle-left button. The edge point is 5 px right of
    ''' the left edge at mid height, so the 60 × 40 form at (200, 300) gives (205, 320).
    ''' </summary>
    Private Sub procMidLeft(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        ExButtonML.BackColor = colorSelect
        ExButtonML.ForeColor = colorSelectFore

        FormUFOcursor.LabelGiji.Tag = ExButtonML.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            p.X = FormUFOcursor.Location.X + 5
            p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))
        End If


    End Sub

    ''' <summary>
    ''' Follows the procMidRight pattern for the upper-middle button. The edge point is centred
    ''' across and 5 px below the top, so the 60 × 40 form at (200, 300) gives (230, 305).
    ''' </summary>
    Private Sub procUpperMid(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If


        ColorDefaultProc()
        ExButtonUM.BackColor = colorSelect
        ExButtonUM.ForeColor = colorSelectFore
        FormUFOcursor.LabelGiji.Tag = ExButtonUM.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
            p.Y = FormUFOcursor.Location.Y + 5
        End If


    End Sub

    ''' <summary>
    ''' Corner routine for the upper-right button. The inset comes from
    ''' Form1.LabelCursorShapeL.Text: "4" uses 5 px, "5" uses 15 px and any other text 12 px,
    ''' measured in from both the right and the top edge.
    ''' </summary>
    Private Sub procUpperRight(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        ExButtonUR.BackColor = colorSelect
        ExButtonUR.ForeColor = colorSelectFore
        FormUFOcursor.LabelGiji.Tag = ExButtonUR.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))


        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            ' With the 60 × 40 form at (200, 300), shape "5" gives (245, 315) and an unlisted
            ' shape such as "1" gives (248, 312).
            Select Case Form1.LabelCursorShapeL.Text
                Case "4"
                    p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 5
                    p.Y = FormUFOcursor.Location.Y + 5
                Case "5"
                    p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 15
                    p.Y = FormUFOcursor.Location.Y + 15
                Case Else
                    p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 12
                    p.Y = FormUFOcursor.Location.Y + 12
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Mirrors procUpperRight for the lower-right corner, insetting from the right and bottom
    ''' edges; shape "4" on the 60 × 40 form at (200, 300) gives (255, 335).
    ''' </summary>
    Private Sub procBottomRight(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        ExButtonBR.BackColor = colorSelect
        ExButtonBR.ForeColor = colorSelectFore
        FormUFOcursor.LabelGiji.Tag = ExButtonBR.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            Select Case Form1.LabelCursorShapeL.Text
                Case "4"
                    p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 5
                    p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 5
                Case "5"
                    p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 15
                    p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 15
                Case Else
                    p.X = FormUFOcursor.Location.X + FormUFOcursor.Width - 12
                    p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 12
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Mirrors procUpperRight for the lower-left corner, insetting from the left and bottom edges;
    ''' the 12 px default on the 60 × 40 form at (200, 300) gives (212, 328).
    ''' </summary>
    Private Sub procBottomLeft(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        ExButtonBL.BackColor = colorSelect
        ExButtonBL.ForeColor = colorSelectFore

        FormUFOcursor.LabelGiji.Tag = ExButtonBL.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            Select Case Form1.LabelCursorShapeL.Text
                Case "4"
                    p.X = FormUFOcursor.Location.X + 5
                    p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 5
                Case "5"
                    p.X = FormUFOcursor.Location.X + 15
                    p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 15
                Case Else
                    p.X = FormUFOcursor.Location.X + 12
                    p.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height - 12
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Mirrors procUpperRight for the upper-left corner, insetting from the left and top edges;
    ''' shape "5" on the 60 × 40 form at (200, 300) gives (215, 315).
    ''' </summary>
    Private Sub procUpperLeft(ByRef p As Point)
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        ExButtonUL.BackColor = colorSelect
        ExButtonUL.ForeColor = colorSelectFore

        FormUFOcursor.LabelGiji.Tag = ExButtonUL.Tag
        p.X = (FormUFOcursor.Location.X + (FormUFOcursor.Width / 2))
        p.Y = (FormUFOcursor.Location.Y + (FormUFOcursor.Height / 2))

        If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
            Select Case Form1.LabelCursorShapeL.Text
                Case "4"
                    p.X = FormUFOcursor.Location.X + 5
                    p.Y = FormUFOcursor.Location.Y + 5
                Case "5"
                    p.X = FormUFOcursor.Location.X + 15
                    p.Y = FormUFOcursor.Location.Y + 15
                Case Else
                    p.X = FormUFOcursor.Location.X + 12
                    p.Y = FormUFOcursor.Location.Y + 12
            End Select

        End If


    End Sub

    ''' <summary>
    ''' After ColorDefaultProc, sets the foreground of the eight outer buttons according to
    ''' CyclePattern; the centre button's foreground is not touched here. Patterns 0, 1, 3 to 7, 21,
    ''' 22, 24 and 25 give all eight buttons colorDefaultFore.
    ''' </summary>
    Private Sub colorReset()
        If Initialized = False Then
            Exit Sub
        End If

        ColorDefaultProc()
        Select Case CyclePattern
            Case 0, 1, 3, 4, 5, 6, 7, 21, 22, 24, 25
                ExButtonUM.ForeColor = colorDefaultFore
                ExButtonUR.ForeColor = colorDefaultFore
                ExButtonMR.ForeColor = colorDefaultFore
                ExButtonBR.ForeColor = colorDefaultFore
                ExButtonBM.ForeColor = colorDefaultFore
                ExButtonBL.ForeColor = colorDefaultFore
                ExButtonML.ForeColor = colorDefaultFore
                ExButtonUL.ForeColor = colorDefaultFore

            Case Else
                ' For any other pattern, the buttons split into the edge four (UM, MR, BM, ML) and
                ' the corner four. With CycleCROSS on, the edges get colorDefaultFore and the
                ' corners colorDefault; the Else branch swaps the two groups.
                If CycleCROSS = True Then

                    ExButtonUM.ForeColor = colorDefaultFore
                    ExButtonMR.ForeColor = colorDefaultFore
                    ExButtonBM.ForeColor = colorDefaultFore
                    ExButtonML.ForeColor = colorDefaultFore

                    ExButtonUR.ForeColor = colorDefault
                    ExButtonBR.ForeColor = colorDefault
                    ExButtonBL.ForeColor = colorDefault
                    ExButtonUL.ForeColor = colorDefault

                Else
                    ExButtonUM.ForeColor = colorDefault
                    ExButtonMR.ForeColor = colorDefault
                    ExButtonBM.ForeColor = colorDefault
                    ExButtonML.ForeColor = colorDefault
                    ExButtonUR.ForeColor = colorDefaultFore
                    ExButtonBR.ForeColor = colorDefaultFore
                    ExButtonBL.ForeColor = colorDefaultFore
                    ExButtonUL.ForeColor = colorDefaultFore

                End If

        End Select
    End Sub

    ''' <summary>
    ''' Runs a command word written into Labelsw.Text. Most commands first restore the form: it
    ''' becomes visible and returns to the normal window state, and TopMost is switched on then off,
    ''' which brings it to the front without keeping it above other windows.
    ''' </summary>
    Private Sub Labelsw_TextChanged(sender As System.Object, e As System.EventArgs) Handles Labelsw.TextChanged
        Select Case Labelsw.Text
            Case "move2"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                ' A TimerSW of "0" is kept; any other value becomes "1".
                If TimerSW <> "0" Then
                    TimerSW = "1"
                End If
                ' move2 turns swMetronome off, while the other restoring commands turn it on.
                swMetronome = False
                ' Steps cycle back one position with wrap-around: with CycleMeter 8, cycle 0
                ' becomes 7 and cycle 3 becomes 2. The same step recurs in GijiDeka, CROSS, Change
                ' and SPEEDCHG.
                If cycle = 0 Then
                    cycle = CycleMeter - 1
                Else
                    cycle = cycle - 1
                End If
            Case "start"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                If TimerSW <> "0" Then
                    TimerSW = "1"
                End If
                swMetronome = True
            Case "limit"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                If TimerSW <> "0" Then
                    TimerSW = "1"
                End If
                swMetronome = True
            Case "GijiDeka"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                If TimerSW <> "0" Then
                    TimerSW = "1"
                End If
                swMetronome = True
                ' Toggles GijiDekaSW and mirrors it into Form1.LabelGijiDeka.Text as "True" or
                ' "False".
                If GijiDekaSW = False Then
                    GijiDekaSW = True
                    Form1.LabelGijiDeka.Text = "True"
                Else
                    GijiDekaSW = False
                    Form1.LabelGijiDeka.Text = "False"
                End If

                ' FormUFOcursor is the VB default instance, so once it is disposed the later calls
                ' reach a newly created form, which is then shown under the toggled GijiDekaSW.
                FormUFOcursor.Dispose()
                FormUFOcursor.Close()
                FormUFOcursor.Show()

                If cycle = 0 Then
                    cycle = CycleMeter - 1
                Else
                    cycle = cycle - 1
                End If

            Case "CROSS"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                If TimerSW <> "0" Then
                    TimerSW = "1"
                End If
                swMetronome = True
                ' The flag flips before CycleInitializer runs, so the initializer sees the new
                ' CycleCROSS value.
                If CycleCROSS = False Then
                    CycleCROSS = True
                    Form1.LabelCycleCROSS.Text = "True"
                Else
                    CycleCROSS = False
                    Form1.LabelCycleCROSS.Text = "False"
                End If
                CycleInitializer()
                If cycle = 0 Then
                    cycle = CycleMeter - 1
                Else
                    cycle = cycle - 1
                End If

            Case "Change"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                If TimerSW <> "0" Then
                    TimerSW = "1"
                End If
                swMetronome = True
                ' Same toggle-then-initialize order for ClockWorkSW, mirrored into
                ' Form1.LabelAreaClockWork.Text.
                If ClockWorkSW = False Then
                    ClockWorkSW = True
                    Form1.LabelAreaClockWork.Text = "True"

                Else
                    ClockWorkSW = False
                    Form1.LabelAreaClockWork.Text = "False"

                End If

                CycleInitializer()
                If cycle = 0 Then
                    cycle = CycleMeter - 1
                Else
                    cycle = cycle - 1
                End If
            ' SPEEDCHG leaves TimerSW and swMetronome as they are; it only restores the window and
            ' steps cycle back.
            Case "SPEEDCHG"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                If cycle = 0 Then
                    cycle = CycleMeter - 1
                Else
                    cycle = cycle - 1
                End If
            Case "Drive"
                Me.Visible = True
                Me.WindowState = FormWindowState.Normal
                Me.TopMost = True
                Me.TopMost = False
                ' Drive runs one cycle through OneCycle(True) and does not step cycle back.
                OneCycle(True)
        End Select

        ' Clearing lets the same command be sent again, since TextChanged fires only on a change.
        ' The clear itself raises TextChanged with an empty string, which matches no case.
        Labelsw.Text = ""
    End Sub

    ''' <summary>
    ''' Maps keys to actions. Each action has several aliases (a function key, a top-row digit, a
    ''' keypad digit and sometimes letters), so F9, 9, NumPad9, End, E and Q all quit.
    ''' </summary>
    Private Sub FormUFOshape_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Closes and disposes this form, closes Form1, then ends the application.
            Case Keys.End, Keys.D9, Keys.E, Keys.NumPad9, Keys.Q, Keys.F9
                Me.Close()
                Me.Dispose()
                Form1.Close()
                Application.Exit()

            ' When Form1.LabelSettingsAllowToEndUser.Text converts to False, the carpet, cursor
            ' and this form are closed and disposed. FormSettings is shown in either case, and if
            ' Form1.Quit_UnSAVE is True the whole application exits.
            Case Keys.Escape, Keys.D8, Keys.NumPad8, Keys.S, Keys.A, Keys.F8

                ' F8 コースクリア

                If Form1.LabelSettingsAllowToEndUser.Text = False Then
                    FormUFOcarpet.Close()
                    FormUFOcarpet.Dispose()

                    FormUFOcursor.Close()
                    FormUFOcursor.Dispose()
                    Me.Close()
                    Me.Dispose()
                End If

                FormSettings.Show()
                If Form1.Quit_UnSAVE = True Then
                    Form1.Close()
                    Application.Exit()
                End If

            ' Only writes "Restart" into Form1.Label_Restart.Text; nothing else happens here.
            Case Keys.Home, Keys.D7, Keys.NumPad7, Keys.R, Keys.Z, Keys.F7

                ' F7 セレクト
                Form1.Label_Restart.Text = "Restart"

            ' Page and plus/minus keys toggle the visibility of FormUFOcarpet's message label.
            Case Keys.PageUp, Keys.PageDown, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                If FormUFOcarpet.Label_Message.Visible = False Then
                    FormUFOcarpet.Label_Message.Visible = True
                Else
                    FormUFOcarpet.Label_Message.Visible = False
                End If

            Case Keys.D0, Keys.NumPad0, Keys.F10
                FormUFOcursor.BlinkProc()

            ' Keys.Enter and Keys.Return share one enum value, so listing both does no harm.
            Case Keys.Enter, Keys.Return, Keys.Space, Keys.D1, Keys.NumPad1, Keys.F1

                FormUFOcursor.ClickProc()

            ' Goes through Labelsw rather than calling OneCycle directly, so the Drive branch
            ' above restores the window before the cycle runs.
            Case Keys.Tab, Keys.D2, Keys.NumPad2, Keys.F2
                Labelsw.Text = "Drive"

            Case Keys.D3, Keys.NumPad3, Keys.F3
                FormUFOcursor.SpeedChange()

            Case Keys.D4, Keys.NumPad4, Keys.F4
                FormUFOcursor.UFOchange()


            Case Keys.D5, Keys.NumPad5, Keys.F5
                FormUFOcursor.MacroStartExit()

            Case Keys.D6, Keys.NumPad6, Keys.F6
                FormUFOcursor.WarpProc()

            ' The arrow keys pass FormUFOcursor.UDLR_proc the same glyphs that procArrow switches
            ' on.
            Case Keys.Up
                FormUFOcursor.UDLR_proc("↑")

            Case Keys.Down
                FormUFOcursor.UDLR_proc("↓")

            Case Keys.Left
                FormUFOcursor.UDLR_proc("←")

            Case Keys.Right
                FormUFOcursor.UDLR_proc("→")

        End Select
    End Sub

End Class
