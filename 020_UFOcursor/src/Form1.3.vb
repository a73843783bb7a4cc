' Starts the main form and sets it up from settings that are kept in label texts. Form1_Load stops
' early if AppVersions returns True, reads the settings XML, may show a splash, shows FormMacro
' minimized and then calls Form1_Starter. Form1_Starter turns the label values into fields, sizes
' the form over the full display or a chosen rectangle, and for sw24 values 4 and 9 fills TBL with
' the order in which cells are visited. Form1_ReStartProc disposes the child forms and runs the
' setup again, and Form1_Shown ends with the validity check.
Imports System
Imports System.Drawing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' When AppVersions returns True, the Shown handler is removed before Close, so the validity
    ''' check in Form1_Shown and MeShown never run for a form that is being torn down.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If AppVersions() Then
            Cancelled = True
            Me.TopMost = False
            Me.Visible = False
            RemoveHandler Me.Shown, AddressOf Form1_Shown
            Me.Close()
            Me.Dispose()
            Return
        End If

        AddHandler Me.Label_Message.Paint, AddressOf Me.Label_Message_Paint
        Initialized = True
        ' ReadingSW is True only while ReadSetteiXML runs. Initialized is True during the read,
        ' reset afterwards, and set True again at the end of Form1_Starter.
        ReadingSW = True
        ReadSetteiXML()
        ReadingSW = False
        ' If FuseiBoushi was set, the application exits before any timer or sound setup.
        If FuseiBoushi Then
            RemoveHandler Me.Shown, AddressOf Form1_Shown
            Me.Close()
            Application.Exit()
            Exit Sub
        End If
        Initialized = False

        ' A restart mark in Label_Restart skips the one-second splash and is cleared here.
        If Label_Restart.Text = "Restart" Then
            Label_Restart.Text = ""
        Else
            SplashScreen1.Show()
            SplashScreen1.Refresh()
            Threading.Thread.Sleep(1000)
        End If
        FormMacro.WindowState = FormWindowState.Minimized
        FormMacro.Show()

        '#####################################################################
        Form1_Starter()
        '#####################################################################

    End Sub


    ''' <summary>
    ''' Every value read here comes from label text, so the settings must already be loaded.
    ''' LabelClicksAreaSWs needs at least six characters, one for each of Click1 to Click6 in order,
    ''' so "101100" gives Click1 "1" and Click2 "0".
    ''' </summary>
    Private Sub Form1_Starter()
        ' The double-click timer uses the system double-click time, so click grouping follows the
        ' operating system setting.
        MMTimerDoubleClick.Interval = SystemInformation.DoubleClickTime
        Click1 = LabelClicksAreaSWs.Text.Substring(0, 1)
        Click2 = LabelClicksAreaSWs.Text.Substring(1, 1)
        Click3 = LabelClicksAreaSWs.Text.Substring(2, 1)
        Click4 = LabelClicksAreaSWs.Text.Substring(3, 1)
        Click5 = LabelClicksAreaSWs.Text.Substring(4, 1)
        Click6 = LabelClicksAreaSWs.Text.Substring(5, 1)
        Dim i As Integer
        Dim j As Integer
        If Not CBool(LabelModeSW.Text) Then ' Not False :true,  Not True :False
            ' In this mode the form covers dispX by dispY from the screen origin.
            Me.Location = New System.Drawing.Point(0, 0)
            Me.Width = dispX
            Me.Height = dispY

        Else
            ' Here the form spans P1 to P2. For example, P1 (100,50) and P2 (900,650) give an 800
            ' by 600 form at (100,50), and the cursor moves to its centre at (500,350).
            Me.Location = New System.Drawing.Point(LabelMyScreenSizeP1x.Text, LabelMyScreenSizeP1y.Text)
            Me.Width = CInt(LabelMyScreenSizeP2x.Text) - CInt(LabelMyScreenSizeP1x.Text)
            Me.Height = CInt(LabelMyScreenSizeP2y.Text) - CInt(LabelMyScreenSizeP1y.Text)
            a = Me.Location.X
            b = Me.Location.Y
            c = Me.Width
            d = Me.Height
            Cursor.Position = New Point(a + (c / 2), b + (d / 2))
        End If
        BackColor = Color.FromArgb((LabelAreaColor.Text))
        ' LabelOpacity2 holds a percentage, so 80 gives an Opacity of 0.8.
        Opacity = CInt(LabelOpacity2.Text) / 100
        w = (LabelLineWidth.Text)
        ClickDepth = (LabelClickDepth.Text)
        ClickDepth2 = LabelClickDepth2.Text
        RectFillSW = (LabelRectFill.Text)
        CursolScanerSW = (Label_CursolScaner.Text)

        ' Places TableLayoutPanel1 up and to the left of the centre, allowing for half the line
        ' width and one pixel. An 800 by 600 form with w 4 and a 100 by 40 panel gives
        ' (400-2-100-1, 300-2-40-1) = (297, 257).
        TableLayoutPanel1.Location = New Point(Me.Width / 2 - w / 2 - TableLayoutPanel1.Width - 1, Me.Height / 2 - w / 2 - TableLayoutPanel1.Height - 1)

        If LabelAreaDriver.Text = "Auto" Then
            TimerSW = "1"
        Else
            TimerSW = "0"
        End If
        ' Both timers tick every miliSec times LabelLineSlower. SynchronizingObject makes
        ' Timer1_miliSecDX raise Elapsed on the form's thread.
        Timer1_miliSec.Interval = miliSec * LabelLineSlower.Text
        Timer1_miliSecDX.Interval = miliSec * LabelLineSlower.Text
        Timer1_miliSecDX.AutoReset = True
        Timer1_miliSecDX.SynchronizingObject = Me

        '       ＥＬＳＥ　ＭＯＤＥ．必要作業                                                　　　　　　　　　　
        '    マクロパターンの作成

        'sw24 : 1ShapeCursol, 2FreehandCursol, 3FreehandCursol, 4Rectangle, 5Ellipse, 6Rder, 7Triangle, 8Pentagram, 9Voice
        If sw24 = 4 Or sw24 = 9 Then
            ' For sw24 4 the grid is fixed at 2 by 2. For 9 its size comes from the area 1 labels
            ' or the area 2 labels, depending on the mode.
            If sw24 = 4 Then
                Tate = 2
                Yoko = 2
            Else
                If Not CBool(LabelModeSW.Text) Then '初期化してたので0の時マクロ開始する
                    Tate = (Label_Area1Tate.Text)
                    Yoko = (Label_Area1Yoko.Text)
                Else
                    Tate = (Label_Area2Tate.Text)
                    Yoko = (Label_Area2Yoko.Text)
                End If
            End If

            ' Waku is the last zero-based cell index, so a grid of Tate 3 by Yoko 4 gives 11.
            Waku = Tate * Yoko - 1

            Dim n As Integer = 0
            j = 0
            i = 0
            ' TBL is indexed (i across Yoko, j across Tate), and each cell gets its 1-based
            ' visiting order.
            ReDim TBL(Yoko - 1, Tate - 1)
            ' The two layouts number the four cells around the square in opposite directions, and
            ' ClockWorkSW picks between them.
            If sw24 = 4 And sw4C Then
                If ClockWorkSW Then
                    TBL(0, 0) = 4
                    TBL(0, 1) = 3
                    TBL(1, 0) = 1
                    TBL(1, 1) = 2
                Else
                    TBL(0, 0) = 1
                    TBL(0, 1) = 2
                    TBL(1, 0) = 4
                    TBL(1, 1) = 3
                End If
            Else
                Select Case NZworkSW
                    ' ZZ fills row by row from i = 0 upward. When LabelAreaRoadZigZag is true, odd
                    ' rows run backwards, so Yoko 3 by Tate 2 gives row 0 = 1,2,3 and row 1 =
                    ' 6,5,4.
                    Case "ZZ"
                        For j = 0 To Tate - 1
                            If LabelAreaRoadZigZag.Text And Not j Mod 2 = 0 Then
                                For i = Yoko - 1 To 0 Step -1
                                    n += 1
                                    TBL(i, j) = n
                                Next i
                            Else
                                For i = 0 To Yoko - 1
                                    n += 1
                                    TBL(i, j) = n
                                Next i
                            End If
                        Next j
                    ' NR fills column by column from j = 0. When the zigzag setting is on, odd
                    ' columns run backwards.
                    Case "NR"
                        For i = 0 To Yoko - 1
                            If LabelAreaRoadZigZag.Text And Not i Mod 2 = 0 Then
                                For j = Tate - 1 To 0 Step -1
                                    n += 1
                                    TBL(i, j) = n
                                Next j
                            Else
                                For j = 0 To Tate - 1
                                    n += 1
                                    TBL(i, j) = n
                                Next j
                            End If
                        Next i
                    ' NN starts from the last column. The parity test means that the first filled
                    ' column always runs from j = 0, and with zigzag on the direction then
                    ' alternates.
                    Case "NN"
                        For i = Yoko - 1 To 0 Step -1
                            If LabelAreaRoadZigZag.Text And ((Yoko Mod 2 = 0 And i Mod 2 = 0) Or (Not Yoko Mod 2 = 0 And Not i Mod 2 = 0)) Then
                                For j = Tate - 1 To 0 Step -1
                                    n += 1
                                    TBL(i, j) = n
                                Next j
                            Else
                                For j = 0 To Tate - 1
                                    n += 1
                                    TBL(i, j) = n
                                Next j
                            End If
                        Next i
                    ' ZR fills rows starting from the highest i. When the zigzag setting is on,
                    ' odd rows run forwards.
                    Case "ZR"
                        For j = 0 To Tate - 1
                            If LabelAreaRoadZigZag.Text And Not j Mod 2 = 0 Then
                                For i = 0 To Yoko - 1
                                    n += 1
                                    TBL(i, j) = n
                                Next i
                            Else
                                For i = Yoko - 1 To 0 Step -1
                                    n += 1
                                    TBL(i, j) = n
                                Next i
                            End If
                        Next j
                End Select
            End If
        End If

        Label_Message.Visible = False
        Me.Visible = False
        Initialized = True

        percaVol = CInt(LabelpercaVol.Text)
        percoVol = CInt(LabelpercoVol.Text)
        organVol = CInt(LabelorganVol.Text)

        SoundInitializer()

        ' Characters 0 and 2 of LabelCycleMeter must be digits. Character 1 is ignored.
        CycleMeter = CInt(LabelCycleMeter.Text.Substring(0, 1))
        CycleThird = CInt(LabelCycleMeter.Text.Substring(2, 1))
    End Sub


    ''' <summary>
    ''' Disposes the child forms that are still alive, then repeats the startup setup and the shown
    ''' setup.
    ''' </summary>
    Private Sub Form1_ReStartProc()
        If Not FormUFOcarpet.IsDisposed Then FormUFOcarpet.Dispose()
        If Not FormUFOcursor.IsDisposed Then FormUFOcursor.Dispose()
        If Not FormUFOscanner.IsDisposed Then FormUFOscanner.Dispose()
        If Not FormUFOshape.IsDisposed Then FormUFOshape.Dispose()
        If Not FormSettings.IsDisposed Then FormSettings.Dispose()
        If Not FormRectSetting.IsDisposed Then FormRectSetting.Dispose()
        LabelufoX.Text = "***"
        Me.WindowState = FormWindowState.Normal

        Label_Message.Visible = True
        Me.Visible = True

        ' The old rectangle is cleared with the previous a, b, c and d before Form1_Starter can
        ' overwrite them.
        rectClear(a, b, c, d)

        '#####################################################################
        Form1_Starter()
        '#####################################################################

        Me.Visible = True
        Me.WindowState = FormWindowState.Normal
        Form1_ShownProc()

        TableLayoutPanel1.Location = New Point(Me.Width / 2 - w / 2 - TableLayoutPanel1.Width - 1, Me.Height / 2 - w / 2 - TableLayoutPanel1.Height - 1)

        ' After the restart, w and RectFillSW are read again with explicit conversions.
        w = CInt(LabelLineWidth.Text)
        RectFillSW = CBool(LabelRectFill.Text)

        Label_Restart.Text = ""
    End Sub


    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Form1_ShownProc()

        ' If Validity is False after ValidationMethod, the application exits. Otherwise MeShown is
        ' set.
        ValidationMethod(Validity, Trial, TriPeriod)
        If Validity = False Then
            Me.Close()
            Application.Exit()
        End If

        MeShown = True
    End Sub

End Class
