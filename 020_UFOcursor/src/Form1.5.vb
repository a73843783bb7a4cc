' Lays out the selection rectangle, draws and erases its frame on the form, and turns mouse clicks
' into actions. positioning derives the cursor centre, the UFO position and grid-padded carpet
' sizes from the shared fields a, b, c, d. rectDraw and rectClear paint or erase that rectangle
' with a pen of width w. MouseDown records the button and click count and starts
' MMTimerDoubleClick, so single-click actions run only when the timer elapses with no second
' click, while double-click actions run straight from MouseDown. SelectProc erases the frame,
' shrinks the form onto the rectangle, thins w and calls TickProcess.
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "○変数定義"
    'Form1用
    '頭12文字に   Public Var  1st Char用
    '頭2文字目に  formSettingsAvail対応

#End Region
#Region "○Subs"
    Private Sub positioning()
        If Not Initialized Then
            Exit Sub
        End If
        ' The cursor centre is taken from c and d before they are clamped to 20 further down, so
        ' the centre can differ from the carpet size written later.
        With LabelcursorX
            .Text = a + (c / 2)
        End With
        With LabelcursorY
            .Text = b + (d / 2)
        End With
        Dim ufoX, ufoY, ufoW As Integer
        ufoX = 0
        ufoY = 0
        Dim radius As Integer
        radius = 0
        ' Shape "5" makes the UFO half of UFOsize, and shapes "8", "9" and "0" make it UFOsize /
        ' (2 + √2); any other shape leaves radius 0. For example, UFOsize 100 with shape "8" gives
        ' ufoW 29.29, stored as 29, and radius 14.5, which rounds to even as 14.
        Select Case LabelUFOshape.Text
            Case "5"
                ufoW = UFOsize / 2
                radius = ufoW / 2
            Case "8", "9", "0"
                ufoW = UFOsize / (2 + 1.41421356)
                radius = ufoW / 2
        End Select
        ' "***" puts the UFO at the bottom-right corner of the rectangle, pulled in by radius, and
        ' flips it to the left or top side when it would pass dispX or dispY. For example, a=1800,
        ' c=100, UFOsize=100, radius 25 and dispX 1920 give 2000 >= 1920, so ufoX = 1800 - 100 +
        ' 25 = 1725.
        If LabelufoX.Text = "***" Then 'definition All default Position
            If a + c + UFOsize >= dispX Then
                ufoX = a - UFOsize + radius
            Else
                ufoX = a + c - radius
            End If
            If b + d + UFOsize >= dispY Then
                ufoY = b - UFOsize + radius
            Else
                ufoY = b + d - radius
            End If
        Else
            MessageBox.Show("おかしくないかい?")
            ' The label texts are converted to Integer here, so they must hold whole numbers or
            ' the assignment throws.
            ufoX = LabelufoX.Text
            ufoY = LabelufoY.Text
        End If

        ' After the first call these labels hold numbers rather than "***", so later calls take
        ' the stored-position branch unless the label is set back to "***".
        LabelufoX.Text = ufoX.ToString
        LabelufoY.Text = ufoY.ToString

        Dim tmpW As Integer
        ' The clamp changes the shared c and d, so rectDraw, rectClear and SelectProc see at least
        ' 20 by 20 from here on.
        If c < 20 Then
            c = 20
        End If
        If d < 20 Then
            d = 20
        End If

        With LabelcarpetX
            .Text = a
        End With

        With LabelcarpetY
            .Text = b
        End With

        With LabelcarpetW
            .Text = c
        End With

        With LabelcarpetH
            .Text = d
        End With

        tmpW = 0 '170906waru
        ' The label text is read as a Boolean, so it must be "True" or "False" for the conversion
        ' to succeed.
        If LabelScanModeRough.Text Then
            tmpW = 10 ' 「0」ならSW "True"
        Else
            tmpW = 5 ' 「1」ならSW "False"
        End If
        Dim tmpH, tmpX As Integer

        ' These remainders measure how far each size is from the next multiple of the grid step
        ' tmpW, which is 10 in rough mode and 5 otherwise.
        tmpH = d Mod tmpW
        tmpX = c Mod tmpW

        ' When the rectangle starts off-screen, the remainder is taken of the far edge instead;
        ' VB's Mod keeps the sign of the dividend, so a negative edge gives a non-positive
        ' remainder that is not padded below.
        If b < 0 Then
            tmpH = (b + d) Mod tmpW
        End If
        If a < 0 Then
            tmpX = (a + c) Mod tmpW
        End If

        ' "ZZ" and "ZR" pad only the height up to the grid, and every other value pads only the
        ' width. For example, d=33 with tmpW=10 gives tmpH 3, padded by 7, so the height Tag
        ' becomes 40.
        If NZworkSW = "ZZ" Or NZworkSW = "ZR" Then
            If tmpH > 0 Then  'tmpH
                tmpH = tmpW - tmpH
            End If
            tmpX = 0
        Else
            If tmpX > 0 Then  'tmpX
                tmpX = tmpW - tmpX
            End If
            tmpH = 0
        End If

        ' The Tags hold the padded sizes as strings, while the Text of the same labels keeps the
        ' unpadded c and d.
        LabelcarpetW.Tag = CStr(c + tmpX)
        LabelcarpetH.Tag = CStr(d + tmpH)
        ' A value other than C, S or N leaves the label text as it was.
        Select Case Label_CursolScaner.Text
            Case "C"
                Label_LordOfCarpet.Text = "Cursor"
            Case "S"
                Label_LordOfCarpet.Text = "Scanner"
            Case "N"
                Label_LordOfCarpet.Text = "None"
        End Select
    End Sub
