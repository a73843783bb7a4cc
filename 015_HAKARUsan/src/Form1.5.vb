' Locks this form onto another program's foreground window and handles the context-menu commands
' for moving, resizing and taskbar display. attatchment reads the foreground window and attaches
' this thread's input to that window's thread. It then looks up the owning process by main window
' handle and calls form_ResizeMove. form_ResizeMove stops TimerAttatch, takes the target's
' rectangle, copies it into the optNUM fields and refits the form. getMyProcess supplies myHandle
' and myProcessID, which attatchment compares against. Several handlers reset mousePoint to
' (-1,-1).
Imports HAKARUsan.WindowController
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "CONTEXT-MENU DECLARATION"

#End Region

#Region "ATTATCHMENT"


    ''' <summary>
    ''' Compares against myHandle, so getMyProcess must have run first. When attatchsw is off, it
    ''' stops the timer and brings this form forward.
    ''' </summary>
    Private Sub attatchment()
        '自スレッドのプロセスIDを取得する
        myThreadProcessId = GetWindowThreadProcessId(myHandle, 0)

        If attatchsw Then

            'アクティブウィンドウのウィンドウハンドルを取得する
            targetWindowHandle = GetForegroundWindow()

            '自分に戻す
            If targetWindowHandle = myHandle Then
                ' Clicking this form makes it the foreground window, so focus goes back to the
                ' last target rather than making the form its own target.
                SetForegroundWindow(OldWindowHandle)

            'ターゲットが変わった場合、フォアグラウンドをアタッチしメモを残す
            ElseIf targetWindowHandle <> OldWindowHandle Then
                'ターゲットスレッドのプロセスIDを取得する
                Dim targetThreadProcessId As Integer = GetWindowThreadProcessId(targetWindowHandle, 0)
                ' Input is detached from the previous target's thread before the new one is
                ' attached, so only one attachment is held. Updating OldWindowHandle below makes
                ' later passes skip this branch while the same window stays in front.
                AttachThreadInput(myThreadProcessId, GetWindowThreadProcessId(OldWindowHandle, 0), False)
                'フォアグラウンドスレッドにアタッチする
                AttachThreadInput(myThreadProcessId, targetThreadProcessId, True)
                OldWindowHandle = targetWindowHandle
            End If

            ' No foreground window (zero handle) or this form itself: no process lookup is done.
            If targetWindowHandle = IntPtr.Zero Or targetWindowHandle = myHandle Then Exit Sub

            ' Only a process whose MainWindowHandle equals the foreground handle matches. A dialog
            ' or secondary window of a process leaves Fd False.
            Dim ps As Process() = Process.GetProcesses()
            Dim p As New Process
            Dim Fd As Boolean = False

            For Each p In ps
                If p.MainWindowHandle = targetWindowHandle Then
                    targetProcess = p
                    targetProcessID = p.Id
                    targetProcessName = p.ProcessName
                    Fd = True
                    Exit For
                End If
            Next

            ' Every process object from the snapshot except p is disposed here, and p is closed
            ' and disposed just after. When nothing matched, p holds the last element of the loop.
            For Each q As Process In ps
                If q IsNot p Then q.Dispose()
            Next
            p.Close()
            p.Dispose()

            ' A match in this program's own process is ignored. With no match, the form still
            ' resizes to the foreground window, and a beep signals the miss.
            If Fd Then
                If targetProcessID <> myProcessID Then form_ResizeMove()
            Else
                form_ResizeMove()
                Beep()
            End If

        Else
            ' Attachment is off, so polling stops and this form takes the foreground.
            TimerAttatch.Stop()
            SetForegroundWindow(myHandle)
        End If


    End Sub

    ''' <summary>
    ''' Caches this program's process, its id and the form's window handle for the comparisons in
    ''' attatchment.
    ''' </summary>
    Private Sub getMyProcess()
        myProcess = Process.GetCurrentProcess
        myProcessID = myProcess.Id
        myHandle = Me.Handle
    End Sub

    '他のフォームのリサイズ・移動
    Private Sub form_ResizeMove()

        ' The timer is stopped before the form moves, so no further attatchment pass runs while
        ' the form is being refitted.
        TimerAttatch.Stop()
        SetForegroundWindow(myHandle)

        Dim wc As New HAKARUsan.WindowController.Window(targetProcessName)
        ' If no branch below replaces it, the form keeps its current location and size.
        Dim pwr As New Rectangle(Location, Size)  'ターゲットを取得できなかった時の表示位置とサイズ

        ' INNoutSIDE takes priority and uses targetRectINN. Otherwise OSverSW "10" uses
        ' WindowHelper.GetWindowRectangle, and every other case uses targetRectOUT.
        If INNoutSIDE Then
            pwr = wc.targetRectINN(targetWindowHandle)
        ElseIf OSverSW = "10" Then
            pwr = WindowHelper.GetWindowRectangle(targetWindowHandle)
        Else
            pwr = wc.targetRectOUT(targetWindowHandle)
        End If

