' Keeps the context menu in step with the window and applies what is chosen from it. On opening,
' the handler sets the check and enable state of each item from the window state and from the
' shared flags (tmsw, ptsw, tbsw, otsw, elsw, wdsw, dmsw, wdct), and raises CTXMS until the Closed
' handler lowers it. Keys pressed while the menu has focus close it and change a colour, open the
' options dialog or end the program, and then ContextExit redraws. ShowOPTION applies size,
' position and centring requests from FormOptions, each followed by LocationSizeHolder. The
' minimize and re-show routines share beforeMinimizeStateMax to restore the earlier state, and
' osVer turns the reported OS version into a short label.
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports Microsoft.VisualBasic


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "  CTXMS処理  "

#Region "  CTXMS表示、項目設定  "

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, _
                                          ByVal e As System.ComponentModel.CancelEventArgs) _
                            Handles ContextMenuStrip1.Opening
        ' CTXMS stays True from here until ContextMenuStrip1_Closed sets it back to False, so
        ' other code can tell that the menu is open.
        CTXMS = True
        ' A hidden form is treated as minimized whatever its WindowState is, because
        ' f1_Minimize_proc hides the form instead of minimizing it when tbsw is False. So Minimize
        ' shows checked and disabled, and the WMC and WMX items are turned off.
        If Me.Visible = False Then
            Me.ToolStripMenuItem_Maximize.Checked = False
            Me.ToolStripMenuItem_Minimize.Checked = True
            Me.ToolStripMenuItem_Normalize.Checked = False
            Me.ToolStripMenuItem_Maximize.Enabled = True
            Me.ToolStripMenuItem_Minimize.Enabled = False
            Me.ToolStripMenuItem_Normalize.Enabled = True
            Me.ToolStripMenuItem_Maximize2.Checked = False
            Me.ToolStripMenuItem_Minimize2.Checked = True
            Me.ToolStripMenuItem_Normalize2.Checked = False
            Me.ToolStripMenuItem_Maximize2.Enabled = True
            Me.ToolStripMenuItem_Minimize2.Enabled = False
            Me.ToolStripMenuItem_Normalize2.Enabled = True
            Me.ToolStripMenuItem_WMC.Enabled = False
            Me.ToolStripMenuItem_WMX.Enabled = False
        Else
            ' Each state checks its own item in both menu sets and disables it, so the current
            ' state can't be chosen again while the other two stay enabled.
            Select Case Me.WindowState
                Case FormWindowState.Maximized
                    Me.ToolStripMenuItem_Maximize.Checked = True
                    Me.ToolStripMenuItem_Minimize.Checked = False
                    Me.ToolStripMenuItem_Normalize.Checked = False
                    Me.ToolStripMenuItem_Maximize.Enabled = False
                    Me.ToolStripMenuItem_Minimize.Enabled = True
                    Me.ToolStripMenuItem_Normalize.Enabled = True
                    Me.ToolStripMenuItem_Maximize2.Checked = True
                    Me.ToolStripMenuItem_Minimize2.Checked = False
                    Me.ToolStripMenuItem_Normalize2.Checked = False
                    Me.ToolStripMenuItem_Maximize2.Enabled = False
                    Me.ToolStripMenuItem_Minimize2.Enabled = True
                    Me.ToolStripMenuItem_Normalize2.Enabled = True
                Case FormWindowState.Minimized
                    Me.ToolStripMenuItem_Maximize.Checked = False
                    Me.ToolStripMenuItem_Minimize.Checked = True
                    Me.ToolStripMenuItem_Normalize.Checked = False
                    Me.ToolStripMenuItem_Maximize.Enabled = True
                    Me.ToolStripMenuItem_Minimize.Enabled = False
                    Me.ToolStripMenuItem_Normalize.Enabled = True
                    Me.ToolStripMenuItem_Maximize2.Checked = False
                    Me.ToolStripMenuItem_Minimize2.Checked = True
                    Me.ToolStripMenuItem_Normalize2.Checked = False
                    Me.ToolStripMenuItem_Maximize2.Enabled = True
                    Me.ToolStripMenuItem_Minimize2.Enabled = False
                    Me.ToolStripMenuItem_Normalize2.Enabled = True
                Case FormWindowState.Normal
                    Me.ToolStripMenuItem_Maximize.Checked = False
                    Me.ToolStripMenuItem_Minimize.Checked = False
                    Me.ToolStripMenuItem_Normalize.Checked = True
                    Me.ToolStripMenuItem_Maximize.Enabled = True
                    Me.ToolStripMenuItem_Minimize.Enabled = True
                    Me.ToolStripMenuItem_Normalize.Enabled = False
                    Me.ToolStripMenuItem_Maximize2.Checked = False
                    Me.ToolStripMenuItem_Minimize2.Checked = False
                    Me.ToolStripMenuItem_Normalize2.Checked = True
                    Me.ToolStripMenuItem_Maximize2.Enabled = True
                    Me.ToolStripMenuItem_Minimize2.Enabled = True
                    Me.ToolStripMenuItem_Normalize2.Enabled = False
            End Select
            Me.ToolStripMenuItem_WMC.Enabled = True
            Me.ToolStripMenuItem_WMX.Enabled = True
        End If

        ' While tmsw is True the location and panel items are locked, and FLFx below mirrors the
        ' same flag.
        If tmsw = False Then
            Me.ToolStripMenuItem_WindowLocatiion.Enabled = True
            Me.ToolStripMenuItem_EasyPanel.Enabled = True
        Else
            Me.ToolStripMenuItem_WindowLocatiion.Enabled = False
            Me.ToolStripMenuItem_EasyPanel.Enabled = False
        End If

        ' Both title bar items take their check from whether Panel_TitleBar is shown, not from a
        ' stored flag.
        If Me.Panel_TitleBar.Visible = False Then
            Me.ToolStripMenuItem_TitleBar.Checked = False
            Me.ToolStripMenuItem_TitleBarOrNot.Checked = False
        Else
            Me.ToolStripMenuItem_TitleBar.Checked = True
            Me.ToolStripMenuItem_TitleBarOrNot.Checked = True
        End If
        If ptsw = False Then
            Me.ToolStripMenuItem_TitleBarDetail.Checked = False
        Else
            Me.ToolStripMenuItem_TitleBarDetail.Checked = True
        End If
        If tbsw = True Then
            Me.ToolStripMenuItem_TSKB.Checked = True
        Else
            Me.ToolStripMenuItem_TSKB.Checked = False
        End If
        If otsw = True Then
            Me.ToolStripMenuItem_OuterFrame.Checked = True
        Else
            Me.ToolStripMenuItem_OuterFrame.Checked = False
        End If
        ' OuterFrame and TaisyouSentaku can only be used in the Normal window state. When the form
        ' is maximized or minimized they are disabled.
        If Me.WindowState = FormWindowState.Normal Then
            Me.ToolStripMenuItem_OuterFrame.Enabled = True
            Me.ToolStripMenuItem_TaisyouSentaku.Enabled = True
        Else
            Me.ToolStripMenuItem_OuterFrame.Enabled = False
            Me.ToolStripMenuItem_TaisyouSentaku.Enabled = False
        End If

        ' WSE and WSR act as a radio pair: exactly one is checked, chosen by elsw.
        If elsw = True Then
            Me.ToolStripMenuItem_WSE.Checked = True
            Me.ToolStripMenuItem_WSR.Checked = False
        Else
            Me.ToolStripMenuItem_WSE.Checked = False
            Me.ToolStripMenuItem_WSR.Checked = True
        End If

        Dim i As Integer
        ' Only the item at index wdct - 1 ends up checked. For example, wdct = 3 checks tsWS(2). A
        ' wdct of 0, or one larger than the array, leaves every item unchecked.
        For i = 0 To tsWS.Length - 1
            tsWS(i).Checked = False
            If i = wdct - 1 Then
                tsWS(i).Checked = True
            End If
        Next i
        Me.ToolStripMenuItem_WSX.Checked = wdsw

        ' The OpCL check is the inverse of dmsw, so it shows checked when dmsw is False.
        If dmsw = False Then
            Me.ToolStripMenuItem_OpCL.Checked = True
        Else
            Me.ToolStripMenuItem_OpCL.Checked = False
        End If

        Me.ToolStripMenuItem_FLFx.Checked = tmsw

        ' The stored mouse point is reset to (-1,-1) both when the menu opens and when it closes.
        mousePoint.X = -1
        mousePoint.Y = -1
        Me.Refresh()
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Used by the key handler after a shortcut runs. It closes the menu, then calls Frame, Refresh
    ''' and Activate so the form is redrawn and takes focus back.
    ''' </summary>
    Private Sub ContextExit()
        ContextMenuStrip1.Close()
        Call Frame()
        Me.Refresh()
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Ends the open period begun in Opening by clearing CTXMS, then redraws with Frame and gives
    ''' focus back to the form.
    ''' </summary>
    Private Sub ContextMenuStrip1_Closed(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs) _
                            Handles ContextMenuStrip1.Closed
        CTXMS = False
        mousePoint.X = -1
        mousePoint.Y = -1
        Call Frame()
        Me.Refresh()
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Each submenu opening only refreshes and reactivates the form. Frame is left to the matching
    ''' DropDownClosed handler.
    ''' </summary>
    Private Sub ToolStripMenuItems_DropDownOpening(ByVal sender As Object, _
                                                   ByVal e As System.EventArgs) _
                                    Handles ToolStripMenuItem_TitleBar.DropDownOpening, _
                                            ToolStripMenuItem_WindowLocatiion.DropDownOpening, _
                                            ToolStripMenuItem_WindowSize.DropDownOpening, _
                                            ToolStripMenuItem_Window.DropDownOpening, _
                                            ToolStripMenuItem_Exterior.DropDownOpening, _
                                            ToolStripMenuItem_WindowShapes.DropDownOpening, _
                                            ToolStripMenuItem_Colors.DropDownOpening, _
                                            ToolStripMenuItem_Location.DropDownOpening, _
                                            ToolStripMenuItem_Size.DropDownOpening
        Me.Refresh()
        Me.Activate()
    End Sub

    Private Sub ToolStripMenuItemS_DropDownClosed(ByVal sender As Object, _
                                                  ByVal e As System.EventArgs) _
                                    Handles ToolStripMenuItem_TitleBar.DropDownClosed, _
                                            ToolStripMenuItem_WindowLocatiion.DropDownClosed, _
                                            ToolStripMenuItem_WindowSize.DropDownClosed, _
                                            ToolStripMenuItem_Window.DropDownClosed, _
                                            ToolStripMenuItem_Exterior.DropDownClosed, _
                                            ToolStripMenuItem_WindowShapes.DropDownClosed, _
                                            ToolStripMenuItem_Colors.DropDownClosed, _
                                            ToolStripMenuItem_Location.DropDownClosed, _
                                            ToolStripMenuItem_Size.DropDownClosed
        Call Frame()
        Me.Refresh()
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Exit from the menu goes through END_PROC, like the F9 and End keys.
    ''' </summary>
    Private Sub ToolStripMenuItem_EXIT_Click(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                            Handles ToolStripMenuItem_EXIT.Click
        Call END_PROC()
    End Sub

#End Region

#Region "　 CTXMSキーボード対応  "

    ''' <summary>
    ''' The menu is closed before the key is examined, so any key pressed while it has focus
    ''' dismisses it, even a key with no action.
    ''' </summary>
    Private Sub ContextMenuStrip1_PreviewKeyDown(ByVal sender As Object, _
                                                 ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) _
                            Handles ContextMenuStrip1.PreviewKeyDown
        '   スクロールバーは未対応
        '   オプション項目は未対応
        ContextMenuStrip1.Close()
        ' Ctrl is tested before Alt, so with both held the Ctrl table wins and the picture box
        ' colour changes.
        If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            'Ctrl
            Select Case e.KeyCode
                Case Keys.K
                    ' Ctrl+letter paints PictureBox1 directly. The listed letters without a body
                    ' match but change nothing.
                    Me.PictureBox1.BackColor = Color.Black
                Case Keys.R
                    Me.PictureBox1.BackColor = Color.Red
                Case Keys.G
                    Me.PictureBox1.BackColor = Color.Green
                Case Keys.B
                    Me.PictureBox1.BackColor = Color.Blue
                Case Keys.N
                    Me.PictureBox1.BackColor = Color.Navy
                Case Keys.Y
                    Me.PictureBox1.BackColor = Color.Yellow
                Case Keys.D
                    Me.PictureBox1.BackColor = Color.DimGray
                Case Keys.L
                    Me.PictureBox1.BackColor = Color.LightGray
                Case Keys.W
                    Me.PictureBox1.BackColor = Color.White
                Case Keys.C, Keys.E, Keys.F, Keys.H, Keys.I, Keys.J, _
                     Keys.M, Keys.O, Keys.P, Keys.Q, Keys.S, Keys.T, Keys.U, Keys.V, Keys.X
            End Select
        ElseIf (Control.ModifierKeys And Keys.Alt) = Keys.Alt Then
            'Alt
            Select Case e.KeyCode
                ' Alt+letter uses the same letters as Ctrl but only stores the colour in wdcl. It
                ' does not touch PictureBox1 here.
                Case Keys.K
                    wdcl = Color.Black
                Case Keys.R
                    wdcl = Color.Red
                Case Keys.G
                    wdcl = Color.Green
                Case Keys.B
                    wdcl = Color.Blue
                Case Keys.N
                    wdcl = Color.Navy
                Case Keys.Y
                    wdcl = Color.Yellow
                Case Keys.D
                    wdcl = Color.DimGray
                Case Keys.L
                    wdcl = Color.LightGray
                Case Keys.W
                    wdcl = Color.White
                Case Keys.C, Keys.E, Keys.F, Keys.H, Keys.I, Keys.J, _
                     Keys.M, Keys.O, Keys.P, Keys.Q, Keys.S, Keys.T, Keys.U, Keys.V, Keys.X
            End Select
        Else
            'Alt/Control以外
            Select Case e.KeyCode
                ' With no modifier, F8 or Home opens the options dialog, and F9 or End ends the
                ' program. Every other key only closes the menu.
                Case Keys.F8, Keys.Home
                    Call ShowOPTION()
                Case Keys.F9, Keys.End
                    Call END_PROC()
            End Select
        End If
        Call ContextExit()
    End Sub

#End Region

#Region "  オプション(F8)項目  "

    ''' <summary>
    ''' Shows FormOptions modally and applies its results only on OK. The colour and opacity are
    ''' saved first so that any other result puts them back.
    ''' </summary>
    Public Sub ShowOPTION()
        d2_ESCAPE = True
        ' The request flags are cleared before the dialog opens, so only requests set while this
        ' dialog is up are applied afterwards.
        optCHKsz = False
        optCHKpt = False
        optCHKct = False
        optCOLOR = PictureBox1.BackColor
        optOPACITY = Me.Opacity
        d2_ESCAPE = True
        ' ShowDialog blocks until FormOptions closes, so the optCHK flags and option values are
        ' final when they are read below.
        Dim result As DialogResult = FormOptions.ShowDialog()
        Dim LSsw As Boolean = False
        If result = System.Windows.Forms.DialogResult.OK Then
            ' Resize runs before both moves because F1move2orderedPoint's centre mode and
            ' move2centerScreen both read Me.Size. Moving first would place the window using its
            ' old size.
            If optCHKsz = True Then
                Call F1sizeResize()
                Refresh()
                optCHKsz = False
                LSsw = True
            End If
            If optCHKpt = True Then
                Call F1move2orderedPoint()
                optCHKpt = False
                LSsw = True
            End If
            If optCHKct = True Then
                Call move2centerScreen()
                optCHKct = False
                LSsw = True
            End If
        Else
            ' On Cancel or any other non-OK result, the colour and opacity saved before the dialog
            ' are restored.
            PictureBox1.BackColor = optCOLOR
            Me.Opacity = optOPACITY
        End If
        Call Frame()
        Refresh()
        Activate()
        d2_ESCAPE = True
    End Sub

    ''' <summary>
    ''' Sets the window size to optNUMszW x optNUMszH and then records it through
    ''' LocationSizeHolder.
    ''' </summary>
    Public Sub F1sizeResize()
        Dim clsz As New Drawing.Size(optNUMszW, optNUMszH)
        Dim buf As Drawing.Size = Me.Size
        ' WindowState = 0 is FormWindowState.Normal. Only when OSverSW is "10", Win10sw and otsw
        ' are True and the window is Normal does the size grow: ww is added twice to the width and
        ' once to the height.
        If OSverSW = "10" And Win10sw = True And Me.WindowState = 0 And otsw = True Then
            clsz.Width = clsz.Width + ww + ww
            clsz.Height = clsz.Height + ww
        End If
        Me.Size = clsz
        Call LocationSizeHolder()
    End Sub
    ''' <summary>
    ''' Moves the window to optNUMptX, optNUMptY. With optRBTpLT True that point is the top-left
    ''' corner; otherwise it is the centre of the window.
    ''' </summary>
    Public Sub F1move2orderedPoint()
        Dim clpt As New Drawing.Point(optNUMptX, optNUMptY)
        Dim buf As Drawing.Point = Me.Location
        If optRBTpLT = True Then
            If OSverSW = "10" And Win10sw = True And Me.WindowState = 0 And otsw = True Then
                ' In top-left mode under the same OS, Win10sw, Normal and otsw condition, X is
                ' moved left by ww.
                clpt.X = clpt.X - ww
            End If
        Else
            ' In centre mode the height used for halving is reduced by ww under that same
            ' condition.
            Dim bufsz As Drawing.Size = Me.Size
            If OSverSW = "10" And Win10sw = True And Me.WindowState = 0 And otsw = True Then
                bufsz.Height = bufsz.Height - ww
            End If
            ' The halves are Doubles, and assigning them back to the Integer X and Y rounds to the
            ' nearest even integer. For example, point (500,400) with an 801x600 window gives X =
            ' 500 - 400.5 = 99.5, stored as 100, and Y = 100.
            clpt.X = clpt.X - bufsz.Width / 2
            clpt.Y = clpt.Y - bufsz.Height / 2
        End If
        Me.Location = clpt
        Call LocationSizeHolder()
    End Sub
    ''' <summary>
    ''' Centres the window on a reference size chosen by the option radio flags, then records the
    ''' result through LocationSizeHolder.
    ''' </summary>
    Private Sub move2centerScreen()
        Dim clsp As Drawing.Point = Me.Location
        Dim clsz As Drawing.Size = PMSZ
        ' Select Case True takes the first flag that is True, in the order optRBTctD, optRBTctX,
        ' optRBTctW. If none is set, clsz keeps its starting value PMSZ.
        Select Case True
            Case optRBTctD
                clsz = PMSZ
            Case optRBTctX
                clsz = MXSZ
            Case optRBTctW
                clsz = WASZ
        End Select
        Dim thsz As Drawing.Size = Me.Size
        If OSverSW = "10" And Win10sw = True And Me.WindowState = 0 And otsw = True Then
            thsz.Height = thsz.Height - ww
        End If
        ' The position is measured from (0,0) as half the reference size minus half the window
        ' size. For example, 1920x1080 with an 800x600 window gives (560,240). A width of 801
        ' gives 960 - 400.5 = 559.5, which rounds to 560.
        clsp.X = clsz.Width / 2 - thsz.Width / 2
        clsp.Y = clsz.Height / 2 - thsz.Height / 2
        Me.Location = clsp
        Call LocationSizeHolder()
    End Sub

#End Region

#End Region

#Region "  ウィンドウ最小化／再表示用関数  "

    ''' <summary>
    ''' Records whether the window was maximized so f1_ReShow_proc can restore it. Only a Normal
    ''' window saves its place through LocationSizeHolder. An already minimized window changes
    ''' neither.
    ''' </summary>
    Public Sub f1_Minimize_proc()
        Select Case Me.WindowState
            Case FormWindowState.Maximized
                beforeMinimizeStateMax = True
            Case FormWindowState.Normal
                beforeMinimizeStateMax = False
                Call LocationSizeHolder()
        End Select
        ' When tbsw is True the window is minimized normally. Otherwise the form is hidden instead
        ' and can only be brought back through the tray, as the message says.
        If tbsw = True Then
            Me.WindowState = FormWindowState.Minimized
        Else
            Dim lbm As String
            lbm = "メイン画面の大きさに" & _
                  "［最小化］が選択されました。" & vbCrLf & vbCrLf & _
                  "現状では画面最下段のタスクバー領域に当アプリの表示がないため" & vbCrLf & _
                  "毎回初回のみ 本メッセージが表示されており" & vbCrLf & _
                  "下で［ＯＫ］を押した後に最小化されます。" & vbCrLf & vbCrLf & _
                  "通常の大きさに戻すには、画面右下側のタスクトレイ内にある" & vbCrLf & _
                  "当アプリのアイコンをクリックしてください。" & vbCrLf & vbCrLf & _
                  "（タスクトレイ内のアイコンで［右クリック］した場合には" & vbCrLf & _
                  "　再表示以外の機能も利用できるようになっています。）"
            ' The notice appears until the user confirms it once. Cancel returns before
            ' MinimumFirst is set or the form is hidden, so the window stays as it was and the
            ' notice appears again next time.
            If MinimumFirst = False Then
                Me.Activate()
                Dim result As DialogResult = MessageBox.Show(lbm, _
                    Application.ProductName & " : 初回［最小化］時の注意事項", _
                    MessageBoxButtons.OKCancel, _
                    MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                If result = Windows.Forms.DialogResult.Cancel Then
                    Exit Sub
                Else
                    MinimumFirst = True
                End If
            End If
            ' TopMost is cleared before hiding. f1_ReShow_proc sets it back to True afterwards.
            Me.TopMost = False
            Me.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Restores maximized or normal according to the flag saved by f1_Minimize_proc. It then makes
    ''' the form visible and always sets TopMost on, whatever it was before.
    ''' </summary>
    Public Sub f1_ReShow_proc()
        If beforeMinimizeStateMax = True Then
            Call size_MaximizeFromMin()
        Else
            Call size_Normalize()
        End If
        Me.Visible = True
        Me.TopMost = True
    End Sub

#End Region

#Region "  OS Version  "

    ''' <summary>
    ''' Maps Environment.OSVersion to a short label. For example, 6.1 gives "7" and a major version
    ''' of 10 gives "10".
    ''' </summary>
    Private Function osVer() As String

        Dim osinf As System.OperatingSystem = System.Environment.OSVersion

        ' "XP" is the fallback. It is kept for non-NT platforms, for major versions other than 5,
        ' 6 or 10, and for a 6.x minor above 3; for example, 6.4 stays "XP".
        Dim osvsw As String = "XP"

        '　プラットフォーム
        If osinf.Platform = PlatformID.Win32NT Then
            Select Case osinf.Version.Major
                Case 5
                    osvsw = "XP"
                Case 6
                    Select Case osinf.Version.Minor
                        Case 0
                            osvsw = "Vista"
                        Case 1
                            osvsw = "7"
                        Case 2
                            osvsw = "8"
                        Case 3
                            osvsw = "8.1"
                    End Select
                Case 10
                    osvsw = "10"
            End Select
        End If

        osVer = osvsw
    End Function

#End Region

End Class