#End Region
#Region "○個別Sub"

    ''' <summary>
    ''' The parameters hide the shared a, b, c, d. A pen of width w is centred on its path, so
    ''' insetting by w/2 and shrinking by w puts the outer edge of the stroke on the given
    ''' rectangle; for example, a=0, c=100, w=10 gives myX 5 and myW 90, and the stroke spans 0 to
    ''' 100.
    ''' </summary>
    Private Sub rectClear(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal d As Integer)
        If Not Initialized Then
            Exit Sub
        End If

        Dim myX As Integer = a + w / 2
        Dim myY As Integer = b + w / 2
        Dim myW As Integer = c - w
        Dim myH As Integer = d - w
        Dim myCol As Color

        ' RectFillSW only ever receives True here and in rectDraw, so once a rectangle is too
        ' small for an outline, both methods keep filling on every later call.
        If myW < w Then RectFillSW = True
        If myH < w Then RectFillSW = True
        Dim g As Graphics = Me.CreateGraphics()
        ' Opacity from 0 to 100 is scaled to an alpha from 0 to 255; for example, 50 * 2.55 =
        ' 127.5, which rounds to even as 128.
        Dim Transparent As Integer = CInt(LabelOpacity5.Text) * 2.55
        ' The label text is converted to an Integer and unpacked as a packed ARGB value.
        myCol = Color.FromArgb(LabelAreaLineColor.Text)
        If RectFillSW Then
            ' 塗りつぶされた四角形を描く。
            Dim x1, y1, w1, h1 As Integer
            ' Undoing the inset recovers the caller's rectangle, so the fill in the form's back
            ' colour covers the whole area that rectDraw painted.
            x1 = myX - w / 2
            y1 = myY - w / 2
            w1 = myW + w
            h1 = myH + w
            Dim brush1 As New SolidBrush(Me.BackColor)
            g.FillRectangle(brush1, x1, y1, w1, h1)
            brush1.Dispose()

            'Form1.TableLayoutPanel1の消しゴム 20180212
            Dim iXx As Integer = TableLayoutPanel1.Location.X
            Dim iYy As Integer = TableLayoutPanel1.Location.Y
            ' The test asks whether the panel's top-left corner lies strictly inside the inner
            ' rectangle. Inside, the panel gets the form colour; outside, it gets the tinted area
            ' colour, which is the reverse of rectDraw.
            If ((((myX < iXx) And (iXx < myX + myW)) And (myY < iYy)) And (iYy < myY + myH)) Then
                TableLayoutPanel1.BackColor = Me.BackColor
            Else
                TableLayoutPanel1.BackColor = Color.FromArgb(Transparent, myCol.R, myCol.G, myCol.B)
            End If
        Else
            ' 輪郭のみ描く。
            Dim pen1 As New Pen(Me.BackColor, w)
            g.DrawRectangle(pen1, myX, myY, myW, myH)
            pen1.Dispose()

            'Form1.TableLayoutPanel1の消しゴム
            TableLayoutPanel1.BackColor = Me.BackColor
        End If
        ' Drawing made through CreateGraphics is not kept, so a repaint of the form can wipe the
        ' frame as well.
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same geometry as rectClear but paints with the area colour at the alpha from
    ''' LabelOpacity5.
    ''' </summary>
    Private Sub rectDraw(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer, ByVal d As Integer)
        If Not Initialized Then
            Exit Sub
        End If

        Dim myX As Integer = a + w / 2
        Dim myY As Integer = b + w / 2
        Dim myW As Integer = c - w
        Dim myH As Integer = d - w
        Dim myCol As Color

        If myW < w Then RectFillSW = True
        If myH < w Then RectFillSW = True
        Dim g As Graphics = Me.CreateGraphics()
        Dim Transparent As Integer = CInt(LabelOpacity5.Text) * 2.55
        myCol = Color.FromArgb(LabelAreaLineColor.Text)
        If RectFillSW Then
            ' 塗りつぶされた四角形を描く。
            Dim x1, y1, w1, h1 As Integer
            x1 = myX - w / 2
            y1 = myY - w / 2
            w1 = myW + w
            h1 = myH + w
            Dim brush1 As New SolidBrush(Color.FromArgb(Transparent, myCol.R, myCol.G, myCol.B))
            g.FillRectangle(brush1, x1, y1, w1, h1)
            brush1.Dispose()

            'Form1.TableLayoutPanel1の消しゴム
            Dim iXx As Integer = TableLayoutPanel1.Location.X
            Dim iYy As Integer = TableLayoutPanel1.Location.Y
            If ((((myX < iXx) And (iXx < myX + myW)) And (myY < iYy)) And (iYy < myY + myH)) Then
                TableLayoutPanel1.BackColor = Color.FromArgb(Transparent, myCol.R, myCol.G, myCol.B)
            Else
                TableLayoutPanel1.BackColor = Me.BackColor
            End If
        Else
            ' 輪郭のみ描く。
            Dim pen1 As New Pen(Color.FromArgb(Transparent, myCol.R, myCol.G, myCol.B), w)
            g.DrawRectangle(pen1, myX, myY, myW, myH)
            pen1.Dispose()

            'Form1.TableLayoutPanel1の消しゴム
            TableLayoutPanel1.BackColor = Me.BackColor
        End If

        ' Runs only when sw24 is not 2 and the running assembly's path contains "Debug". It
        ' outlines the raw rectangle in red and draws yellow lines at 1/Tate to 3/Tate of the
        ' height and 1/Yoko to 3/Yoko of the width.
        If sw24 <> 2 And Reflection.Assembly.GetExecutingAssembly.Location.Contains("Debug") Then

            g.DrawRectangle(Pens.Red, a, b, c, d)
            '黄色線をカーソルスイープの色枠取りに GuideLine
            g.DrawLine(Pens.Yellow, New Point(0, (Me.Height / Tate) * 1), New Point(Me.Width, (Me.Height / Tate) * 1))
            g.DrawLine(Pens.Yellow, New Point(0, (Me.Height / Tate) * 2), New Point(Me.Width, (Me.Height / Tate) * 2))
            g.DrawLine(Pens.Yellow, New Point(0, (Me.Height / Tate) * 3), New Point(Me.Width, (Me.Height / Tate) * 3))
            g.DrawLine(Pens.Yellow, New Point((Me.Width / Yoko) * 1, 0), New Point((Me.Width / Yoko) * 1, Me.Height))
            g.DrawLine(Pens.Yellow, New Point((Me.Width / Yoko) * 2, 0), New Point((Me.Width / Yoko) * 2, Me.Height))
            g.DrawLine(Pens.Yellow, New Point((Me.Width / Yoko) * 3, 0), New Point((Me.Width / Yoko) * 3, Me.Height))

            ' The lime lines use the same grid inside the form inset by w/2. For example, Height
            ' 400, Tate 4 and w 10 give 102.5, 200 and 297.5 before they are converted to integer
            ' points.
            g.DrawLine(Pens.Lime, New Point(0, (w / 2) + ((Me.Height - w) / Tate) * 1), New Point(Me.Width, (w / 2) + ((Me.Height - w) / Tate) * 1))
            g.DrawLine(Pens.Lime, New Point(0, (w / 2) + ((Me.Height - w) / Tate) * 2), New Point(Me.Width, (w / 2) + ((Me.Height - w) / Tate) * 2))
            g.DrawLine(Pens.Lime, New Point(0, (w / 2) + ((Me.Height - w) / Tate) * 3), New Point(Me.Width, (w / 2) + ((Me.Height - w) / Tate) * 3))
            g.DrawLine(Pens.Lime, New Point((w / 2) + ((Me.Width - w) / Yoko) * 1, 0), New Point((w / 2) + ((Me.Width - w) / Yoko) * 1, Me.Height))
            g.DrawLine(Pens.Lime, New Point((w / 2) + ((Me.Width - w) / Yoko) * 2, 0), New Point((w / 2) + ((Me.Width - w) / Yoko) * 2, Me.Height))
            g.DrawLine(Pens.Lime, New Point((w / 2) + ((Me.Width - w) / Yoko) * 3, 0), New Point((w / 2) + ((Me.Width - w) / Yoko) * 3, Me.Height))

        End If

        g.Dispose()
    End Sub
