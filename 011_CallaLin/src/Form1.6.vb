' Handles the main window's context-menu clicks for moving and resizing the form itself and for
' changing the shape, color, position and size values kept in shared fields (elsw, wdct, wdcl,
' curr, chou, tann). Most handlers follow the same steps: close ContextMenuStrip1, find which item
' was clicked by comparing the sender's Name with each designer item's Name, change the form or
' the shared fields, and then call ContextExit. The size handlers check each change against fixed
' limits. If a change would break a limit, they leave the values as they were and show a message
' after the menu has closed. Many placements add or subtract ww, but only when OSverSW is the
' string "10" and Win10sw is set, and in some cases only also when the form is in Normal state and
' otsw is True.
Partial Public Class Form1
    Inherits Form

    '==========================================================================================
    '【P9】 [第08項]『サブユーティリティ...』 に関するルーチン
    '==========================================================================================
    'メインウインドウの位置指定がされた場合の対応
    'メインウインドウのサイズ指定がされた場合の対応

    'Form1:Location変更ToolStripMenuItem
    Private Sub ToolStripMenuItem_LocationS_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_LCU.Click, ToolStripMenuItem_LCD.Click, ToolStripMenuItem_LCR.Click, ToolStripMenuItem_LCL.Click, ToolStripMenuItem_LSC.Click, ToolStripMenuItem_LWC.Click, ToolStripMenuItem_LET.Click, ToolStripMenuItem_LEB.Click, ToolStripMenuItem_LEL.Click, ToolStripMenuItem_LER.Click, ToolStripMenuItem_LE1.Click, ToolStripMenuItem_LE2.Click, ToolStripMenuItem_LE3.Click, ToolStripMenuItem_LE4.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        ' The sender is one of the items listed in Handles, so it is cast without a check. Adding
        ' a non-ToolStripMenuItem to that list would fail here.
        Dim tsitem As ToolStripMenuItem = sender
        ' Each positional branch overwrites lpt before it is read, so this (0,0) start value never
        ' reaches Me.Location.
        Dim lpt As New Point(0, 0)

        Select Case tsitem.Name
            ' The four arrow items nudge the form by 10 pixels. Each is a relative move, so
            ' repeated clicks add up with no bounds check.
            Case ToolStripMenuItem_LCU.Name : Me.Location = New Point(Me.Location.X, Me.Location.Y - 10)
            Case ToolStripMenuItem_LCD.Name : Me.Location = New Point(Me.Location.X, Me.Location.Y + 10)
            Case ToolStripMenuItem_LCL.Name : Me.Location = New Point(Me.Location.X - 10, Me.Location.Y)
            Case ToolStripMenuItem_LCR.Name : Me.Location = New Point(Me.Location.X + 10, Me.Location.Y)
            ' The three center flags are set so that exactly one is True before move2centerScreen
            ' runs. LSC selects optRBTctD and LWC selects optRBTctW.
            Case ToolStripMenuItem_LSC.Name : optRBTctD = True : optRBTctX = False : optRBTctW = False : move2centerScreen()
            Case ToolStripMenuItem_LWC.Name : optRBTctD = False : optRBTctX = False : optRBTctW = True : move2centerScreen()

            ' Snapping to the top puts Y at 0 with no ww adjustment, unlike the other edges.
            Case ToolStripMenuItem_LET.Name : lpt = New Point(Me.Location.X, 0) : Me.Location = lpt
            Case ToolStripMenuItem_LEB.Name
                ' The form's bottom edge is placed at PMSZ.Height. For example, PMSZ.Height 1080
                ' and Me.Height 600 give Y = 480.
                lpt = New Point(Me.Location.X, PMSZ.Height - Me.Height)
                ' VB's And evaluates all four operands. The offset applies only when every
                ' condition holds, so a maximized form or otsw False keeps the plain edge
                ' position.
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    ' Under that condition the form drops ww lower, for example 480 + 8 = 488 when
                    ' ww is 8.
                    lpt = New Point(Me.Location.X, PMSZ.Height - Me.Height + ww)
                End If
                Me.Location = lpt
            Case ToolStripMenuItem_LEL.Name
                lpt = New Point(0, Me.Location.Y)
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    ' Left snaps shift by -ww instead, so the form sits ww pixels past the left
                    ' edge.
                    lpt = New Point(0 - ww, Me.Location.Y)
                End If
                Me.Location = lpt
            Case ToolStripMenuItem_LER.Name
                ' Right snap: with PMSZ.Width 1920 and Me.Width 800, X = 1120. It becomes 1127
                ' when ww is 7 and the condition holds.
                lpt = New Point(PMSZ.Width - Me.Width, Me.Location.Y)
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    lpt = New Point(PMSZ.Width - Me.Width + ww, Me.Location.Y)
                End If
                Me.Location = lpt

            Case ToolStripMenuItem_LE1.Name
                ' LE1 to LE4 are the four corners and combine the edge rules above: left subtracts
                ' ww, right and bottom add ww, top adds nothing.
                lpt = New Point(0, 0)
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    lpt = New Point(0 - ww, 0)
                End If
                Me.Location = lpt
            Case ToolStripMenuItem_LE2.Name
                lpt = New Point(0, PMSZ.Height - Me.Height)
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    ' Bottom-left corner: both offsets apply together, X = -ww and Y = PMSZ.Height
                    ' - Me.Height + ww.
                    lpt = New Point(0 - ww, PMSZ.Height - Me.Height + ww)
                End If
                Me.Location = lpt
            Case ToolStripMenuItem_LE3.Name
                lpt = New Point(PMSZ.Width - Me.Width, PMSZ.Height - Me.Height)
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    lpt = New Point(PMSZ.Width - Me.Width + ww, PMSZ.Height - Me.Height + ww)
                End If
                Me.Location = lpt
            Case ToolStripMenuItem_LE4.Name
                lpt = New Point(PMSZ.Width - Me.Width, 0)
                If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
                    lpt = New Point(PMSZ.Width - Me.Width + ww, 0)
                End If
                Me.Location = lpt
        End Select
        ' ContextExit runs for every item, including any name that matched no case.
        ContextExit()
        Exit Sub
    End Sub

    'Form1:Size変更ToolStripMenuItem
    Private Sub ToolStripMenuItem_SizeS_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_MEV.Click, ToolStripMenuItem_MEH.Click, ToolStripMenuItem_MRV.Click, ToolStripMenuItem_MRH.Click, ToolStripMenuItem_MZS.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        Dim tsitem As ToolStripMenuItem = sender
        ' The same refusal text serves all five items. opttr stays empty unless a limit check
        ' fails, and that emptiness decides later whether a message appears.
        Dim itm As String = "規定の限界値を越える大きさにはできません。" & vbCrLf & "選択した処理はキャンセルされました。"
        Dim opttr As String = ""
        Dim scope As Integer
        ' The form stays hidden while its size changes and becomes visible again before the
        ' message box opens.
        Me.Visible = False
        Select Case tsitem.Name
            Case ToolStripMenuItem_MEV.Name
                ' Growth is 50 pixels per click and shrinking is 10, each checked against the
                ' form's own MaximumSize or MinimumSize. For example, Height 400 with
                ' MaximumSize.Height 420 gives 450 > 420, so nothing changes and the message is
                ' queued.
                If Me.Height + 50 <= MaximumSize.Height Then
                    Me.Height = Me.Height + 50
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_MEH.Name
                If Me.Width + 50 <= MaximumSize.Width Then
                    Me.Width = Me.Width + 50
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_MRV.Name
                If Me.Height - 10 >= MinimumSize.Height Then
                    Me.Height = Me.Height - 10
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_MRH.Name
                If Me.Width - 10 >= MinimumSize.Width Then
                    Me.Width = Me.Width - 10
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_MZS.Name
                ' The swap is allowed only if the current width fits the height range and the
                ' current height fits the width range. Each value is checked against the axis it
                ' will move to.
                If (MinimumSize.Height <= Me.Width And Me.Width <= MaximumSize.Height) And (MinimumSize.Width <= Me.Height And Me.Height <= MaximumSize.Width) Then
                    ' scope holds the old width so that the three assignments exchange the two
                    ' sides.
                    scope = Me.Width : Me.Width = Me.Height : Me.Height = scope
                Else
                    opttr = itm
                End If
        End Select
        ContextExit()
        Me.Visible = True
        If opttr <> "" Then
            MessageBox.Show(opttr, "メイン画面・大きさの変更は失敗しました", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' Frame and Refresh run even when the change was refused.
        Frame()
        Me.Refresh()
    End Sub


    Private Sub ToolStripMenuItem_WindowShapeS_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_WindowExpand10.Click, ToolStripMenuItem_WindowReduce10.Click, ToolStripMenuItem_WS7.Click, ToolStripMenuItem_WS6.Click, ToolStripMenuItem_WS5.Click, ToolStripMenuItem_WS4.Click, ToolStripMenuItem_WS3.Click, ToolStripMenuItem_WS2.Click, ToolStripMenuItem_WS1.Click, ToolStripMenuItem_WSE.Click, ToolStripMenuItem_WSR.Click, ToolStripMenuItem_WSX.Click, ToolStripMenuItem_OpCL.Click, ToolStripMenuItem_FLFx.Click, ToolStripMenuItem_EasyPanel.Click, ToolStripMenuItem_WS8.Click, ToolStripMenuItem_WS9.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()

        Dim tsitem As ToolStripMenuItem = sender
        Select Case tsitem.Name
            Case ToolStripMenuItem_WSE.Name : elsw = True
            Case ToolStripMenuItem_WSR.Name : elsw = False
            Case ToolStripMenuItem_WS1.Name, ToolStripMenuItem_WS2.Name, ToolStripMenuItem_WS3.Name,
                 ToolStripMenuItem_WS4.Name, ToolStripMenuItem_WS5.Name, ToolStripMenuItem_WS6.Name,
                 ToolStripMenuItem_WS7.Name, ToolStripMenuItem_WS8.Name, ToolStripMenuItem_WS9.Name
                '枠線の太さ無段階化

                Dim i As Integer : Dim j As Integer = 0
                ' The WS items act like radio buttons. Every entry in tsWS is unchecked, and only
                ' the entry whose Name matches the clicked item is checked again.
                For i = 0 To tsWS.Length - 1
                    tsWS(i).Checked = False
                    If tsitem.Name = tsWS(i).Name Then
                        tsWS(i).Checked = True
                        j = i
                    End If
                Next
                ' wdct is one more than the matching index: the item at index 2 gives 3. If no
                ' name matches, j stays 0 and wdct becomes 1.
                wdct = j + 1
            ' These five items hand the work to their own routines. This handler adds only the
            ' menu close before the call and ContextExit after it.
            Case ToolStripMenuItem_WSX.Name : WindowOrNot()
            Case ToolStripMenuItem_OpCL.Name : WindowDemo()
            Case ToolStripMenuItem_FLFx.Name : WindowMovingOrNot()
            Case ToolStripMenuItem_WindowExpand10.Name : WindowExpand10px()
            Case ToolStripMenuItem_WindowReduce10.Name : WindowReduce10px()
            Case ToolStripMenuItem_EasyPanel.Name : form2Proc()
        End Select
        ContextExit()
    End Sub

    Private Sub ToolStripMenuItem_WindowColorS_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_WGD.Click, ToolStripMenuItem_WGL.Click, ToolStripMenuItem_WGR.Click, ToolStripMenuItem_WNV.Click, ToolStripMenuItem_WBL.Click, ToolStripMenuItem_WYL.Click, ToolStripMenuItem_WBK.Click, ToolStripMenuItem_WRD.Click, ToolStripMenuItem_WWH.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        Dim tsitem As ToolStripMenuItem = sender
        Select Case tsitem.Name
            ' Each color item simply picks the Color stored in wdcl. The Exit Select has no
            ' further effect, because a VB Case never falls through.
            Case ToolStripMenuItem_WBK.Name : wdcl = Color.Black : Exit Select
            Case ToolStripMenuItem_WRD.Name : wdcl = Color.Red : Exit Select
            Case ToolStripMenuItem_WGR.Name : wdcl = Color.Green : Exit Select
            Case ToolStripMenuItem_WBL.Name : wdcl = Color.Blue : Exit Select
            Case ToolStripMenuItem_WNV.Name : wdcl = Color.Navy : Exit Select
            Case ToolStripMenuItem_WYL.Name : wdcl = Color.Yellow : Exit Select
            Case ToolStripMenuItem_WGD.Name : wdcl = Color.DimGray : Exit Select
            Case ToolStripMenuItem_WGL.Name : wdcl = Color.LightGray : Exit Select
            Case ToolStripMenuItem_WWH.Name : wdcl = Color.White : Exit Select
        End Select
        ContextExit()
    End Sub

    Private Sub ToolStripMenuItem_WindowLocationS_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_WMU.Click, ToolStripMenuItem_WMD.Click, ToolStripMenuItem_WML.Click, ToolStripMenuItem_WMR.Click, ToolStripMenuItem_WMC.Click, ToolStripMenuItem_WL1.Click, ToolStripMenuItem_WL2.Click, ToolStripMenuItem_WL3.Click, ToolStripMenuItem_WL4.Click, ToolStripMenuItem_WSC.Click, ToolStripMenuItem_WWC.Click, ToolStripMenuItem_WLL.Click, ToolStripMenuItem_WLR.Click, ToolStripMenuItem_WLT.Click, ToolStripMenuItem_WLB.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        Dim tsitem As ToolStripMenuItem = sender
        Select Case tsitem.Name
            ' The arrow items move curr by 10 pixels with no bounds check, the same way the form
            ' is nudged.
            Case ToolStripMenuItem_WMU.Name : curr.Y = curr.Y - 10
            Case ToolStripMenuItem_WMD.Name : curr.Y = curr.Y + 10
            Case ToolStripMenuItem_WML.Name : curr.X = curr.X - 10
            Case ToolStripMenuItem_WMR.Name : curr.X = curr.X + 10
            Case ToolStripMenuItem_WSC.Name
                ' In VB, / is floating-point division, so an odd size gives a .5 result that is
                ' converted when it is stored in curr.
                curr.X = PMSZ.Width / 2 : curr.Y = PMSZ.Height / 2
                ' The screen and work-area centers shift left by ww under the Windows 10 condition
                ' alone, with no WindowState or otsw test.
                If OSverSW = "10" And Win10sw = True Then curr.X = curr.X - ww
            Case ToolStripMenuItem_WWC.Name
                curr.X = WASZ.Width / 2 : curr.Y = WASZ.Height / 2
                If OSverSW = "10" And Win10sw = True Then curr.X = curr.X - ww
            Case ToolStripMenuItem_WMC.Name
                ' The form's own center is Left plus half the width and Top plus half the height.
                ' For example, Left 100 and Width 800 give X = 500.
                curr.X = Me.Left + Me.Width / 2 : curr.Y = Me.Top + Me.Height / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                        ' For a Normal form with otsw set, Y also moves up by half of ww.
                        ' Otherwise only X moves.
                        curr.X = curr.X - ww : curr.Y = curr.Y - ww / 2
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
            ' WLT to WL4 place curr half a tann in from the top or bottom edge and half a chou in
            ' from the left or right edge. curr then sits where a chou × tann box centered on it
            ' touches that edge.
            Case ToolStripMenuItem_WLT.Name : curr.Y = Me.Top + tann / 2
            ' The If lines below still belong to this Case. VB lets a Case carry statements both
            ' after the colon and on the following lines.
            Case ToolStripMenuItem_WLB.Name : curr.Y = Me.Bottom - tann / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                        curr.Y = curr.Y - ww
                    End If
                End If
            Case ToolStripMenuItem_WLL.Name : curr.X = Me.Left + chou / 2
                If OSverSW = "10" And Win10sw = True Then
                    ' The Normal/otsw branch is empty, so the left side shifts by ww only when
                    ' that condition is false.
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
            Case ToolStripMenuItem_WLR.Name : curr.X = Me.Right - chou / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                        ' Right-side placements subtract ww twice in the Normal/otsw case. For
                        ' example, Right 1000, chou 200 and ww 8 give 900 - 16 = 884.
                        curr.X = curr.X - ww - ww
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
            Case ToolStripMenuItem_WL1.Name : curr.X = Me.Left + chou / 2 : curr.Y = Me.Top + tann / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
            Case ToolStripMenuItem_WL2.Name : curr.X = Me.Left + chou / 2 : curr.Y = Me.Bottom - tann / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                        curr.Y = curr.Y - ww
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
            Case ToolStripMenuItem_WL3.Name : curr.X = Me.Right - chou / 2 : curr.Y = Me.Bottom - tann / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                        ' Bottom-right corner: Right 1000, Bottom 700, chou 200, tann 100 and ww 8
                        ' give X = 884 and Y = 650 - 8 = 642.
                        curr.X = curr.X - ww - ww : curr.Y = curr.Y - ww
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
            Case ToolStripMenuItem_WL4.Name : curr.X = Me.Right - chou / 2 : curr.Y = Me.Top + tann / 2
                If OSverSW = "10" And Win10sw = True Then
                    If Me.WindowState = FormWindowState.Normal And otsw = True Then
                        curr.X = curr.X - ww - ww
                    Else
                        curr.X = curr.X - ww
                    End If
                End If
        End Select
        ' Only curr changes here. ContextExit follows the same way as for the other menus.
        ContextExit()
    End Sub

    Private Sub ToolStripMenuItem_WindowSizeS_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_WEV.Click, ToolStripMenuItem_WEH.Click, ToolStripMenuItem_WRV.Click, ToolStripMenuItem_WRH.Click, ToolStripMenuItem_WZS.Click, ToolStripMenuItem_WZI.Click, ToolStripMenuItem_WZM.Click, ToolStripMenuItem_WMX.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        Dim tsitem As ToolStripMenuItem = sender
        ' This uses the same refusal scheme as the form-size handler, but the limits are WdMaxSz
        ' and WdMinSz and the values are chou (width) and tann (height).
        Dim itm As String = "規定の限界値を越える大きさにはできません。" & vbCrLf & "選択した処理はキャンセルされました。"
        Dim opttr As String = ""
        Dim scope As Integer
        Select Case tsitem.Name
            Case ToolStripMenuItem_WEV.Name
                ' tann grows by 50 only if the result stays within WdMaxSz.Height. For example,
                ' 300 with a maximum of 320 is refused.
                If tann + 50 <= WdMaxSz.Height Then
                    tann = tann + 50
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_WEH.Name
                If chou + 50 <= WdMaxSz.Width Then
                    chou = chou + 50
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_WRV.Name
                If tann - 10 >= WdMinSz.Height Then
                    tann = tann - 10
                Else
                    opttr = itm
                End If
            Case ToolStripMenuItem_WRH.Name
                If chou - 10 >= WdMinSz.Width Then
                    chou = chou - 10
                Else
                    opttr = itm
                End If

            Case ToolStripMenuItem_WZS.Name
                ' As with the form swap, each value must fit the range of the axis it is moving to
                ' before chou and tann exchange.
                If (WdMinSz.Height <= chou And chou <= WdMaxSz.Height) And (WdMinSz.Width <= tann And tann <= WdMaxSz.Width) Then
                    scope = chou : chou = tann : tann = scope
                Else
                    opttr = itm
                End If

            Case ToolStripMenuItem_WZI.Name
                ' The reset and minimum items assign their sizes with no limit check.
                chou = WdIniSz.Width : tann = WdIniSz.Height
            Case ToolStripMenuItem_WZM.Name
                chou = WdMinSz.Width : tann = WdMinSz.Height
            Case ToolStripMenuItem_WMX.Name
                ' chou and tann are copied from the form's current size. Under the Windows 10
                ' condition, 2*ww is taken off the width and ww off the height. For example, an
                ' 800×600 form with ww 8 gives 784×592.
                chou = Me.Width : tann = Me.Height
                If OSverSW = "10" And Win10sw = True Then
                    chou = Me.Width - ww * 2 : tann = Me.Height - ww
                End If
        End Select
        ContextExit()
        ' The message appears only after ContextExit, so the menu is already closed when it opens.
        If opttr <> "" Then
            MessageBox.Show(opttr, "窓枠・大きさの変更は失敗しました", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ToolStripMenuItem_Settings_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_Settings.Click
        ' Unlike the other handlers, this one goes straight to ShowOPTION without closing
        ' ContextMenuStrip1 or calling ContextExit.
        ShowOPTION()
    End Sub

    Private Sub ToolStripMenuItem_Maximize_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_Maximize.Click, ToolStripMenuItem_Maximize2.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        ' Each of the pair of Maximize items makes the form visible before size_Maximize runs.
        Me.Visible = True
        size_Maximize()
        ContextExit()
    End Sub

    Private Sub ToolStripMenuItem_Minimize_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_Minimize.Click, ToolStripMenuItem_Minimize2.Click 'メインウインドウを隠す
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        ' Only f1_Minimize_proc runs after the menu is closed. There is no Visible change and no
        ' ContextExit call here.
        f1_Minimize_proc()
    End Sub

    Private Sub ToolStripMenuItem_Normalize_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem_Normalize.Click, ToolStripMenuItem_Normalize2.Click
        '最上位メニューを隠し固定確定
        ContextMenuStrip1.Close()
        ' The form is shown before size_Normalize runs, the same order as in the Maximize handler.
        Me.Visible = True
        size_Normalize()
        ContextExit() : Exit Sub
    End Sub

    Private Sub ToolStripMenuItem_WebAccess_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_WebAccess.Click
        Web_Description()
    End Sub

    Private Sub Web_Description()
        ' The description page address is fixed in the code, and brabetroNet.webAccess is given it
        ' as is.
        Dim dsurl As String = "https://software.example/Details/CallaLin_Detail.html"
        brabetroNet.webAccess(dsurl)
    End Sub


End Class
