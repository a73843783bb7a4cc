' Moves a small topmost window step by step over a grid that covers the on-screen part of
' FormUFOcarpet, and puts the mouse pointer at the window's centre after each step.
' PointsInitializing builds the grid and the start, turn and end points p1, p2 and p3. The
' Timer2_nanoSec tick then walks p1 toward p2, turns onto the next row or column when p2 is
' reached, and rebuilds the grid when p3 is reached, so the scan repeats until it is stopped. A
' second timer pulls the pointer back to the window centre every CycleMeter ticks. Clicks on
' LabelGiji and keys on the form are decoded through the Click1–Click6 codes into start/stop,
' speed, shape and macro actions. Settings come from Form1's labels at load, and several actions
' write back to Form1, FormUFOcarpet and other forms.
Imports System.Timers
Imports System.Drawing.Drawing2D

Public Class FormUFOscanner

    ''' <summary>
    ''' Primary screen size in pixels, used to clip the right and bottom edges of the scan
    ''' rectangle.
    ''' </summary>
    Private dispX As Integer
    Private dispY As Integer

    ''' <summary>
    ''' True while the scan moves; Timer2_Tick returns at once while it is False, and ClickProc
    ''' toggles it.
    ''' </summary>
    Private TimerSW As Boolean
    Private swIdou As Boolean

    ' 始点 
    Private p1 As Point
    ' 終点
    Private p2 As Point
    ' どこかに寄ってから終点に行く
    Private p3 As Point

    Private q1 As Point
    Private q2 As Point

    ''' <summary>
    ''' Base interval of the movement timer; the real interval is nanoSec * ScannerSlower *
    ''' Transmission.
    ''' </summary>
    Private nanoSec As Integer
    Private speed As Integer
    ''' <summary>
    ''' Movement happens only on ticks where thruCNT has passed through, so a larger value leaves
    ''' more idle ticks between steps.
    ''' </summary>
    Private through As Integer
    Private thruCNT As Integer
    ''' <summary>
    ''' Scan mode code. "ZZ" sweeps rows left to right, "ZR" sweeps rows right to left, "NR" sweeps
    ''' columns left to right and "NN" sweeps columns right to left, working down from the top row.
    ''' </summary>
    Private NZworkSW As String
    Private CursorColor As Color
    Private ColorDefault As Color
    Private ScannerSlower As Double
    Private CursorShapeS As String

    ''' <summary>
    ''' Top-left and bottom-right scan corners; Pb is set 10 pixels in from the far edges so the
    ''' 10x10 window stays inside the area.
    ''' </summary>
    Private Pa As Point
    Private Pb As Point

    ''' <summary>
    ''' Column and row counts, the current column and row indices, and the grid coordinates those
    ''' indices point into.
    ''' </summary>
    Private f3Xs As Integer
    Private f3Ys As Integer
    Private f3Xi As Integer
    Private f3Yi As Integer
    Private Xs() As Integer
    Private Ys() As Integer

    ''' <summary>
    ''' One-character codes from LabelClicksCrsrSWs. "1"–"3" bind an action to a single left, middle
    ''' or right click, and "4"–"6" bind it to a double click. Click1 starts or stops the scan,
    ''' Click2 changes speed, Click4 toggles the macro form and Click5 switches UFO; Click3 and
    ''' Click6 match but run nothing.
    ''' </summary>
    Private Click1 As String
    Private Click2 As String
    Private Click3 As String
    Private Click4 As String
    Private Click5 As String
    Private Click6 As String

    ''' <summary>
    ''' Speed gear 1, 2, 4 or 8 that multiplies Timer2's interval, so 8 is the slowest.
    ''' </summary>
    Private Transmission As Integer
    Private miliSec As Integer
    Private BrinkSlower As Double
    ''' <summary>
    ''' Counts re-centring timer ticks up to CycleMeter.
    ''' </summary>
    Private cycle As Integer
    Private CycleMeter As Integer

    ''' <summary>
    ''' Click count and button letter from the last MouseDown, read later by the double-click timer.
    ''' </summary>
    Private Eclicks As Integer

    Private mouseButton As String

    Private CPt As Point
    Private UFOsize As Integer
    Private UFOshape As String
    Private GijiDekaSW As Boolean
    Private MovedSW As Boolean
    ''' <summary>
    ''' Set at the end of Load; the paint handlers, PointsInitializing, SpeedChange, MacroStartExit
    ''' and UFOchange do nothing before it.
    ''' </summary>
    Private Initialized As Boolean

    ''' <summary>
    ''' Copies every setting from Form1's labels. Each label must hold text that CInt or CDbl
    ''' accepts, and LabelClicksCrsrSWs needs at least six characters or Substring throws.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler Me.Paint, AddressOf FormUFOscanner_Paint
        AddHandler LabelGiji.Paint, AddressOf LabelGiji_Paint

        ' The single-click action waits one system double-click time, so it only runs once a
        ' second click can no longer arrive.
        MMTimerDoubleClick.Interval = SystemInformation.DoubleClickTime
        dispX = Screen.PrimaryScreen.Bounds.Width
        dispY = Screen.PrimaryScreen.Bounds.Height
        nanoSec = CInt(Form1.LabelnanoSec.Text)
        miliSec = CInt(Form1.LabelmiliSec.Text)
        speed = CInt(Form1.Labelspeed.Text)
        through = CInt(Form1.Labelthrough.Text)
        NZworkSW = Form1.LabelCursorNZwork.Text
        CursorColor = Color.FromArgb(CInt(Form1.LabelCursorColor.Text))
        CursorShapeS = Form1.LabelCursorShapeS.Text
        ScannerSlower = CDbl(Form1.LabelScannerSlower.Text)
        BrinkSlower = CDbl(Form1.LabelBrinkSlower.Text)
        ' Only the first character is read, so CycleMeter is a single digit.
        CycleMeter = CInt(Form1.LabelCycleMeter.Text.Substring(0, 1))
        Transmission = CInt(Form1.LabelTransmission.Text)

        Click1 = Form1.LabelClicksCrsrSWs.Text.Substring(0, 1)
        Click2 = Form1.LabelClicksCrsrSWs.Text.Substring(1, 1)
        Click3 = Form1.LabelClicksCrsrSWs.Text.Substring(2, 1)
        Click4 = Form1.LabelClicksCrsrSWs.Text.Substring(3, 1)
        Click5 = Form1.LabelClicksCrsrSWs.Text.Substring(4, 1)
        Click6 = Form1.LabelClicksCrsrSWs.Text.Substring(5, 1)

        ' Must be set before the call, because PointsInitializing exits while Initialized is
        ' False.
        Initialized = True
        Call PointsInitializing()
    End Sub
    Private Sub Form6_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown


        ' ミリセカンドタイマーのintervalをセットする
        Timer1_miliSec.Interval = miliSec * BrinkSlower        '再設定
        Timer1_miliSecDX.Interval = miliSec * BrinkSlower        '再設定

        Timer1_miliSecDX.AutoReset = True
        ' SynchronizingObject makes the System.Timers.Timer raise Elapsed on this form's UI
        ' thread, so its handler can set Location and Cursor directly.
        Timer1_miliSecDX.SynchronizingObject = Me

        ' Only one of the two re-centring timers is started; both handlers do the same work.
        If Form1.Label_PrecisionTimerSW.Text = False Then
            Timer1_miliSec.Start()
        Else
            Timer1_miliSecDX.Enabled = True
        End If
        ' Runs again after Load, rebuilding the grid and restarting Timer2 once the form is on
        ' screen.
        Call PointsInitializing()

        FormUFOcarpet.UFOcarpetMessage("Scanner")

    End Sub

    ''' <summary>
    ''' All four timers are stopped before being disposed so no tick runs against the closing form.
    ''' </summary>
    Private Sub FormUFOscanner_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Timer1_miliSec.Stop()
        Timer1_miliSecDX.Enabled = False
        Timer2_nanoSec.Stop()
        MMTimerDoubleClick.Stop()

        Timer1_miliSec.Dispose()
        Timer1_miliSecDX.Dispose()
        Timer2_nanoSec.Dispose()
        MMTimerDoubleClick.Dispose()

    End Sub

    ''' <summary>
    ''' Cuts the form's Region to a square ("4"), a diamond ("5") or a circle ("0"). The form width
    ''' is used for both width and height. Any other CursorShapeS leaves the Region unchanged.
    ''' Example: width 10 gives the diamond (5,0),(0,5),(5,10),(10,5).
    ''' </summary>
    Private Sub FormUFOscanner_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Initialized = False Then Exit Sub
        Dim targetForm As Form = DirectCast(sender, Form)

        Dim targetWidth As Integer
        Dim targetHeight As Integer

        Dim tgrInset As Integer

        ' リージョンをセットするための色の重み付け
        ' 手前:0以外の値 透明:0
        ' 適当に縦横のドットの数
        Dim regionB1() As Byte = {1, 1, 1, 1, 1, 1, 1, 1}
        ' One path point type per vertex (1 is PathPointType.Line); the length must equal the four
        ' vertices passed to GraphicsPath.
        Dim regionB2() As Byte = {1, 1, 1, 1}

        targetWidth = targetForm.Width

        targetHeight = 0
        tgrInset = 0

        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        ' 図形の描画
        Select Case CursorShapeS

            Case "4"
                Dim vertices As Point() = New Point() _
                    {
                    New Point(0, 0), _
                    New Point(0, targetWidth), _
                    New Point(targetWidth, targetWidth), _
                    New Point(targetWidth, 0)}

                Dim gPath As New GraphicsPath(vertices, regionB2)
                targetForm.Region = New Region(gPath)
                gPath.Dispose()

            Case "5"

                Dim vertices As Point() = New Point() _
                    {
                    New Point(targetWidth / 2, 0), _
                    New Point(0, targetWidth / 2), _
                    New Point(targetWidth / 2, targetWidth), _
                    New Point(targetWidth, targetWidth / 2)}

                Dim gPath As New GraphicsPath(vertices, regionB2)
                targetForm.Region = New Region(gPath)
                gPath.Dispose()

            Case "0"

                ' GraphicsPathオブジェクトの作成
                Dim gPath As New GraphicsPath()
                ' 円形のパスを作成
                gPath.AddEllipse(0, 0, targetWidth, targetWidth)
                ' フォームのリージョンに設定する
                targetForm.Region = New Region(gPath)
                gPath.Dispose()

        End Select
    End Sub

    ''' <summary>
    ''' Draws a black one-pixel outline of the same shape the form Region uses. It is pulled in by
    ''' one pixel so the stroke stays inside the label. Example: width 10 gives the diamond
    ''' (5,1),(1,5),(5,9),(9,5), with 10 / 2 converted to 5.
    ''' </summary>
    Private Sub LabelGiji_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Initialized = False Then Exit Sub
        ' 拡大してるのでpenWidthを1にする
        ' だめだけど。

        Dim targetForm As Label = DirectCast(sender, Label)

        Dim targetWidth As Integer = targetForm.Width

        Dim targetHeight As Integer = 0
        Dim tgrInset As Integer = 0


        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        targetForm.BorderStyle = BorderStyle.None

        ' A new pen is created on each paint and disposed at the end of the handler.
        Dim penColor As New Pen(Brushes.Black, 1)
        penColor.Alignment = PenAlignment.Inset
        e.Graphics.ResetTransform()

        Select Case CursorShapeS
            Case "4"

                Dim vertices As Point() = New Point() _
                           {
                           New Point(0, 0), _
                           New Point(0, targetWidth - 1), _
                           New Point(targetWidth - 1, targetWidth - 1), _
                           New Point(targetWidth - 1, 0)}

                e.Graphics.DrawPolygon(penColor, vertices)

            Case "5"

                Dim vertices As Point() = New Point() _
                           {
                           New Point(targetWidth / 2, 1), _
                           New Point(1, targetWidth / 2), _
                           New Point(targetWidth / 2, targetWidth - 1), _
                           New Point(targetWidth - 1, targetWidth / 2)}

                e.Graphics.DrawPolygon(penColor, vertices)


            Case "0"

                e.Graphics.DrawEllipse(penColor, 1, 1, targetWidth - 2, targetWidth - 2)

        End Select
        e.Graphics.ResetTransform()


        penColor.Dispose()
    End Sub

    ''' <summary>
    ''' Shrinks the form to 10x10, shows it topmost and restarts Timer2. It then takes
    ''' FormUFOcarpet's bounds, clips them to the primary screen and builds the Xs and Ys grid.
    ''' Finally it sets p1, p2 and p3 for the scan mode and jumps the form and pointer to p1. It is
    ''' called from Load, Shown, LabelSW changes and the end of each scan.
    ''' </summary>
    Private Sub PointsInitializing()


        Dim yoBaseX As Integer

        Dim Hf As Integer
        Dim Wf As Integer

        Dim XA As Integer

        Dim YC As Integer
        Dim XC As Integer

        Dim YaSS As Integer
        Dim YbS As Integer

        Dim f3StepInc As Integer

        If Initialized = False Then Exit Sub


        Me.Height = 10
        Me.Width = 10

        Me.Opacity = CInt(Form1.LabelOpacity4.Text) / 100

        LabelGiji.BackColor = CursorColor


        Me.TopMost = True
        Me.Visible = True
        Me.WindowState = FormWindowState.Normal


        Me.Activate()

        ' For the four known scan modes this p2 is replaced further down.
        p2 = Cursor.Position

        ' Example: nanoSec 10, ScannerSlower 1.5 and Transmission 2 give a 30 ms movement
        ' interval.
        Timer2_nanoSec.Interval = (nanoSec * ScannerSlower) * Transmission
        Timer2_nanoSec.Start()

        Dim tmpI As Integer
        Dim tmpA As Integer
        ' 位置合わせと距離を補正する数

        yoBaseX = FormUFOcarpet.Location.X    '   X
        XA = FormUFOcarpet.Location.Y   '   Y
        Hf = FormUFOcarpet.Height
        Wf = FormUFOcarpet.Width

        Pa.X = yoBaseX
        Pa.Y = XA

        ' Example used below: a carpet at (100,50) sized 203x101 gives Pa (100,50) and Pb
        ' (293,141).
        Pb.X = yoBaseX + Wf - 10
        Pb.Y = XA + Hf - 10


        ' Left overhang is cut off. Example: yoBaseX -30 with Wf 200 gives Pa.X 0, Wf 170 and Pb.X
        ' 160.
        If yoBaseX < 0 Then
            Pa.X = 0
            Wf = Wf + yoBaseX
            Pb.X = Wf - 10
        Else
            Pa.X = yoBaseX
        End If

        If XA < 0 Then

            Pa.Y = 0
            Hf = Hf + XA
            Pb.Y = Hf - 10
        Else
            Pa.Y = XA
        End If


        ' A carpet running past the screen's right or bottom edge has its far corner pulled back
        ' onto the screen.
        If yoBaseX + Wf > dispX Then
            Pb.X = dispX - 10
            Wf = dispX - yoBaseX
        End If
        If XA + Hf > dispY Then
            Pb.Y = dispY - 10
            Hf = dispY - XA
        End If

        ' Grid spacing in pixels: 10 in rough mode, otherwise 5.
        f3StepInc = 0
        If Form1.LabelScanModeRough.Text = True Then
            f3StepInc = 10
        Else
            f3StepInc = 5
        End If

        ' Only the axis that scan lines step across is padded up to a multiple of the step: height
        ' for row modes (ZZ, ZR), width for column modes (NN, NR). The other remainder is dropped.
        ' Example for ZZ: Hf 101 leaves remainder 1, padded by 9 so YC is 110, while Wf 203 drops
        ' its 3 so XC stays 203.
        YaSS = Hf Mod f3StepInc
        YbS = Wf Mod f3StepInc

        If YaSS <> 0 Then
            If NZworkSW = "ZZ" Or NZworkSW = "ZR" Then YaSS = f3StepInc - YaSS

        End If

        If YbS <> 0 Then
            If NZworkSW = "NN" Or NZworkSW = "NR" Then YbS = f3StepInc - YbS
        End If

        If NZworkSW = "ZZ" Or NZworkSW = "ZR" Then
            YbS = 0
        Else
            YaSS = 0
        End If

        YC = Hf + YaSS
        XC = Wf + YbS

        ' Round the counts up. Example: XC = 203 with step 10 gives 203 \ 10 = 20, and the
        ' remainder 3 adds one, so there are 21 columns.
        f3Xs = XC \ f3StepInc
        f3Ys = YC \ f3StepInc

        If YC Mod f3StepInc > 0 Then
            f3Ys = f3Ys + 1
        End If

        If XC Mod f3StepInc > 0 Then
            f3Xs = f3Xs + 1
        End If
        ' With step 5, the count on the padded axis is reduced by one. In the example, step 10
        ' keeps 11 rows and 21 columns.
        If NZworkSW = "ZZ" Or NZworkSW = "ZR" Then
            ' なんか２倍の干渉を受ける。
            ' 回避&* 2　以上のプラスアルファーは不要。
            If f3StepInc = 5 Then f3Ys = f3Ys - 1
        Else
            If f3StepInc = 5 Then f3Xs = f3Xs - 1
        End If

        ' Columns are evenly spaced from Pa.X. In "NN" they instead descend from Pb.X, so Xs(0) is
        ' the right edge.
        ReDim Xs(f3Xs - 1)
        Array.Clear(Xs, 0, Xs.Length)
        If NZworkSW = "NN" Then
            ' 逆走の場合
            For tmpI = Xs.Length - 1 To 0 Step -1
                Xs(tmpI) = Pb.X - (f3StepInc * tmpI)
            Next tmpI
        Else
            ' 通常時
            For tmpI = 0 To Xs.Length - 1
                Xs(tmpI) = Pa.X + (f3StepInc * tmpI)
            Next tmpI
        End If

        ReDim Ys(f3Ys - 1)
        Array.Clear(Ys, 0, Ys.Length)

        For tmpA = 0 To Ys.Length - 1
            Ys(tmpA) = Pa.Y + (f3StepInc * tmpA)
        Next tmpA
        ' XsYs端点の補正
        Xs(f3Xs - 1) = Pb.X
        Ys(f3Ys - 1) = Pb.Y

        If NZworkSW = "NN" Then
            Xs(f3Xs - 1) = Pa.X
        End If

        ' Each mode sets the start indices, p1, the end of the first line p2 and the final point
        ' p3. With zigzag on, an even line count makes the last line run backward, so p3 moves to
        ' the other end.
        Select Case NZworkSW
            Case "ZZ"
                f3Xi = 0
                f3Yi = 0
                p1.X = Xs(0)
                p1.Y = Ys(0)
                p2.X = Xs(f3Xs - 1)
                p2.Y = Ys(0)

                p3.X = Xs(f3Xs - 1)
                p3.Y = Ys(f3Ys - 1)
                ' Example: with 11 rows, an odd count, the last zigzag row runs left to right and
                ' ends at (Xs(20), Ys(10)).
                If Form1.LabelCursorRoadZigZag.Text = True And (f3Ys Mod 2 = 0) Then
                    p3.X = Xs(0)
                    p3.Y = Ys(f3Ys - 1)
                End If

            Case "NR"
                f3Xi = 0
                f3Yi = 0
                p1.X = Xs(0)
                p1.Y = Ys(0)
                p2.X = Xs(0)
                p2.Y = Ys(f3Ys - 1)
                p3.X = Xs(f3Xs - 1)
                p3.Y = Ys(f3Ys - 1)
                If Form1.LabelCursorRoadZigZag.Text = True And (f3Xs Mod 2 = 0) Then
                    p3.X = Xs(f3Xs - 1)
                    p3.Y = Ys(0)

                End If


            Case "NN"
                f3Xi = 0
                f3Yi = 0
                p1.X = Xs(0)
                p1.Y = Ys(0)
                p2.X = Xs(0)
                p2.Y = Ys(f3Ys - 1)

                p3.X = Xs(f3Xs - 1)
                p3.Y = Ys(f3Ys - 1)
                If Form1.LabelCursorRoadZigZag.Text = True And (f3Xs Mod 2 = 0) Then
                    p3.X = Xs(f3Xs - 1)
                    p3.Y = Ys(0)
                End If

            Case "ZR"
                f3Xi = f3Xs - 1
                f3Yi = 0
                p1.X = Xs(f3Xs - 1)
                p1.Y = Ys(0)
                p2.X = Xs(0)
                p2.Y = Ys(0)
                p3.X = Xs(0)
                p3.Y = Ys(f3Ys - 1)
                If Form1.LabelCursorRoadZigZag.Text = True And (f3Ys Mod 2 = 0) Then
                    p3.X = Xs(f3Xs - 1)
                    p3.Y = Ys(f3Ys - 1)
                End If

        End Select
        ' The form jumps to p1, and the pointer goes to its centre, 5 pixels in on each axis for
        ' the 10x10 form.
        Location = p1
        '飛ばすカーソルの位置
        Dim target As Point = Location
        Dim cp As Point = Location


        target = New Point(cp.X + Me.Width / 2, Location.Y + Me.Height / 2)
        Cursor.Position = target


        Me.Cursor = Cursors.Arrow
        Me.TopMost = True
        Me.Activate()

    End Sub

    ''' <summary>
    ''' Records the button and click count. A first click starts the double-click timer; a second
    ''' click stops it and runs the double-click action at once. Select Case True runs only the
    ''' first true case, so a match on an empty case (Click1, Click3, Click6) stops the later cases
    ''' from being checked.
    ''' </summary>
    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGiji.MouseDown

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

        If e.Clicks = 2 Then
            ' タイマー停止
            MMTimerDoubleClick.Stop()

            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left

                    Select Case True
                        Case Click1 = "4"
                        Case Click3 = "4"
                        Case Click2 = "4"
                            SpeedChange()
                        Case Click5 = "4"
                            UFOchange()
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
                            UFOchange()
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
                            UFOchange()
                        Case Click4 = "6"
                            MacroStartExit()
                        Case Click6 = "6"

                    End Select

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Runs once the double-click time has passed. If the last MouseDown was a double click, its
    ''' action has already run. When Label_ClickMouseUP is set, the Click1 start/stop binding is
    ''' skipped here because MouseUp handles it.
    ''' </summary>
    Private Sub MMTimerDoubleClick_Elapsed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MMTimerDoubleClick.Elapsed

        ' ダブルクリックタイマーの停止
        MMTimerDoubleClick.Stop()

        If Eclicks = 2 Then Exit Sub


        Select Case mouseButton
            Case "L"
                Select Case True
                    Case Click1 = "1"
                        If Form1.Label_ClickMouseUP.Text = False Then ClickProc()
                    Case Click3 = "1"
                    Case Click2 = "1"
                        SpeedChange()
                    Case Click5 = "1"
                        UFOchange()
                    Case Click4 = "1"
                        MacroStartExit()
                    Case Click6 = "1"
                End Select
            Case "M"
                Select Case True
                    Case Click1 = "2"
                        If Form1.Label_ClickMouseUP.Text = False Then ClickProc()
                    Case Click3 = "2"
                    Case Click2 = "2"
                        SpeedChange()
                    Case Click5 = "2"
                        UFOchange()
                    Case Click4 = "2"
                        MacroStartExit()
                    Case Click6 = "2"
                End Select
            Case "R"
                Select Case True
                    Case Click1 = "3"
                        If Form1.Label_ClickMouseUP.Text = False Then ClickProc()
                    Case Click3 = "3"
                    Case Click2 = "3"
                        SpeedChange()
                    Case Click5 = "3"
                        UFOchange()
                    Case Click4 = "3"
                        MacroStartExit()
                    Case Click6 = "3"
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Used only when Label_ClickMouseUP is true. It runs ClickProc when the button bound to Click1
    ''' is released after a single click, without waiting for the double-click timer.
    ''' </summary>
    Private Sub Label1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LabelGiji.MouseUp

        If Form1.Label_ClickMouseUP.Text = False Then Exit Sub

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

    End Sub

    ''' <summary>
    ''' Toggles the scan. Starting sets TimerSW; Timer2 itself is started by PointsInitializing, not
    ''' here. Stopping halts Timer2 and hides and minimizes Form1, FormUFOshape, FormUFOcursor and
    ''' this form. FormUFOcarpet is left visible, minimized and topmost and told to "Blink".
    ''' </summary>
    Private Sub ClickProc()

        If TimerSW = False Then

            TimerSW = True
            FormUFOcarpet.Labelsw.Text = "move6"
            swIdou = True

            ' Movement resumes from where the window now is rather than from an older p1.
            p1 = Location

        Else
            TimerSW = False
            Timer2_nanoSec.Stop()
            Form1.Label_LordOfCarpet.Text = "Scanner"
            Form1.WindowState = FormWindowState.Minimized
            Form1.TopMost = False
            Form1.Visible = False

            FormUFOcarpet.Visible = True
            FormUFOcarpet.WindowState = FormWindowState.Minimized
            FormUFOcarpet.TopMost = True

            FormUFOshape.WindowState = FormWindowState.Minimized
            FormUFOshape.TopMost = False
            FormUFOshape.Visible = False

            FormUFOcursor.WindowState = FormWindowState.Minimized
            FormUFOcursor.TopMost = False
            FormUFOcursor.Visible = False


            Me.WindowState = FormWindowState.Minimized
            Me.TopMost = False
            Me.Visible = False

            FormUFOcarpet.Labelsw.Text = "stop6"
            swIdou = False

            FormUFOcarpet.UFOcarpetMessage("Blink")

        End If
    End Sub

    ''' <summary>
    ''' Cycles the gear 1→2→4→8→1. A value outside that set is left as it is, but is still written
    ''' back to the label that Load reads.
    ''' </summary>
    Private Sub SpeedChange()
        If Initialized = False Then Exit Sub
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


        Form1.LabelTransmission.Text = Transmission.ToString

        Call SpeedMeter()

        ' Example: nanoSec 10 and ScannerSlower 1 with gear 8 give an 80 ms interval.
        Timer2_nanoSec.Interval = (nanoSec * ScannerSlower) * Transmission     ' 再設定

    End Sub

    ''' <summary>
    ''' When the carpet speed meter is enabled, a shorter bar is shown for a higher gear, that is,
    ''' for slower movement.
    ''' </summary>
    Private Sub SpeedMeter()
        If Form1.LabelCarpetSpeedMeter.Text = True Then
            Select Case Transmission
                Case 1
                    FormUFOcarpet.LabelSpeedMeter.Text = "█"
                Case 2
                    FormUFOcarpet.LabelSpeedMeter.Text = "▆"
                Case 4
                    FormUFOcarpet.LabelSpeedMeter.Text = "▃"
                Case 8
                    FormUFOcarpet.LabelSpeedMeter.Text = "▂"
            End Select
        End If
    End Sub

    ''' <summary>
    ''' A minimized FormMacro is marked as started from the scanner and maximized, and the carpet
    ''' and this form are closed. A maximized FormMacro is minimized. In the normal window state
    ''' nothing happens.
    ''' </summary>
    Private Sub MacroStartExit()
        If Initialized = False Then Exit Sub
        Select Case FormMacro.WindowState
            Case FormWindowState.Minimized
                FormMacro.LabelMacroStartSW.Text = "UFOscanner"
                FormMacro.TopMost = True
                FormMacro.WindowState = FormWindowState.Maximized

                FormUFOcarpet.Close()
                FormUFOcarpet.Dispose()

                Me.Close()
                Me.Dispose()
                FormMacro.Activate()
            Case FormWindowState.Maximized
                FormMacro.WindowState = FormWindowState.Minimized
        End Select
    End Sub

    ''' <summary>
    ''' Saves the carpet position to Form1 and closes FormUFOshape and FormUFOcursor. It then shows
    ''' FormUFOshape again through its default instance, which yields a new form after Dispose.
    ''' Finally it tells the carpet "Cursor", calls rePositioning and closes this form.
    ''' </summary>
    Private Sub UFOchange()
        If Initialized = False Then Exit Sub

        Form1.LabelcarpetX.Text = FormUFOcarpet.Location.X
        Form1.LabelcarpetY.Text = FormUFOcarpet.Location.Y

        FormUFOshape.Close()
        FormUFOshape.Dispose()

        FormUFOcursor.Close()
        FormUFOcursor.Dispose()

        FormUFOshape.Show()
        FormUFOcarpet.UFOcarpetMessage("Cursor")

        rePositioning()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Every CycleMeter ticks, puts the pointer back at the window centre between movement steps.
    ''' Example: CycleMeter 3 re-centres on ticks 3, 6, 9 and so on.
    ''' </summary>
    Private Sub Timer1_miliSecDX_Elapsed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1_miliSecDX.Elapsed

        If Me.Visible = False Then Exit Sub
        cycle = cycle + 1
        If cycle > CycleMeter - 1 Then
            cycle = 0
            Dim target As Point = Location
            Dim cp As Point = Location


            target = New Point(cp.X + Me.Width / 2, Location.Y + Me.Height / 2)
            Cursor.Position = target


            Me.Cursor = Cursors.Arrow
        End If

    End Sub


    ''' <summary>
    ''' Same work as Timer1_miliSecDX_Elapsed, for the case where the precision timer is off.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1_miliSec.Tick


        If Me.Visible = False Then Exit Sub
        cycle = cycle + 1
        If cycle > CycleMeter - 1 Then
            cycle = 0
            Dim target As Point = Location
            Dim cp As Point = Location


            target = New Point(cp.X + Me.Width / 2, Location.Y + Me.Height / 2)
            Cursor.Position = target


            Me.Cursor = Cursors.Arrow
        End If

    End Sub

    ''' <summary>
    ''' Each tick checks for the end point first, then the turn point, then the throttle, then
    ''' moves. The turn runs before the throttle, so it happens even on ticks that then skip
    ''' movement.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2_nanoSec.Tick


        Dim target As Point


        If TimerSW = False Then
            Exit Sub
        End If


        ' 終端己鑑定
        If p1.X = p3.X And p1.Y = p3.Y Then
            Timer2_nanoSec.Stop()
            Call PointsInitializing()
            Exit Sub

        End If

        ' 切り返し地点のための素数ordering（変域)
        If p1.X = p2.X And p1.Y = p2.Y Then
            Select Case NZworkSW
                Case "ZZ"
                    If Form1.LabelCursorRoadZigZag.Text = True And f3Yi Mod 2 = 0 Then  ' ZigZag
                        f3Xi = f3Xs - 1
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(0)
                        p2.Y = Ys(f3Yi)
                    Else    ' To the right
                        f3Xi = 0
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xs - 1)
                        p2.Y = Ys(f3Yi)
                    End If
                ' Column modes step f3Xi. With zigzag on, a column after an even-indexed one
                ' starts at the bottom and runs up to Ys(0).
                Case "NR"
                    If Form1.LabelCursorRoadZigZag.Text = True And f3Xi Mod 2 = 0 Then  ' ZigZag
                        f3Xi = f3Xi + 1
                        f3Yi = f3Ys - 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(0)
                    Else    ' To the bottom
                        f3Xi = f3Xi + 1
                        f3Yi = 0
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(f3Ys - 1)
                    End If
                Case "NN"
                    If Form1.LabelCursorRoadZigZag.Text = True And f3Xi Mod 2 = 0 Then  ' ZigZag
                        f3Xi = f3Xi + 1
                        f3Yi = f3Ys - 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(0)
                    Else    ' To the bottom
                        f3Xi = f3Xi + 1
                        f3Yi = 0
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xi)
                        p2.Y = Ys(f3Ys - 1)
                    End If
                ' Mirror of "ZZ". Rows normally run from Xs(last) to Xs(0); with zigzag on, a row
                ' after an even-indexed one runs left to right instead.
                Case "ZR"
                    If Form1.LabelCursorRoadZigZag.Text = True And f3Yi Mod 2 = 0 Then  ' ZigZag
                        f3Xi = 0
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(f3Xs - 1)
                        p2.Y = Ys(f3Yi)
                    Else    ' To the right
                        f3Xi = f3Xs - 1
                        f3Yi = f3Yi + 1
                        p1.X = Xs(f3Xi)
                        p1.Y = Ys(f3Yi)
                        p2.X = Xs(0)
                        p2.Y = Ys(f3Yi)
                    End If
            End Select


        End If

        '既存流し
        thruCNT = thruCNT + 1

        ' Example: through 2 with thruCNT starting at 0 waits for two ticks, moves on the third,
        ' then moves on every second tick.
        If (thruCNT <= through) Then Exit Sub
        thruCNT = 1

        ' X軸移動ロジック
        If p1.X <> p2.X Then    '   1.	X軸移動ロジック 
            '   2. p1の座標とp2の座標の相違の判定
            '		（相違の場合）
            If p1.X > p2.X Then  'p1.X = 移動前　　p2.X =移動後
                '         m	p1.Xの移動先座標 ≦ p2.Xであれば p1.X = p2.X
                If p1.X - speed <= p2.X Then
                    p1.X = p2.X
                    '	    o    m以外であれば p1.X = p1.X―１（-1=LEFT +1=RIGHT)
                Else
                    p1.X = p1.X - speed
                End If

                '	  m	p1.Xの移動先座標 ≧ p2.Xであれば p1.X = p2.X

            Else
                '		p1.XとP2.X以外

                If p1.X + speed >= p2.X Then
                    p1.X = p2.X
                    'o	m以外であれば p1.X = p1.X＋1(-1=LEFT +1=RIGHT)
                Else
                    p1.X = p1.X + speed
                End If
            End If
        End If
        ' X軸移動ロジック　終了

        If p1.Y <> p2.Y Then
            '   3.	Y軸移動ロジック 
            '   4. p1の座標とp2の座標の相違の判定
            '		（相違の案件）
            If p1.Y > p2.Y Then  'p1.Y = 移動前　　p2.Y =移動後
                '       m	p1.Yの移動先座標 ≦ p2.Yであれば p1.Y = p2.Y

                If p1.Y - speed <= p2.Y Then
                    p1.Y = p2.Y
                Else
                    '           m以外であれば p1.Y = p1.Y―１（-1=up +1=down)
                    p1.Y = p1.Y - speed
                End If

            Else

                '	  m	p1.Yの移動先座標 ≧ p2.Yであれば p1.Y = p2.Y
                If p1.Y + speed >= p2.Y Then
                    p1.Y = p2.Y
                Else
                    'm以外であれば p1.Y = p1.Y＋1(-1=UP +1=DOWN)
                    p1.Y = p1.Y + speed
                End If
            End If

        End If
        ' The window is shown at the new position, and the pointer follows to its centre.
        Location = p1
        Me.Show()

        MovedSW = True

        target = Location
        Dim cp As Point = Location

        target = New Point(cp.X + Me.Width / 2, Location.Y + Me.Height / 2)
        Cursor.Position = target
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Any text written to LabelSW rebuilds the scan. Clearing the text raises TextChanged again,
    ''' so PointsInitializing also runs for the clear.
    ''' </summary>
    Private Sub LabelSW_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelSW.TextChanged
        Call PointsInitializing()
        LabelSW.Text = ""

    End Sub

    ''' <summary>
    ''' Digit-row keys mirror the numpad and function keys of the same number. 9 or 0-group keys
    ''' exit or switch as listed; each key group maps to one action.
    ''' </summary>
    Private Sub Form6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case (e.KeyCode)
            Case Keys.End, Keys.D9, Keys.E, Keys.Q, Keys.NumPad9, Keys.F9
                Me.Close()
                Me.Dispose()
                Form1.Close()
                Application.Exit()
            ' When LabelSettingsAllowToEndUser is true, the carpet and this form stay open;
            ' otherwise both close before the settings form is shown. If Form1.Quit_UnSAVE is set,
            ' the application exits afterwards.
            Case Keys.Escape, Keys.D8, Keys.A, Keys.S, Keys.NumPad8, Keys.F8

                If Form1.LabelSettingsAllowToEndUser.Text = True Then
                Else
                    FormUFOcarpet.Close()
                    FormUFOcarpet.Dispose()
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
            ' These keys toggle the carpet's message label.
            Case Keys.PageUp, Keys.PageDown, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                If FormUFOcarpet.Label_Message.Visible = False Then
                    FormUFOcarpet.Label_Message.Visible = True
                Else
                    FormUFOcarpet.Label_Message.Visible = False
                End If
            Case Keys.F10, Keys.NumPad0, Keys.D0 'F10, ”0”

                UFOchange()
            Case Keys.Return, Keys.Space, Keys.F1, Keys.NumPad1, Keys.D1
                ' 左
                ClickProc()
            ' Tab, F2 and 2 are accepted but run nothing.
            Case Keys.Tab, Keys.F2, Keys.NumPad2, Keys.D2


            Case Keys.F3, Keys.NumPad3, Keys.D3
                SpeedChange()
            Case Keys.F4, Keys.NumPad4, Keys.D4
                UFOchange()
            Case Keys.F5, Keys.NumPad5, Keys.D5
                MacroStartExit()
        End Select

    End Sub


End Class