#End Region
#Region "○MOUSECLICKつないでいく"
    ''' <summary>
    ''' While the settings form is available and end users may not use it, a click only brings that
    ''' form forward. Otherwise the button and click count are stored for MMTimerDoubleClick_Elapsed
    ''' and Form1_MouseUp.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDown, Label_Message.MouseDown, MyBase.MouseDown
        If formSettingsAvail Then 'Form.Activate
            If Not CBool(LabelSettingsAllowToEndUser.Text) Then 'フラグ
                FormSettings.Select() ' do Form.Activate
                Exit Sub
            End If
        End If
        Eclicks = e.Clicks
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                mouseButton = "L"
            Case Windows.Forms.MouseButtons.Middle
                mouseButton = "M"
            Case Windows.Forms.MouseButtons.Right
                mouseButton = "R"
        End Select
        If e.Clicks = 1 Then
            MMTimerDoubleClick.Enabled = True
            MMTimerDoubleClick.Start()
        End If
        ' Codes "4", "5" and "6" mean a double click of the left, middle or right button. Select
        ' Case True runs only the first match in the order Click1, Click3, Click5, Click2, Click6,
        ' Click4, and a match on Click1 does nothing here.
        If e.Clicks = 2 Then
            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left ' = 1048576
                    Select Case True
                        Case Click1 = "4"
                            Exit Select
                        Case Click3 = "4"
                            TickProcess()
                        Case Click5 = "4"
                            SpeedChange()
                        Case Click2 = "4"
                            ModeChange()
                        Case Click6 = "4"
                            MacroStartExit()
                        Case Click4 = "4"
                            SettingStart()
                    End Select
                Case Windows.Forms.MouseButtons.Middle '= 4194304
                    Select Case True
                        Case Click1 = "5"
                            Exit Select
                        Case Click3 = "5"
                            TickProcess()
                        Case Click5 = "5"
                            SpeedChange()
                        Case Click2 = "5"
                            ModeChange()
                        Case Click6 = "5"
                            MacroStartExit()
                        Case Click4 = "5"
                            SettingStart()
                    End Select
                Case Windows.Forms.MouseButtons.Right '= 2097152
                    Select Case True
                        Case Click1 = "6"
                            Exit Select
                        Case Click3 = "6"
                            TickProcess()
                        Case Click5 = "6"
                            SpeedChange()
                        Case Click2 = "6"
                            ModeChange()
                        Case Click6 = "6"
                            MacroStartExit()
                        Case Click4 = "6"
                            SettingStart()
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Single-click codes "1", "2" and "3" stand for left, middle and right and are matched in the
    ''' same order as in MouseDown.
    ''' </summary>
    Private Sub MMTimerDoubleClick_Elapsed(sender As Object, e As EventArgs) Handles MMTimerDoubleClick.Elapsed
        If formSettingsAvail Then 'Form.Activate
            If Not CBool(LabelSettingsAllowToEndUser.Text) Then 'フラグ
                FormSettings.Select() ' do Form.Activate
                Exit Sub
            End If
        End If
        MMTimerDoubleClick.Stop()
        ' If the last MouseDown was a double click, its action has already run, so the
        ' single-click action is dropped.
        If Eclicks = 2 Then Exit Sub
        Select Case mouseButton
            Case "L"
                Select Case True
                    Case Click1 = "1"
                        ' SelectProc runs here only when mouse-up selection is off; when it is on,
                        ' Form1_MouseUp has already selected on release.
                        If Label_ClickMouseUP.Text = False Then
                            SelectProc()
                        End If
                    Case Click3 = "1"
                        TickProcess()
                    Case Click5 = "1"
                        SpeedChange()
                    Case Click2 = "1"
                        ModeChange()
                    Case Click6 = "1"
                        MacroStartExit()
                    Case Click4 = "1"
                        SettingStart()
                End Select
            Case "M"
                Select Case True
                    Case Click1 = "2"
                        If Label_ClickMouseUP.Text = False Then
                            SelectProc()
                        End If
                    Case Click3 = "2"
                        TickProcess()
                    Case Click5 = "2"
                        SpeedChange()
                    Case Click2 = "2"
                        ModeChange()
                    Case Click6 = "2"
                        MacroStartExit()
                    Case Click4 = "2"
                        SettingStart()
                End Select
            Case "R"
                Select Case True
                    Case Click1 = "3"
                        If Label_ClickMouseUP.Text = False Then
                            SelectProc()
                        End If
                    Case Click3 = "3"
                        TickProcess()
                    Case Click5 = "3"
                        SpeedChange()
                    Case Click2 = "3"
                        ModeChange()
                    Case Click6 = "3"
                        MacroStartExit()
                    Case Click4 = "3"
                        SettingStart()
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Active only in mouse-up mode, where a single click mapped to Click1 selects on release
    ''' without waiting for the double-click timer.
    ''' </summary>
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles TableLayoutPanel1.MouseUp, Label_Message.MouseUp, MyBase.MouseUp
        If Not CBool(Label_ClickMouseUP.Text) Then
            Exit Sub
        End If
        If formSettingsAvail Then 'Form.Activate
            If Not CBool(LabelSettingsAllowToEndUser.Text) Then 'フラグ
                FormSettings.Select() ' do Form.Activate
                Exit Sub
            End If
        End If
        If Eclicks = 1 Then
            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left ' = 1048576
                    Select Case True
                        Case Click1 = "1"
                            SelectProc()
                    End Select
                Case Windows.Forms.MouseButtons.Middle '= 4194304
                    Select Case True
                        Case Click1 = "2"
                            SelectProc()
                    End Select
                Case Windows.Forms.MouseButtons.Right '= 2097152
                    Select Case True
                        Case Click1 = "3"
                            SelectProc()
                    End Select
            End Select
        End If
    End Sub
