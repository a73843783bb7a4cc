Partial Public Class FormUFOcursor

    ''' <summary>
    ''' Form1 の設定ラベルから、このフォームの設定値を読み込みます。
    ''' </summary>
    Private Sub FormUFOcursor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dispX = Screen.PrimaryScreen.Bounds.Width
        dispY = Screen.PrimaryScreen.Bounds.Height
        workX = Screen.PrimaryScreen.WorkingArea.X
        workY = Screen.PrimaryScreen.WorkingArea.Y
        workW = Screen.PrimaryScreen.WorkingArea.Width
        workH = Screen.PrimaryScreen.WorkingArea.Height
        nanoSec = CInt(Form1.LabelnanoSec.Text)
        idouRyou = CInt(Form1.LabelidouRyou.Text)
        speed = CInt(Form1.Labelspeed.Text)
        through = CInt(Form1.Labelthrough.Text)
        GijiDekaSW = CBool(Form1.LabelGijiDeka.Text)
        CycleCROSS = CBool(Form1.LabelCycleCROSS.Text)
        ClockWorkSW = CBool(Form1.LabelCursorClockWork.Text)
        WarpSW = CBool(Form1.LabelWarpSW.Text)
        CursorShapeL = Form1.LabelCursorShapeL.Text
        CursorShapeS = Form1.LabelCursorShapeS.Text
        CursorColor = Color.FromArgb(CInt(Form1.LabelCursorColor.Text))
        CursorForeColor = Color.FromArgb(CInt(Form1.LabelCursorForeColor.Text))
        Click1 = Form1.LabelClicksCrsrSWs.Text.Substring(0, 1)
        Click2 = Form1.LabelClicksCrsrSWs.Text.Substring(1, 1)
        Click3 = Form1.LabelClicksCrsrSWs.Text.Substring(2, 1)
        Click4 = Form1.LabelClicksCrsrSWs.Text.Substring(3, 1)
        Click5 = Form1.LabelClicksCrsrSWs.Text.Substring(4, 1)
        Click6 = Form1.LabelClicksCrsrSWs.Text.Substring(5, 1)
        Transmission = CInt(Form1.LabelTransmission.Text)
        ' 移動範囲：ワークエリア。UFO（FormUFOshape）は疑似カーソルを中心に置くので、その半サイズぶん広げます。
        Hani1 = New Point(workX, workY)
        Hani2 = New Point(workX + workW, workY + workH)
        Dim half As Integer = CInt((FormUFOshape.Width - Me.Width) / 2)
        Han21 = New Point(Hani1.X - half, Hani1.Y - half)
        Han22 = New Point(Hani2.X + half, Hani2.Y + half)
        LabelGiji.BackColor = CursorColor
        LabelGiji.ForeColor = CursorForeColor
        MMTimerDoubleClick.Interval = SystemInformation.DoubleClickTime
        MMTimerDoubleClick.SynchronizingObject = Me
        Timer2_nanoSec.Interval = nanoSec * Transmission
        AddHandler Me.KeyDown, AddressOf Form2_KeyDown
        AddHandler LabelGiji.Paint, AddressOf LabelGiji_Paint
        ' 疑似カーソルは、Form1 に記録したマウスポインタの位置（カーペットの中心）に置きます。
        Me.Location = New Point(CInt(Form1.LabelcursorX.Text) - Me.Width \ 2, CInt(Form1.LabelcursorY.Text) - Me.Height \ 2)
        p1 = Me.Location
        q1 = FormUFOshape.Location
        Initialized = True
        Timer2_nanoSec.Start()
    End Sub

    ''' <summary>
    ''' 選択：UFO が今指している記号（LabelGiji.Tag）の機能を実行します。矢印は移動の開始／停止、
    ''' ◎ は UFO 類を隠してマウスポインタの位置でクリックし、カーペットの点滅へ移ります。
    ''' </summary>
    Sub ClickProc()
        If Initialized = False Then Return
        Select Case LabelGiji.Tag
            Case "←", "↑", "→", "↓", "↖", "↗", "↘", "↙"
                ArrivalOrMoving(LabelGiji.Tag)
            Case "◎"
                ARRIVAL()
                MouseControlsLIB.MouseControls.LeftClick()
            Case "□"
                Form1.Label_Restart.Text = "Restart"
            Case "♯"
                UFOchange()
            Case "▽"
                SpeedChange()
                FormUFOshape.Labelsw.Text = "SPEEDCHG"
            Case "★"
                MacroStartExit()
            Case "■"
                FormUFOshape.Labelsw.Text = "GijiDeka"
            Case "▼"
                FormUFOshape.Labelsw.Text = "Change"
            Case "◆"
                FormUFOshape.Labelsw.Text = "CROSS"
        End Select
    End Sub

    ''' <summary>
    ''' 待機：クリックせずに移動を止め、カーペットの点滅（選択待ち）に切り替えます。
    ''' </summary>
    Sub BlinkProc()
        If Initialized = False Then Return
        ARRIVAL()
    End Sub

    ''' <summary>
    ''' 矢印の向き sw へ idouRyou ピクセルの移動を始めます。実際の移動は Timer2 が speed ずつ進めます。
    ''' kb は、キー操作による移動であることを示します。
    ''' </summary>
    Private Sub MovingProc(ByVal sw As String, ByVal kb As Boolean)
        If Initialized = False Then Return
        If swIdou = True Then Exit Sub
        Dim dx, dy As Integer
        Select Case sw
            Case "←" : dx = -1
            Case "→" : dx = 1
            Case "↑" : dy = -1
            Case "↓" : dy = 1
            Case "↖" : dx = -1 : dy = -1
            Case "↗" : dx = 1 : dy = -1
            Case "↘" : dx = 1 : dy = 1
            Case "↙" : dx = -1 : dy = 1
            Case Else : Exit Sub
        End Select
        p1 = Me.Location
        q1 = FormUFOshape.Location
        p2 = New Point(p1.X + dx * idouRyou, p1.Y + dy * idouRyou)
        p2Check()
        q2 = New Point(q1.X + p2.X - p1.X, q1.Y + p2.Y - p1.Y)
        q2Check()
        swIdou = True
        thruCNT = 1
        Form1.Labelsw.Text = "move2"
        FormUFOshape.Labelsw.Text = "move2"
        FormUFOcarpet.Labelsw.Text = "move2"
        FormUFOcarpet.UFOcarpetMessage("MOVING")
        TimerSW = True
    End Sub

End Class