#Region "TRY-out code"
        ' The target rectangle is stored in the optNUM fields before F1sizeResize and
        ' F1move2orderedPoint run.
        optNUMszW = pwr.Width                 '配置場所検出ウィンドウサイズ
        optNUMszH = pwr.Height                '同上
        optNUMptX = pwr.X     'packager側ハンドリング用後の表示位置
        optNUMptY = pwr.Y
#End Region

        ' The form is hidden while it is resized and moved, so the in-between states are not
        ' drawn.
        Visible = False
        F1sizeResize()
        F1move2orderedPoint()
        Visible = True
    End Sub

#End Region

#Region "CONTEXT-MENU PROCEDURES"

    ''' <summary>
    ''' One handler serves all location items and picks the action by the clicked item's Name.
    ''' </summary>
    Private Sub ToolStripMenuItem_LocationS_Click(sender As Object, e As EventArgs) _
        Handles ToolStripMenuItem_LSC.Click,
                ToolStripMenuItem_LWC.Click,
                ToolStripMenuItem_LET.Click,
                ToolStripMenuItem_LEB.Click,
                ToolStripMenuItem_LEL.Click,
                ToolStripMenuItem_LER.Click,
                ToolStripMenuItem_LE1.Click,
                ToolStripMenuItem_LE4.Click,
                ToolStripMenuItem_LE3.Click,
                ToolStripMenuItem_LE2.Click,
                ToolStripMenuItem_LCU.Click,
                ToolStripMenuItem_LCD.Click,
                ToolStripMenuItem_LCL.Click,
                ToolStripMenuItem_LCR.Click

        ContextMenuStrip1.Close()

        Dim tsitem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim originPt As Point = New Point(0, 0)
        Select Case tsitem.Name
            Case ToolStripMenuItem_LCU.Name
                ' The four arrow items each nudge the form by 10 pixels.
                Location = New Point(Location.X, Location.Y - 10)

            Case ToolStripMenuItem_LCD.Name
                Location = New Point(Location.X, Location.Y + 10)

            Case ToolStripMenuItem_LCL.Name
                Location = New Point(Location.X - 10, Location.Y)

            Case ToolStripMenuItem_LCR.Name
                Location = New Point(Location.X + 10, Location.Y)

            Case ToolStripMenuItem_LSC.Name
                move2centerScreen(False)

            Case ToolStripMenuItem_LWC.Name
                move2centerScreen(True)

            Case ToolStripMenuItem_LET.Name
                originPt = New Point(Location.X, 0)
                Location = originPt

            Case ToolStripMenuItem_LEB.Name
                ' Snaps the form to the bottom edge of PMSZ. For example, with PMSZ.Height 1080
                ' and Height 300, Y becomes 780. When all four conditions hold, ww is added, so
                ' with ww 7, Y becomes 787. The other edge and corner items below offset by ww in
                ' the same way.
                originPt = New Point(Location.X, PMSZ.Height - Height)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then _
                    originPt = New Point(Location.X, PMSZ.Height - Height + ww)
                Location = originPt

            Case ToolStripMenuItem_LEL.Name
                originPt = New Point(0, Location.Y)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then _
                    originPt = New Point(0 - ww, Location.Y)
                Location = originPt

            Case ToolStripMenuItem_LER.Name
                originPt = New Point(PMSZ.Width - Width, Location.Y)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then _
                    originPt = New Point(PMSZ.Width - Width + ww, Location.Y)
                Location = originPt

            Case ToolStripMenuItem_LE1.Name
                originPt = New Point(0, 0)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then originPt = New Point(0 - ww, 0)
                Location = originPt

            Case ToolStripMenuItem_LE2.Name
                originPt = New Point(0, PMSZ.Height - Height)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then _
                    originPt = New Point(0 - ww, PMSZ.Height - Height + ww)
                Location = originPt

            Case ToolStripMenuItem_LE3.Name
                originPt = New Point(PMSZ.Width - Width, PMSZ.Height - Height)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then _
                    originPt = New Point(PMSZ.Width - Width + ww, PMSZ.Height - Height + ww)
                Location = originPt

            Case ToolStripMenuItem_LE4.Name
                originPt = New Point(PMSZ.Width - Width, 0)
                If OSverSW = "10" And Win10sw And WindowState = FormWindowState.Normal And otsw Then _
                    originPt = New Point(PMSZ.Width - Width + ww, 0)
                Location = originPt


        End Select

        ' ContextExit runs after every choice, including the nudges.
        ContextExit()

    End Sub

    Private Sub ToolStripMenuItem_SizeS_Click(sender As Object, e As EventArgs) _
        Handles ToolStripMenuItem_MEV.Click, ToolStripMenuItem_MEH.Click, ToolStripMenuItem_MRV.Click, ToolStripMenuItem_MRH.Click, ToolStripMenuItem_MZS.Click

        ContextMenuStrip1.Close()

        Dim tsitem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        ' The form stays hidden through the size change and recentring, and is redrawn once at the
        ' end.
        Visible = False
        Dim temp As Integer
        Select Case tsitem.Name
            Case ToolStripMenuItem_MEV.Name
                ' Growing steps are 50 pixels and shrinking steps are 10 pixels.
                Height = Height + 50
            Case ToolStripMenuItem_MEH.Name
                Width = Width + 50
            Case ToolStripMenuItem_MRV.Name
                Height = Height - 10
            Case ToolStripMenuItem_MRH.Name
                Width = Width - 10

            Case ToolStripMenuItem_MZS.Name
                ' Swaps the two sides through temp. For example, 400x300 becomes 300x400.
                temp = Width
                Width = Height
                Height = temp
        End Select

        ' After any size change the form is recentred by CenterPositioning.
        CenterPositioning()

        ContextExit()

        Visible = True
        Refresh()

    End Sub

    Private Sub ToolStripMenuItem_TSKB_Click(sender As Object, e As EventArgs) _
        Handles ToolStripMenuItem_TSKB.Click

        TaskBarIconDisp()

    End Sub

    Private Sub TaskBarIconDisp()

        ' Flips tbsw, then applies it.
        If tbsw Then
            tbsw = False
        Else
            tbsw = True
        End If

        TaskBarOrNot()

    End Sub

    '''タスクバー表示処理
    Public Sub TaskBarOrNot()

        ' ShowInTaskbar is set only when it differs from tbsw. The form is hidden around the
        ' change and shown again. Being Public lets other code apply tbsw the same way.
        If tbsw <> ShowInTaskbar Then
            Visible = False
            ShowInTaskbar = tbsw
            Visible = True
        End If

    End Sub

    Private Sub NumericUpDownS_Enter(sender As Object, e As EventArgs) _
    Handles NumericUpDown1.Enter,
            NumericUpDown2.Enter

        ' Entering either spinner sets mousePoint to (-1,-1). Mouse-up on a spinner and closing
        ' the context menu use the same reset.
        mousePoint.X = -1
        mousePoint.Y = -1
    End Sub

    Private Sub NumericUpDownS_MouseUp(sender As Object, e As MouseEventArgs) _
    Handles NumericUpDown1.MouseUp,
            NumericUpDown2.MouseUp

        mousePoint.X = -1
        mousePoint.Y = -1
    End Sub

    Private Sub ContextMenuStrip1_Closed(sender As Object, e As ToolStripDropDownClosedEventArgs) _
    Handles ContextMenuStrip1.Closed

        mousePoint.X = -1
        mousePoint.Y = -1

    End Sub

#End Region

End Class