#End Region
#Region "○MOUSEDown最初にあるSub"
    Private Sub SelectProc()
        If Not Initialized Then
            Exit Sub
        End If
        'w Selectionthickness
        ClockWorkSW = LabelAreaClockWork.Text 'True clockwise, times*4 1 1-9
        'is 時計回りのお仕事フラグ NZworkSW　時にZ枠。最左か・最右か。

        miliSec = LabelmiliSec.Text 'int old100 200 250 500 bad numbers
        Timer1_miliSec.Interval = miliSec * LabelLineSlower.Text
        Timer1_miliSecDX.Interval = miliSec * LabelLineSlower.Text

        ' The old frame is erased while a and b are still relative to the form, before they are
        ' changed to screen coordinates below.
        rectClear(a, b, c, d)

        Me.StartPosition = FormStartPosition.Manual
        ' Adding the form's location turns a and b into screen coordinates, and the form is moved
        ' and resized to cover exactly the selected rectangle.
        a = Me.Location.X + a
        b = Me.Location.Y + b
        Me.Location = New Point(a, b)
        Me.Width = c
        Me.Height = d
        Me.WindowState = FormWindowState.Normal
        Me.TopMost = True
        Me.Visible = True

        Clicks += 1 'Rectangle or Line Clickを数える

        ' Each selection thins the frame: w=40 becomes about 26.7 after the first, about 10.7
        ' after the second, and then falls below 5 and is held at 5.
        w /= (Clicks + 0.5)
        If w < 5 Then
            w = 5
        End If

        If Clicks > 0 Then
            ' The cursor is centred on the new rectangle; for example, a=100, c=200 puts it at x
            ' 200.
            Cursor.Position = New Point(a + (c / 2), b + (d / 2))
        End If
        ' TickProcess is run once with i = 0 and, when the precision-timer switch is off, a second
        ' time with i = -1.
        i = 0
        TickProcess()

        If Not CBool(Label_PrecisionTimerSW.Text) Then
            i = -1
            TickProcess()
        End If
    End Sub

    Private Sub ModeChange()
        If Not Initialized Then
            Exit Sub
        End If

        ' The Boolean is written into the label as the text "True" or "False", which the
        ' comparison converts back.
        If LabelModeSW.Text = True Then
            LabelModeSW.Text = False
        Else
            LabelModeSW.Text = True
        End If
        Label_Restart.Text = "Restart"
    End Sub

    Private Sub SettingStart()
        If Not Initialized Then
            Exit Sub
        End If

        ' Show returns at once, so Quit_UnSAVE is read as it stands when the form opens, not after
        ' the user closes it.
        FormSettings.Show()
        If Quit_UnSAVE = True Then
            Me.Close()
            Application.Exit()
        End If
    End Sub

    Private Sub SpeedChange()
        If Not Initialized Then
            Exit Sub
        End If

        ' speed cycles 4, 3, 2, 1, then back to 4, and any start below 2 lands on 4. Each step
        ' down doubles both timer intervals; for example, miliSec 100 with a slower factor of 1
        ' gives 100, 200, 400 and 800 ms.
        speed -= 1
        If speed < 1 Then speed = 4
        Select Case speed
            Case 4
                Timer1_miliSec.Interval = miliSec * LabelLineSlower.Text
                Timer1_miliSecDX.Interval = miliSec * LabelLineSlower.Text
            Case 3
                Timer1_miliSec.Interval = miliSec * LabelLineSlower.Text * 2
                Timer1_miliSecDX.Interval = miliSec * LabelLineSlower.Text * 2
            Case 2
                Timer1_miliSec.Interval = miliSec * LabelLineSlower.Text * 4
                Timer1_miliSecDX.Interval = miliSec * LabelLineSlower.Text * 4
            Case 1
                Timer1_miliSec.Interval = miliSec * LabelLineSlower.Text * 8
                Timer1_miliSecDX.Interval = miliSec * LabelLineSlower.Text * 8
        End Select
    End Sub

    Private Sub MacroStartExit()
        If Not Initialized Then
            Exit Sub
        End If

        ' A minimised macro form is maximised on top while this form hides, and a maximised one is
        ' minimised; in the Normal state nothing changes.
        Select Case FormMacro.WindowState
            Case FormWindowState.Minimized 'minimum
                FormMacro.LabelMacroStartSW.Text = "Form1"
                FormMacro.TopMost = True
                FormMacro.WindowState = FormWindowState.Maximized
                Me.TopMost = False
                Me.Visible = False
                Me.WindowState = FormWindowState.Minimized
                FormMacro.Activate()
            Case FormWindowState.Maximized 'Maximum
                FormMacro.WindowState = FormWindowState.Minimized
        End Select
    End Sub
    ''' <summary>
    ''' The label's text serves as a command: "move2" and "limit" both hide the form and set TimerSW
    ''' to "2".
    ''' </summary>
    Private Sub Labelsw_TextChanged(sender As Object, e As EventArgs) Handles Labelsw.TextChanged
        Select Case Labelsw.Text
            Case "move2"
                Me.WindowState = FormWindowState.Minimized
                Me.TopMost = False
                Me.Visible = False
                TimerSW = "2"
            Case "limit"
                Me.WindowState = FormWindowState.Minimized
                Me.TopMost = False
                Me.Visible = False
                TimerSW = "2"
        End Select
        ' Clearing the text lets the same command be sent again, since TextChanged fires only on a
        ' change; the empty text raises the event once more but matches no case.
        Labelsw.Text = ""
    End Sub

#End Region
End Class
