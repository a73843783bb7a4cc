' Turns keyboard, mouse, tray-icon and context-menu input on the main window into changes of
' shared form fields, such as the switches dmsw, tmsw, wdsw, elsw and ptsw and the sizes chou and
' tann. The PreviewKeyDown handler dispatches each key, usually letting any of Alt, Shift or Ctrl
' pick an alternate action, and then calls Frame and Refresh so the new state is redrawn. Several
' Window* helpers only turn wdsw on when it is off, and change their own setting only on a later
' call. Border and taskbar helpers resize and reposition the form, adding ww pixels around it when
' OSverSW is "10" and Win10sw is set. Dragging depends on mousePoint, which the mouse-up handler
' resets to -1 so moves stop until it is set again.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ' 移動するためのキー操作
    Private Sub PictureBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PictureBox1.PreviewKeyDown, Panel_B.PreviewKeyDown, Panel_L.PreviewKeyDown, Panel_R.PreviewKeyDown, Panel_TR.PreviewKeyDown, Panel_TL.PreviewKeyDown

        ' Modifiers are read from Control.ModifierKeys at the time of the event, not from e; for
        ' most keys any of Alt, Shift or Ctrl selects the same alternate action, so Ctrl+F1 and
        ' Shift+F1 both call WindowChange.
        Select Case e.KeyCode

            ' Delete and Backspace minimize the same way as a modified F5.
            Case Keys.Delete, Keys.Back
                Me.f1_Minimize_proc()

            ' Enter and Space mirror each other: plain Enter toggles the demo switch and modified
            ' Enter toggles following, while Space does the reverse.
            Case Keys.Enter
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowMovingOrNot()
                Else
                    WindowDemo()
                End If

            Case Keys.Space
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowDemo()
                Else
                    WindowMovingOrNot()
                End If

            ' Home and Escape share three actions in a different order: Shift opens the panel
            ' through form2Proc on both keys, and the plain and Alt/Ctrl cases swap the context
            ' menu and ShowOPTION.
            Case Keys.Home
                If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then
                    form2Proc()
                ElseIf (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    ' The menu opens at the screen position of the cursor, not at a point relative
                    ' to the control.
                    ContextMenuStrip1.Show(Cursor.Position)
                Else
                    ShowOPTION()
                End If

            Case Keys.Escape
                If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then
                    form2Proc()
                ElseIf (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    ShowOPTION()

                Else
                    ContextMenuStrip1.Show(Cursor.Position)
                End If

            Case Keys.F1
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowChange()
                Else
                    WindowEllipse()
                End If

            Case Keys.F2 'Windowを入れ替え
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowSWAP()
                Else
                    WindowOrNot()
                End If

            Case Keys.F3
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    TaskBarIconDisp()
                Else
                    Me.OuterFrame()
                End If


            Case Keys.F4 'TitleBarの有無
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    TitleBarTextPlus()
                Else
                    TitleBarDisp()
                End If

            Case Keys.F5
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    Me.f1_Minimize_proc()
                Else
                    size_MaxOrNormal()
                End If

            Case Keys.F6
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowMinimum()
                Else
                    WindowSizeInit()
                End If

            ' F7 cycles GUIDEnum through 0, 1, 2, 3: from 3 it becomes 4, fails the check and is
            ' reset to 0.
            Case Keys.F7
                GUIDEnum += 1
                If GUIDEnum > 3 Then
                    GUIDEnum = CInt(0)
                End If

            ' Exit Sub skips the Frame and Refresh calls at the end, as Ctrl+Q does below, so
            ' nothing is redrawn after END_PROC.
            Case Keys.F9, Keys.End
                Call END_PROC()
                Exit Sub

            ' All four arrows follow one rule: Shift changes a size field (Up/Down change tann,
            ' Left/Right change chou), Alt or Ctrl nudges the form by one pixel, and with no
            ' modifier they shift curr by one pixel only while dmsw is on.
            Case Keys.Up
                If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then
                    ' Shift+Up grows tann with no upper bound, while Shift+Down stops at
                    ' WdMinSz.Height.
                    tann += 1

                ElseIf (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    ' The form is nudged only when it is visible and in Normal state, so a
                    ' maximized or minimized form keeps its location.
                    If Me.Visible = True And Me.WindowState = FormWindowState.Normal Then
                        Dim pt As Point = Me.Location
                        pt.Y -= 1
                        Me.Location = pt
                    End If

                ElseIf dmsw Then
                    curr.Y -= 1
                End If

            Case Keys.Down
                If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then
                    ' The decrement happens only while tann is above the minimum; with tann equal
                    ' to WdMinSz.Height the key does nothing.
                    If tann > WdMinSz.Height Then
                        tann -= 1
                    End If
                ElseIf (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    If Me.Visible = True And Me.WindowState = FormWindowState.Normal Then
                        Dim pt As Point = Me.Location
                        pt.Y += 1
                        Me.Location = pt
                    End If

                ElseIf dmsw Then
                    curr.Y += 1
                End If

            Case Keys.Left
                If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then
                    If chou > WdMinSz.Width Then
                        chou -= 1
                    End If
                 ElseIf (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    If Me.Visible = True And Me.WindowState = FormWindowState.Normal Then
                        Dim pt As Point = Me.Location
                        pt.X -= 1
                        Me.Location = pt
                    End If
                 ElseIf dmsw Then
                    curr.X -= 1
                 End If


            Case Keys.Right
                If ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Then

                    ' Shift+Right grows chou with no upper bound, matching Shift+Up for tann.
                    chou += 1
                 ElseIf (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    If Me.Visible = True And Me.WindowState = FormWindowState.Normal Then
                        Dim pt As Point = Me.Location
                        pt.X += 1
                        Me.Location = pt
                    End If
                 ElseIf dmsw Then
                    curr.X += 1
                 End If

            ' With a modifier both sizes grow by 10; without one the opacity rises in steps of
            ' 0.01 as long as optOPACITY is at most 1 before the step.
            Case Keys.Add, Keys.PageUp
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowExpand10px()
                ElseIf optOPACITY <= 1 Then
                    optOPACITY += 0.01
                    Me.Opacity = optOPACITY
                End If

            Case Keys.Subtract, Keys.PageDown
                If (((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Or _
                 ((Control.ModifierKeys And Keys.Shift) = Keys.Shift) Or _
                 ((Control.ModifierKeys And Keys.Control) = Keys.Control)) Then
                    WindowReduce10px()
                ElseIf optOPACITY >= 0.2 Then
                    optOPACITY -= 0.01
                    Me.Opacity = optOPACITY
                End If

            Case Else
        End Select

        ' A second pass after the main Select: Ctrl with a letter recolors PictureBox1's
        ' background; these letters have no case above, so for them this is the only effect.
        If ((Control.ModifierKeys And Keys.Control) = Keys.Control) Then
            Select Case e.KeyCode
                Case Keys.K
                    Me.PictureBox1.BackColor = Color.Black
                Case Keys.R
                    Me.PictureBox1.BackColor = Color.Red
                Case Keys.G
                    Me.PictureBox1.BackColor = Color.Green
                Case Keys.B
                    Me.PictureBox1.BackColor = Color.Blue
                Case Keys.N
                    Me.PictureBox1.BackColor = Color.Navy
                Case Keys.D
                    Me.PictureBox1.BackColor = Color.DimGray
                Case Keys.L
                    Me.PictureBox1.BackColor = Color.LightGray
                Case Keys.W
                    Me.PictureBox1.BackColor = Color.White

                ' Ctrl+A calls Web_Description.
                Case Keys.A
                    Call Web_Description()

                Case Keys.Q
                    Call END_PROC()
                    Exit Sub
            End Select
        End If

        ' Alt with a letter sets wdcl instead of the background; Alt+Y sets yellow here, while
        ' Ctrl+Y has no case above.
        If ((Control.ModifierKeys And Keys.Alt) = Keys.Alt) Then
            Select Case e.KeyCode
                Case Keys.K
                    Me.wdcl = Color.Black
                Case Keys.R
                    Me.wdcl = Color.Red
                Case Keys.G
                    Me.wdcl = Color.Green
                Case Keys.B
                    Me.wdcl = Color.Blue
                Case Keys.N
                    Me.wdcl = Color.Navy
                Case Keys.Y
                    Me.wdcl = Color.Yellow
                Case Keys.D
                    Me.wdcl = Color.DimGray
                Case Keys.L
                    Me.wdcl = Color.LightGray
                Case Keys.W
                    Me.wdcl = Color.White
            End Select
        End If

        ' Frame and Refresh run after every key except the two exit paths, so any field changed
        ' above is redrawn at once.
        Call Frame()
        Call Refresh()
    End Sub

    ''' <summary>
    ''' Grows both sizes by 10 pixels, with no upper limit.
    ''' </summary>
    Private Sub WindowExpand10px()
        chou += 10
        tann += 10
    End Sub
    Private Sub WindowReduce10px()
        ' Shrinks by 10 but never below the minimum: chou 105 with WdMinSz.Width 100 gives
        ' Math.Max(95, 100) = 100.
        If chou > WdMinSz.Width Then chou = Math.Max(chou - 10, WdMinSz.Width)
        If tann > WdMinSz.Height Then tann = Math.Max(tann - 10, WdMinSz.Height)
    End Sub


    ''' <summary>
    ''' Toggles dmsw; switching it off clears the background image, re-applies the current size and
    ''' resets Region to a rectangle covering the whole form, removing any clipped shape.
    ''' </summary>
    Private Sub WindowDemo()

        If dmsw = False Then
            dmsw = True
        Else
            dmsw = False
            Me.PictureBox1.BackgroundImage = Nothing
            Me.PictureBox1.Refresh()

            ' With BoundsSpecified.Size only the width and height are applied, and they are the
            ' current ones, so the location is left as is.
            Me.SetBounds(Me.Left, Me.Top, Me.Width, Me.Height, BoundsSpecified.Size)
            Dim glass As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath()
            glass.AddRectangle(New Rectangle(0, 0, Me.Width, Me.Height))
            Me.Region = New Region(glass)
            ' dmsw is already False here, so MessagegCaution may show its warning when the other
            ' switches allow it.
            MessagegCaution()

        End If
    End Sub
    '窓追尾機能のON/OFF
    Sub WindowMovingOrNot()

        ' Turning following off stops Timer1 and, on the Win10 path, moves curr.X back by ww;
        ' turning it on starts Timer1 and may show the warning.
        If tmsw = True Then
            Me.Timer1.Enabled = False
            tmsw = False
            If (OSverSW = "10") And Win10sw Then
                curr.X -= ww
            End If
        Else
            tmsw = True
            Me.Timer1.Enabled = True
            MessagegCaution()
       End If

    End Sub

    ''' <summary>
    ''' Toggles wdsw; the warning is checked only when switching it on.
    ''' </summary>
    Sub WindowOrNot()
        If wdsw = False Then
            wdsw = True
            MessagegCaution()
        Else
            wdsw = False
        End If
    End Sub

    'メッセージ出力
    Sub MessagegCaution()
        ' The warning appears only when mgsw, wdsw and tmsw are all on and dmsw is off; its text
        ' and caption come from the resources.
        If mgsw = True And wdsw = True And tmsw = True And dmsw = False Then
            MessageBox.Show(My.Resources.String2, My.Resources.String1, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' The first call only turns wdsw on; later calls flip elsw.
    ''' </summary>
    Sub WindowEllipse()

        If wdsw = False Then
            wdsw = True
        Else
            If elsw = False Then
                elsw = True
            Else
                elsw = False
            End If
        End If

    End Sub

    Sub WindowChange()
        If wdsw = False Then
            wdsw = True
        Else
            ' wdct cycles 1 to 10: from 10 it becomes 11 and is reset to 1, so this path never
            ' produces 0.
            wdct += 1
            If wdct > 10 Then
                wdct = 1
            End If
        End If

    End Sub
    Sub WindowSWAP()
        If wdsw = False Then
            wdsw = True
        Else
            ' Swaps the two sizes through a temporary, so 300 by 200 becomes 200 by 300.
            Dim chou_TEMP As Integer
            chou_TEMP = tann
            tann = chou
            chou = chou_TEMP
        End If

    End Sub

    Sub WindowSizeInit()

        If wdsw = False Then
            wdsw = True
        Else

            ' Toggles between the initial size and chou_v/tann_v: if the size already equals
            ' WdIniSz it is replaced by chou_v and tann_v, otherwise it is set to WdIniSz; this
            ' method only reads chou_v and tann_v.
            If chou = Me.WdIniSz.Width And tann = Me.WdIniSz.Height Then
                chou = chou_v
                tann = tann_v
            Else
                chou = Me.WdIniSz.Width
                tann = Me.WdIniSz.Height

             End If
        End If

    End Sub

    Sub WindowMinimum()
        If wdsw = False Then
            wdsw = True
        Else


            ' The same toggle as WindowSizeInit, but against WdMinSz instead of WdIniSz.
            If chou = Me.WdMinSz.Width And tann = Me.WdMinSz.Height Then
                chou = chou_v
                tann = tann_v
            Else

                chou = Me.WdMinSz.Width
                tann = Me.WdMinSz.Height
            End If
        End If

    End Sub


    Private Sub TitleBarTextPlus()

        ' The title bar is always made visible before ptsw flips, so a call with the bar hidden
        ' both shows it and changes ptsw.
        Me.Panel_TitleBar.Visible = True

        If ptsw Then
            ptsw = False
        Else
            ptsw = True
        End If

        Call Frame()
        Call Refresh()

    End Sub

    Private Sub TitleBarDisp()

        If Me.Panel_TitleBar.Visible = False Then
            Me.Panel_TitleBar.Visible = True
        Else
            Me.Panel_TitleBar.Visible = False
        End If

        ' Every F4 toggle resets ptsw to False, discarding the mode set by TitleBarTextPlus.
        ptsw = False
        Call Refresh()

    End Sub

    'タスクバー領域のアイコンの有無
    Private Sub TaskBarIconDisp()

        ' Flips tbsw, and TaskBarOrNot then decides how to apply it.
        If tbsw = True Then
            tbsw = False
        Else
            tbsw = True
        End If

        Me.TaskBarOrNot()
    End Sub

    Sub TaskBarOrNot()

        ' On the Win10 path the change is not applied in place: the user is asked to restart; Yes
        ' restarts now, No keeps tbsw flipped without applying it, and Cancel flips tbsw back so
        ' it matches ShowInTaskbar again.
        If (OSverSW = "10") And Win10sw Then

            ' Nothing happens when tbsw already equals ShowInTaskbar.
            If tbsw <> ShowInTaskbar Then

                Dim ans As DialogResult
                Dim htans As String = ""

                If tbsw = True Then
                    htans = "タスクバー領域に当アプリのアイコンを［表示］します。"
                Else
                    htans = "タスクバー領域の当アプリのアイコンを［消去］します。"
                End If
                ans = MessageBox.Show(htans & vbCrLf & vbCrLf & "タスクバーアイコンの有無の切り替えは" & vbCrLf & _
                                      "ご利用のシステムにおいては、当アプリの再起動が必要です。" & vbCrLf & vbCrLf & _
                                      "いますぐ再起動してよろしいですか？" & vbCrLf & vbCrLf & _
                                       "はい・・・・・いますぐ再起動して切替" & vbCrLf & _
                                       "いいえ・・・・次回から切り替える" & vbCrLf & _
                                       "キャンセル・・切り替えしない", _
                                       "タスクバーアイコンの切り替え・再起動が必要です", _
                                       MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, _
                                       MessageBoxDefaultButton.Button1)

                ' restartSW is set before Close, so it is already True while the form closes and
                ' is disposed ahead of Application.Restart.
                If ans = DialogResult.Yes Then
                    restartSW = True
                    Me.Close()
                    Me.Dispose()
                    Application.Restart()

                ElseIf ans = DialogResult.No Then
                    Exit Sub
                ElseIf ans = DialogResult.Cancel Then
                    If tbsw = True Then
                        tbsw = False
                    Else
                        tbsw = True
                    End If
                End If
            End If

        ElseIf tbsw <> Me.ShowInTaskbar Then

            ' On other systems ShowInTaskbar is changed while the form is hidden, and the form is
            ' shown again afterwards.
            Me.Visible = False
            Me.ShowInTaskbar = tbsw
            Me.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Switches between borderless and Sizable while the form is hidden. On the Win10 path the
    ''' outer size grows by 2*ww in width and ww in height and the form shifts left by ww; with ww
    ''' 8, a 400 by 300 form becomes 416 by 308 at X-8, and turning the border off reverses this.
    ''' </summary>
    Sub OuterFrame()

        Dim OuterFrameEx As String = ""
        Dim fwsz As Size

        Me.Visible = False

        If Me.WindowState = FormWindowState.Normal Then
            fwsz = Me.Size

            If Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None Then
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
                otsw = True

                If (OSverSW = "10") And Win10sw Then
                    OuterFrameEx = "A"
                    fwsz = New Size(fwsz.Width + (ww * 2), fwsz.Height + ww)
                End If

            Else
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                otsw = False

                If (OSverSW = "10") And Win10sw Then
                    OuterFrameEx = "B"
                    fwsz = New Size(fwsz.Width - (ww * 2), fwsz.Height - ww)
                End If
            End If

            Me.Size = fwsz

            ' OuterFrameEx is only set on this same path, so anything other than "A" here means
            ' the border was just removed.
            If (OSverSW = "10") And Win10sw Then
                If OuterFrameEx = "A" Then
                    Me.Location = New Point(Me.Location.X - ww, Me.Location.Y)
                Else
                    Me.Location = New Point(Me.Location.X + ww, Me.Location.Y)
                End If
            End If

        ElseIf Me.WindowState = FormWindowState.Maximized Then
            ' A maximized form always goes borderless, and otsw is left unchanged.
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If

        ' Edge panels are updated before the form is shown again.
        OuterFrame10()

        Me.Visible = True


    End Sub

    Sub OuterFrame10()
        'Win10対応のためのフレーム表現追加
        If (OSverSW = "10") And Win10sw And Me.WindowState = FormWindowState.Normal And otsw Then
            Me.Panel_B.Height = ww
            Me.Panel_L.Width = ww
            Me.Panel_R.Width = ww
            Me.Panel_TL.Width = ww
            Me.Panel_TR.Width = ww
            Me.Panel_B.Visible = True
            Me.Panel_L.Visible = True
            Me.Panel_R.Visible = True
            Me.Panel_TL.Visible = True
            Me.Panel_TR.Visible = True
        Else

            Me.Panel_B.Visible = False
            Me.Panel_L.Visible = False
            Me.Panel_R.Visible = False
            Me.Panel_TL.Visible = False
            Me.Panel_TR.Visible = False

        End If

    End Sub
    ''' <summary>
    ''' Reapplies the border style from otsw and the window state without touching the size, then
    ''' calls LocationSizeHolder.
    ''' </summary>
    Sub OuterFrameSett()

        If Me.WindowState = FormWindowState.Maximized Then
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Else
            If otsw Then
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
            Else
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
            End If
        End If

        LocationSizeHolder()

    End Sub

    Private Sub form2Proc()
       ' Form2 opens modally only while tmsw is off, with F2Avail set first; otherwise an
       ' information box tells the user that Space switches following off.
       If Not tmsw Then
            F2Avail = True
            Form2.ShowDialog()

      Else
            MessageBox.Show("窓枠がマウスの動きに連動する [追尾] 機能の利用中には" + vbCrLf + _
                            "簡易パネルは利用できません。" + vbCrLf + vbCrLf + _
                            "（[追尾/固定] は Space キーで切り替えできます。）", _
                            "簡易パネルの表示はキャンセルされました。", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information, _
                           MessageBoxDefaultButton.Button1)

        End If

    End Sub


    ''' <summary>
    ''' A left click on the tray icon toggles the window: if hidden or minimized it is shown again,
    ''' otherwise it is minimized and the method returns.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDown
        ' ボタンをクリックしたとき，ウィンドウを見えるようにする
        If (e.Button And System.Windows.Forms.MouseButtons.Left) = _
           System.Windows.Forms.MouseButtons.Left _
        Then

            If (Me.Visible = False) Or (Me.WindowState = FormWindowState.Minimized) Then
                f1_ReShow_proc()
            Else
                f1_Minimize_proc()
                Exit Sub
            End If

            Me.Visible = True
            ' The reshown window is made topmost and activated.
            Me.TopMost = True
            Me.Refresh()
            Me.Activate()
        End If
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PictureBox1.MouseMove, Label_ControlTitlebar.MouseMove, Label_ControlIcon.MouseMove, _
        Panel_B.MouseMove, Panel_L.MouseMove, Panel_R.MouseMove, Panel_TR.MouseMove, Panel_TL.MouseMove
        ' A negative mousePoint means no drag. e is relative to the control, which moves with the
        ' form, so the offset stays valid: mousePoint (10,5) and e at (14,5) move the form 4
        ' pixels right.
        If 0 <= mousePoint.X And 0 <= mousePoint.Y AndAlso (e.Button And System.Windows.Forms.MouseButtons.Left) = System.Windows.Forms.MouseButtons.Left Then
            Me.Location = New Point(Me.Location.X + e.X - mousePoint.X, Me.Location.Y + e.Y - mousePoint.Y)
        End If
    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        PictureBox1.MouseUp, Label_ControlTitlebar.MouseUp, Label_ControlIcon.MouseUp, _
        Panel_B.MouseUp, Panel_L.MouseUp, Panel_R.MouseUp, Panel_TR.MouseUp, Panel_TL.MouseUp
        ' Setting mousePoint to -1 ends the drag; Frame and Refresh then redraw at the new place.
        mousePoint.X = -1
        mousePoint.Y = -1
        Call Frame()
        Call Refresh()
    End Sub

    Private Sub ToolStripMenuItem_ColorS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        ToolStripMenuItem_CBK.Click, ToolStripMenuItem_CRD.Click, _
        ToolStripMenuItem_CGR.Click, ToolStripMenuItem_CBL.Click, _
        ToolStripMenuItem_CNV.Click, ToolStripMenuItem_CGD.Click, _
        ToolStripMenuItem_CGB.Click, ToolStripMenuItem_CWH.Click, ToolStripMenuItem_CYL.Click

        ' The menu is closed first, and the clicked item is matched by Name, because one handler
        ' serves every color item.
        Me.ContextMenuStrip1.Close()

        Dim tempMenuItem As ToolStripMenuItem
        tempMenuItem = CType(sender, ToolStripMenuItem)

        Select Case tempMenuItem.Name

            Case Me.ToolStripMenuItem_CBK.Name
                PictureBox1.BackColor = Color.Black
            Case Me.ToolStripMenuItem_CRD.Name
                PictureBox1.BackColor = Color.Red
            Case Me.ToolStripMenuItem_CGR.Name
                PictureBox1.BackColor = Color.Green
            Case Me.ToolStripMenuItem_CBL.Name
                PictureBox1.BackColor = Color.Blue
            Case Me.ToolStripMenuItem_CNV.Name
                PictureBox1.BackColor = Color.Navy
            ' Yellow is offered here, while the Ctrl key shortcuts above have no yellow.
            Case Me.ToolStripMenuItem_CYL.Name
                PictureBox1.BackColor = Color.Yellow
            Case Me.ToolStripMenuItem_CGD.Name
                PictureBox1.BackColor = Color.DimGray
            Case Me.ToolStripMenuItem_CGB.Name
                PictureBox1.BackColor = Color.LightGray
            Case Me.ToolStripMenuItem_CWH.Name
                PictureBox1.BackColor = Color.White

            Case Else

        End Select

        ' ContextExit runs after every color choice, including one that matches no item.
        ContextExit()


    End Sub

    Private Sub ToolStripMenuItem_ExteriorS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
         ToolStripMenuItem_TSKB.Click, ToolStripMenuItem_OuterFrame.Click, _
         ToolStripMenuItem_Darker.Click, ToolStripMenuItem_Brighter.Click, _
         ToolStripMenuItem_TitleBarOrNot.Click, ToolStripMenuItem_TitleBarDetail.Click, _
         ToolStripMenuItem_TaisyouSentaku.Click

        Me.ContextMenuStrip1.Close()

        Dim tempMenuItem As ToolStripMenuItem
        tempMenuItem = CType(sender, ToolStripMenuItem)

        Select Case tempMenuItem.Name

            ' Darker raises opacity by 0.1 (more opaque) and Brighter lowers it, with the same
            ' bounds as the keys but ten times the step.
            Case Me.ToolStripMenuItem_Darker.Name

                If optOPACITY <= 1 Then
                    optOPACITY += 0.1
                    Me.Opacity = optOPACITY
                End If

            Case Me.ToolStripMenuItem_Brighter.Name
                If optOPACITY >= 0.2 Then
                    optOPACITY -= 0.1
                    Me.Opacity = optOPACITY
                End If

            Case Me.ToolStripMenuItem_OuterFrame.Name
                Call OuterFrame()

            ' This item toggles the title bar directly, without resetting ptsw or calling Refresh
            ' as TitleBarDisp does.
            Case Me.ToolStripMenuItem_TitleBarOrNot.Name
                If Me.Panel_TitleBar.Visible = False Then
                    Me.Panel_TitleBar.Visible = True
                Else
                    Me.Panel_TitleBar.Visible = False
                End If

            Case Me.ToolStripMenuItem_TitleBarDetail.Name
                Call TitleBarTextPlus()

            Case Me.ToolStripMenuItem_TSKB.Name
                Call TaskBarIconDisp()

            Case Me.ToolStripMenuItem_TaisyouSentaku.Name
                ' FormSW is set to False before FormOptions.TaisyouSentaku is called.
                Me.FormSW = False
                FormOptions.TaisyouSentaku()

            Case Else
        End Select

        Call ContextExit()

    End Sub
End Class
