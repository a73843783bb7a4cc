' Saves and restores the form's geometry and control choices through the string array settei. It
' also keeps the size labels in step with the window and drives the context menu and window-state
' changes. settingsOut writes slots 0–16, plus slot 23 when the array is long enough, and
' settingsInn reads them back in the same order, so the two must keep the same slot layout.
' size_Maximize, LocationSizeHolder and size_Normalize share slots 0–3 as the last normal-window
' bounds. KeiSoKu is the central recalculation: resize, mouse enter, hover and down events and
' unit radio changes all call it, and it formats both labels and then calls TableLayout to place
' TableLayoutPanel_Base. Dragging reads mousePoint, where a negative coordinate means no grab
' point; mouse-up and menu opening reset it to -1,-1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills settei so that each slot holds what settingsInn reads from that same slot. It exits
    ''' until Initialized is True, so the saved values are left untouched during startup.
    ''' </summary>
    Private Sub settingsOut()
        If Initialized = False Then
            Exit Sub
        End If
        ' LocationSizeHolder already writes slots 0–3 for a Normal window; the adjusted branch
        ' below then overwrites them, so the adjusted values are the ones kept.
        LocationSizeHolder()
        ' Bounds are stored only while the window is Normal; when maximized or minimized, slots
        ' 0–3 keep the last normal values.
        If Me.WindowState = FormWindowState.Normal Then
            ' When all three switches hold, X is shifted right by ww, width loses ww twice and
            ' height loses it once; e.g. ww = 7 turns X 100, width 514, height 307 into 107, 500,
            ' 300.
            If OSverSW = "10" And Win10sw = True And otsw = True Then
                settei(0) = CStr(CDbl(Me.Location.X.ToString) + ww)
                settei(1) = Me.Location.Y.ToString
                settei(2) = CStr(Me.Width - ww * 2)
                settei(3) = CStr(Me.Height - ww)
            Else
                settei(0) = Me.Location.X.ToString
                settei(1) = Me.Location.Y.ToString
                settei(2) = Me.Width.ToString
                settei(3) = Me.Height.ToString
            End If
        End If
        settei(4) = Me.RadioButton_TL.Checked.ToString
        ' Stores the index of the first checked entry in RBSC; if none is checked, 0 is saved.
        Dim idx As Integer = 0
        Dim ibs As Integer
        For ibs = 0 To RBSC.Length - 1
            If RBSC(ibs).Checked = True Then
                idx = ibs
                Exit For
            End If
        Next
        settei(5) = idx.ToString
        settei(6) = Me.NumericUpDown1.Value.ToString
        settei(7) = Me.NumericUpDown2.Value.ToString
        settei(8) = Me.CheckBox_Extra.Checked.ToString
        settei(9) = Me.CheckBox_pixelX.Checked.ToString
        settei(10) = Me.CheckBox_Scale.Checked.ToString
        settei(11) = Me.CheckBox_Location.Checked.ToString
        settei(12) = Me.CheckBox_Center.Checked.ToString
        ' SelectedIndex is stored as is, so -1 is saved for a combo with no selection and is
        ' written back the same way on load.
        settei(13) = Me.ComboBox1.SelectedIndex.ToString
        settei(14) = Me.ComboBox2.SelectedIndex.ToString
        settei(15) = Me.ComboBox3.SelectedIndex.ToString
        settei(16) = Me.ComboBox4.SelectedIndex.ToString
        ' Slot 23 is written only when the array has at least 24 elements; settingsInn grows
        ' shorter arrays on load.
        If settei.Length > 23 Then
            settei(23) = tbsw.ToString
        End If
    End Sub

    ''' <summary>
    ''' Applies settei in the slot order settingsOut uses. An empty first slot means nothing is
    ''' stored, and the form keeps its current state. Later slots go through CInt, CBool and CSng,
    ''' so a slot holding text of the wrong kind throws an InvalidCastException at that step.
    ''' </summary>
    Private Sub settingsInn()
        If settei(0) = "" Then
            Exit Sub
        End If
        Dim pos As Point
        pos.X = CInt(settei(0))
        pos.Y = CInt(settei(1))
        Dim psz As Size
        psz.Width = CInt(settei(2))
        psz.Height = CInt(settei(3))
        ' Location is applied before Size.
        Me.Location = pos
        Me.Size = psz
        ' Changing TL raises RadioButton_Ls_CheckedChanged, which then sets BR when TL is on and
        ' TR otherwise.
        If CBool(settei(4)) = True Then
            Me.RadioButton_TL.Checked = True
        Else
            Me.RadioButton_TL.Checked = False
        End If
        ' Slot 5 must be a valid index into RBSC, or this line throws IndexOutOfRangeException.
        RBSC(CInt(settei(5))).Checked = True
        ' A value outside the control's Minimum..Maximum range makes NumericUpDown throw
        ' ArgumentOutOfRangeException.
        Me.NumericUpDown1.Value = CSng(settei(6))
        Me.NumericUpDown2.Value = CSng(settei(7))
        Me.CheckBox_Extra.Checked = CBool(settei(8))
        Me.CheckBox_pixelX.Checked = CBool(settei(9))
        Me.CheckBox_Scale.Checked = CBool(settei(10))
        Me.CheckBox_Location.Checked = CBool(settei(11))
        Me.CheckBox_Center.Checked = CBool(settei(12))
        Me.ComboBox1.SelectedIndex = CInt(settei(13))
        Me.ComboBox2.SelectedIndex = CInt(settei(14))
        Me.ComboBox3.SelectedIndex = CInt(settei(15))
        Me.ComboBox4.SelectedIndex = CInt(settei(16))
        ' An array of 23 or fewer elements is grown to 24 with Preserve, which keeps slots 0–22 so
        ' settingsOut can later write slot 23; tbsw keeps its current value in that case.
        If settei.Length > 23 Then
            tbsw = CBool(settei(23))
        Else
            ReDim Preserve settei(23)
        End If
    End Sub

    ''' <summary>
    ''' Ends a drag: RadioButton_SelectProc runs, the form repaints, and mousePoint becomes -1,-1,
    ''' so later moves do nothing until a grab point is set again.
    ''' </summary>
    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles Label2.MouseUp, Label1.MouseUp, TableLayoutPanel_Base.MouseUp, TableLayoutPanel_Control.MouseUp, TableLayoutPanel_Settings.MouseUp, TableLayoutPanel1.MouseUp, TableLayoutPanel2.MouseUp, Label_dummyC.MouseUp, Label_dummyR.MouseUp, Label_dummyL.MouseUp, Panel_B.MouseUp, Panel_R.MouseUp, Panel_L.MouseUp
        RadioButton_SelectProc()
        Refresh()
        mousePoint.X = -1
        mousePoint.Y = -1
    End Sub

    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Label2.MouseMove, Label1.MouseMove, TableLayoutPanel_Base.MouseMove, TableLayoutPanel_Control.MouseMove, TableLayoutPanel_Settings.MouseMove, TableLayoutPanel1.MouseMove, TableLayoutPanel2.MouseMove, Label_dummyC.MouseMove, Label_dummyR.MouseMove, Label_dummyL.MouseMove, Panel_B.MouseMove, Panel_R.MouseMove, Panel_L.MouseMove
        ' Acts only while the left button is held. The tooltips are blanked so none pops up during
        ' the drag.
        If (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ToolTip1.SetToolTip(Me, "")
            ToolTip1.SetToolTip(Label1, "")
            ToolTip1.SetToolTip(Label2, "")
            ToolTip1.SetToolTip(TableLayoutPanel1, "")
            ToolTip1.SetToolTip(TableLayoutPanel2, "")
            ToolTip1.SetToolTip(TableLayoutPanel_Base, "")
            ToolTip1.SetToolTip(TableLayoutPanel_Control, "")
            ToolTip1.SetToolTip(Label_dummyL, "")
            ToolTip1.SetToolTip(Label_dummyC, "")
            ToolTip1.SetToolTip(Label_dummyR, "")
            ' Moves the window by the cursor's offset from the grab point; e.g. mousePoint (10,10)
            ' and e (25,12) move it 15 right and 2 down.
            If mousePoint.X >= 0 And mousePoint.Y >= 0 Then
                ' When CheckBox_Center is checked the location is not changed here, but
                ' CenterPositioning still runs in both cases.
                If Me.CheckBox_Center.Checked = False Then
                    Me.Location = New Point(Me.Location.X + e.X - mousePoint.X, Me.Location.Y + e.Y - mousePoint.Y)
                End If
                CenterPositioning()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns a value for n that rises with the listed divisors n meets. The tests run in order,
    ''' and each later match overwrites i, so the last matching test wins; e.g. in pixel mode n = 40
    ''' goes 15, 20, 25, fails Mod 100, and returns 25. A number meeting no test keeps 5.
    ''' </summary>
    Private Function MeMoRi(ByVal n As Integer) As Integer
        Dim i As Integer = 5
        ' Select Case True takes the first checked button in this order; any other unit, or none
        ' checked, falls to Case Else.
        Select Case True
            Case RadioButton_pixel.Checked
                If n Mod 2 = 0 Then i = 15
                If n Mod 10 = 0 Then i = 20
                If n Mod 20 = 0 Then i = 25
                If n Mod 100 = 0 Then i = 30
            Case RadioButton_inch5.Checked
                If n Mod 2 = 0 Then i = 15
                If n Mod 10 = 0 Then i = 20
                If n Mod 20 = 0 Then i = 25
                If n Mod 100 = 0 Then i = 30
                If n Mod 240 = 0 Then i = 40
            Case RadioButton_inch4.Checked
                If n Mod 2 = 0 Then i = 10
                If n Mod 4 = 0 Then i = 15
                If n Mod 16 = 0 Then i = 20
                If n Mod 48 = 0 Then i = 25
                If n Mod 96 = 0 Then i = 30
                If n Mod 192 = 0 Then i = 40
            ' Here the 72 test comes after the 48 test, so n = 72 gives 25, n = 48 gives 30 and n
            ' = 144 gives 40.
            Case RadioButton_inch3.Checked
                If n Mod 2 = 0 Then i = 10
                If n Mod 4 = 0 Then i = 15
                If n Mod 12 = 0 Then i = 20
                If n Mod 48 = 0 Then i = 30
                If n Mod 72 = 0 Then i = 25
                If n Mod 144 = 0 Then i = 40
            Case Else
                If n Mod 5 = 0 Then i = 10
                If n Mod 10 = 0 Then i = 15
                If n Mod 50 = 0 Then i = 20
                If n Mod 100 = 0 Then i = 30
                If RadioButton_inch5.Checked = True Then
                    If n Mod 120 = 0 Then i = 40
                End If
        End Select
        ' Adds ww + 1 - 5 to the result; e.g. a base of 20 with ww = 7 returns 23.
        If OSverSW = "10" And Win10sw = True Then
            i = i + ww + 1 - 5
        End If
        Return i
    End Function

    ''' <summary>
    ''' Labels are recalculated on every size change during a resize; centering and saveSize wait
    ''' for ResizeEnd.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        KeiSoKu()
    End Sub

    ''' <summary>
    ''' Runs once after a drag-resize ends: it recenters the window and records the final size in
    ''' saveSize.
    ''' </summary>
    Private Sub Form1_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        CenterPositioning()
        saveSize = Me.Size
        Refresh()
    End Sub

    ''' <summary>
    ''' Reads the window size and writes the pixel text to Label1, then calls TanniSet(H, W). It
    ''' writes Label2 from jH and jW, or from kakudoH in angle mode, and updates TAIKAKU1, TAIKAKU2
    ''' and MENSEKI2. Finally it repositions the panel and runs MesgSet then MesgSafety.
    ''' </summary>
    Private Sub KeiSoKu()
        Refresh()
        Dim H, W As Integer
        Dim aiH, aiW As String

        Dim OSADJUST10 As Boolean = False
        ' Same condition and subtraction as settingsOut, so the size shown matches the size that
        ' method stores.
        If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
            OSADJUST10 = True
        End If

        H = Me.Size.Height
        W = Me.Size.Width

        If OSADJUST10 = True Then
            H = H - ww
            W = W - ww - ww
        End If
        aiH = H.ToString
        aiW = W.ToString
        ' Pads the shorter string on the left so the two numbers right-align; e.g. "1080" over
        ' "720" becomes "1080" over " 720".
        If aiH.Length > aiW.Length Then
            aiW = aiW.PadLeft(aiH.Length)
        Else
            aiH = aiH.PadLeft(aiW.Length)
        End If
        Me.Label1.Text = "縦 " + aiH + " px" + vbCrLf + "横 " + aiW + " px"
        TanniSet(H, W)
        ' Pixel diagonal by Pythagoras; e.g. 300 by 400 gives 500.
        TAIKAKU1 = CSng(Math.Sqrt(Math.Pow(H, 2) + Math.Pow(W, 2)))
        ' In angle mode the unit diagonal and area are zeroed. kakudoH is shown to six decimals
        ' and also split by DoFunByou into degrees, minutes and seconds.
        If RadioButton_angle.Checked = True Then
            TAIKAKU2 = 0
            MENSEKI2 = 0
            Dim agD As Integer
            Dim agF As Integer
            Dim agS As Double
            DoFunByou(kakudoH, agD, agF, agS)
            Me.Label2.Text = "角度: " + kakudoH.ToString("F6") + "°" + vbCrLf + "(" + agD.ToString + "°" + agF.ToString + "′" + agS.ToString("F3") + "″)"
        Else
            aiH = jH.ToString("F3")
            aiW = jW.ToString("F3")
            ' For units other than pixels, the decimal points are lined up. A string without "."
            ' gets ".0" appended, and the one with fewer fraction digits is right-padded with
            ' spaces to the other's fraction width. E.g. "12" and "3.125" become "12.0  " and
            ' "3.125".
            If RadioButton_pixel.Checked = False Then
                Dim H1 As Integer = 0
                Dim H2 As Integer = 0
                Dim W1 As Integer = 0
                Dim W2 As Integer = 0
                Dim vr() As String
                Dim vw() As String
                If aiH.Contains(".") = True Then
                    vr = aiH.Split(".")
                    H1 = vr(0).Length + 1
                    H2 = vr(1).Length
                Else
                    H1 = aiH.Length + 1
                    aiH = aiH + ".0"
                    H2 = 1
                End If
                If aiW.Contains(".") = True Then
                    vw = aiW.Split(".")
                    W1 = vw(0).Length + 1
                    W2 = vw(1).Length
                Else
                    W1 = aiW.Length + 1
                    aiW = aiW + ".0"
                    W2 = 1
                End If
                If H2 > W2 Then
                    aiW = aiW.PadRight(W1 + H2)
                Else
                    aiH = aiH.PadRight(H1 + W2)
                End If
            End If
            ' The final left pad right-aligns both strings, so the decimal points share a column;
            ' e.g. "12.500" over " 3.125".
            If aiH.Length > aiW.Length Then
                aiW = aiW.PadLeft(aiH.Length)
            Else
                aiH = aiH.PadLeft(aiW.Length)
            End If
            Me.Label2.Text = "縦 " + aiH + TANNI + vbCrLf + "横 " + aiW + TANNI
            ' The diagonal and area come from the unit values; e.g. jH 3 and jW 4 give 5 and 12.
            TAIKAKU2 = CSng(Math.Sqrt(Math.Pow(jH, 2) + Math.Pow(jW, 2)))
            MENSEKI2 = jH * jW
        End If
        TableLayout()

        MesgSet()
        MesgSafety()
    End Sub

    ''' <summary>
    ''' Centers a panel in the form by moving TableLayoutPanel_Base. With CheckBox_Option unchecked
    ''' it centers TableLayoutPanel1, lifted by the settings panel's height and offset by W and H.
    ''' With it checked it centers the whole base panel, offset by Dh and Dv. In the adjusted case,
    ''' FW loses ww only once here.
    ''' </summary>
    Private Sub TableLayout()
        Dim PX As Point
        Dim FH As Integer
        Dim FW As Integer
        Dim OSADJUST10 As Boolean = False
        If OSverSW = "10" And Win10sw = True And Me.WindowState = FormWindowState.Normal And otsw = True Then
            OSADJUST10 = True
        End If
        FH = Me.Size.Height
        FW = Me.Size.Width
        Dim H As Integer
        Dim W As Integer
        Dim Dh As Integer
        Dim Dv As Integer
        W = 2
        H = 15
        Dh = 0
        Dv = 0
        If OSADJUST10 = True Then
            FH = FH - ww
            FW = FW - ww
            W = 5
            H = 15
            Dh = 4
            Dv = 0
        End If

        If Me.CheckBox_Option.Checked = False Then
            ' E.g. FW 500, panel width 200, W 2 gives 250 - 100 + 2 = 152; FH 300, panel height
            ' 60, settings height 100, H 15 gives 150 - 30 - 100 + 15 = 35.
            PX.X = CInt(((FW / 2) - (Me.TableLayoutPanel1.Size.Width / 2)) + W)
            PX.Y = CInt(((FH / 2) - (Me.TableLayoutPanel1.Size.Height / 2) - Me.TableLayoutPanel_Settings.Size.Height) + H)
        Else
            PX.X = CInt((FW / 2) - (Me.TableLayoutPanel_Base.Size.Width / 2) + Dh)
            PX.Y = CInt((FH / 2) - (Me.TableLayoutPanel_Base.Size.Height / 2) + Dv)
        End If
        ' With a sizable border, the computed position is moved up and left by frameSZ.
        If Me.FormBorderStyle = FormBorderStyle.Sizable Then
            PX.X = PX.X - frameSZ.Width
            PX.Y = PX.Y - frameSZ.Height
        End If
        TableLayoutPanel_Base.Location = PX
        Refresh()
        OptionControl()
    End Sub

    ''' <summary>
    ''' Syncs the menu's check marks and enabled states with the form each time the menu opens, so
    ''' changes made through the checkboxes show up in it.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Select Case Me.FormBorderStyle
            Case FormBorderStyle.None
                ToolStripMenuItem_OuterFrame.Checked = False
            Case FormBorderStyle.Sizable
                ToolStripMenuItem_OuterFrame.Checked = True
        End Select
        Select Case Me.CheckBox_Scale.Checked
            Case False
                ToolStripMenuItem_Scale.Checked = False
            Case True
                ToolStripMenuItem_Scale.Checked = True
        End Select
        Select Case Me.CheckBox_Location.Checked
            Case False
                ToolStripMenuItem_Location.Checked = False
            Case True
                ToolStripMenuItem_Location.Checked = True
        End Select
        ' Both settings items mirror the single CheckBox_Option, since both toggle it.
        Select Case Me.CheckBox_Option.Checked
            Case False
                ToolStripMenuItem_Setting1.Checked = False
                ToolStripMenuItem_Setting2.Checked = False
            Case True
                ToolStripMenuItem_Setting1.Checked = True
                ToolStripMenuItem_Setting2.Checked = True
        End Select
        ' In each state, the item for the current state is checked and disabled. Minimized also
        ' disables the frame, settings and copy items.
        Select Case Me.WindowState
            Case FormWindowState.Normal
                ToolStripMenuItem_OuterFrame.Enabled = True
                ToolStripMenuItem_Setting1.Enabled = True
                ToolStripMenuItem_Setting2.Enabled = True
                ToolStripMenuItem_Copy.Enabled = True
                ToolStripMenuItem_Maximize.Enabled = True
                ToolStripMenuItem_Maximize.Checked = False
                ToolStripMenuItem_Normalize.Checked = True
                ToolStripMenuItem_Normalize.Enabled = False
                ToolStripMenuItem_Minimize.Checked = False
                ToolStripMenuItem_Minimize.Enabled = True
            Case FormWindowState.Maximized
                ToolStripMenuItem_OuterFrame.Enabled = False
                ToolStripMenuItem_OuterFrame.Checked = False
                ToolStripMenuItem_Setting1.Enabled = True
                ToolStripMenuItem_Setting2.Enabled = True
                ToolStripMenuItem_Copy.Enabled = True
                ToolStripMenuItem_Maximize.Checked = True
                ToolStripMenuItem_Maximize.Enabled = False
                ToolStripMenuItem_Normalize.Enabled = True
                ToolStripMenuItem_Normalize.Checked = False
                ToolStripMenuItem_Minimize.Checked = False
                ToolStripMenuItem_Minimize.Enabled = True
            Case FormWindowState.Minimized
                ToolStripMenuItem_OuterFrame.Enabled = False
                ToolStripMenuItem_Setting1.Enabled = False
                ToolStripMenuItem_Setting2.Enabled = False
                ToolStripMenuItem_Copy.Enabled = False
                ToolStripMenuItem_Maximize.Enabled = True
                ToolStripMenuItem_Maximize.Checked = False
                ToolStripMenuItem_Normalize.Enabled = True
                ToolStripMenuItem_Normalize.Checked = False
                ToolStripMenuItem_Minimize.Checked = True
                ToolStripMenuItem_Minimize.Enabled = False
        End Select
        If tbsw Then
            ToolStripMenuItem_TSKB.Checked = True
        Else
            ToolStripMenuItem_TSKB.Checked = False
        End If
        ' This block reapplies the OuterFrame enable and also sets TaisyouSentaku; the Center
        ' block after it has the last word on TaisyouSentaku.
        If Me.WindowState = FormWindowState.Normal Then
            ToolStripMenuItem_OuterFrame.Enabled = True
            ToolStripMenuItem_TaisyouSentaku.Enabled = True
        Else
            ToolStripMenuItem_OuterFrame.Enabled = False
            ToolStripMenuItem_TaisyouSentaku.Enabled = False
        End If
        If CheckBox_Center.Checked Then
            ToolStripMenuItem_TaisyouSentaku.Enabled = False
            位置ToolStripMenuItem.Enabled = False
        Else
            ToolStripMenuItem_TaisyouSentaku.Enabled = True
            位置ToolStripMenuItem.Enabled = True
        End If

        ' Clears the grab point, so moves after the menu closes don't shift the window until a new
        ' one is set.
        mousePoint.X = -1
        mousePoint.Y = -1
    End Sub

    ''' <summary>
    ''' Restores the saved bounds through size_Normalize. If both restored dimensions reach PMSZ,
    ''' the window is reset to 500 by 300 at the origin, recentered, and an information message is
    ''' shown.
    ''' </summary>
    Private Sub ToolStripMenuItem_Normalize_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Normalize.Click
        ContextMenuStrip1.Close()
        Me.Visible = True
        size_Normalize()
        ' Both height and width must reach PMSZ; one dimension alone does not trigger the reset.
        If Me.Size.Height >= PMSZ.Height And Me.Size.Width >= PMSZ.Width Then
            ContextMenuStrip1.Close()
            Me.Size = New Size(500, 300)
            Me.Location = New Point(0, 0)
            CenterPositioning()
            Refresh()
            MessageBox.Show("ご迷惑をおかけして申し訳ありません。" + vbCrLf + "操作の安定性を維持するため" + vbCrLf + _
                            "当アプリの画面サイズは初期値にリセットされました。", _
                            Application.ProductName + " : 画面サイズ変更エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Refresh()
    End Sub

    Private Sub ToolStripMenuItem_Maximize_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Maximize.Click
        ContextMenuStrip1.Close()
        Me.Visible = True
        size_Maximize()
        ContextExit()
    End Sub

    Private Sub ToolStripMenuItem_Minimize_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Minimize.Click
        ContextMenuStrip1.Close()
        f1_Minimize_proc(False)
    End Sub

    Private Sub ToolStripMenuItem_OuterFrame_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_OuterFrame.Click
        ContextMenuStrip1.Close()
        OuterFrame()
        ContextExit()
    End Sub

    Private Sub ToolStripMenuItem_Scale_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Scale.Click
        If CheckBox_Scale.Checked = True Then
            CheckBox_Scale.Checked = False
        Else
            CheckBox_Scale.Checked = True
        End If
        Refresh()
    End Sub

    Private Sub ToolStripMenuItem_Location_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Location.Click
        If CheckBox_Location.Checked = True Then
            CheckBox_Location.Checked = False
        Else
            CheckBox_Location.Checked = True
        End If
        Refresh()
    End Sub

    ''' <summary>
    ''' Both menu items toggle the same CheckBox_Option.
    ''' </summary>
    Private Sub ToolStripMenuItem_SettingS_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Setting1.Click, ToolStripMenuItem_Setting2.Click
        If CheckBox_Option.Checked = True Then
            CheckBox_Option.Checked = False
        Else
            CheckBox_Option.Checked = True
        End If
        Refresh()
    End Sub

    ''' <summary>
    ''' Closes the menu, repaints, and gives the form focus again through Activate.
    ''' </summary>
    Private Sub ContextExit()
        ContextMenuStrip1.Close()
        Refresh()
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Saves the normal bounds into slots 0–3 before maximizing so size_Normalize can bring them
    ''' back. The border is removed before the state changes, and OuterFrame10 runs afterwards.
    ''' </summary>
    Private Sub size_Maximize()
        If Me.WindowState = FormWindowState.Normal Then
            settei(0) = Me.Location.X.ToString
            settei(1) = Me.Location.Y.ToString
            settei(2) = Me.Width.ToString
            settei(3) = Me.Height.ToString
        End If
        Me.FormBorderStyle = FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
        OuterFrame10()
        Refresh()
    End Sub

    ''' <summary>
    ''' Saves nothing, because a minimized window's bounds are not normal ones; slots 0–3 keep the
    ''' last normal bounds. Here the state is set before the border.
    ''' </summary>
    Private Sub size_MaximizeFromMin()
        Me.WindowState = FormWindowState.Maximized
        Me.FormBorderStyle = FormBorderStyle.None
        OuterFrame10()
        Refresh()
    End Sub

    ''' <summary>
    ''' The border depends on otsw. The bounds from slots 0–3 are applied before WindowState returns
    ''' to Normal, and CInt throws if those slots hold non-numeric text.
    ''' </summary>
    Private Sub size_Normalize()
        If otsw Then
            Me.FormBorderStyle = FormBorderStyle.Sizable
        Else
            Me.FormBorderStyle = FormBorderStyle.None
        End If
        Dim sLOC As Point
        sLOC.X = CInt(settei(0))
        sLOC.Y = CInt(settei(1))
        Me.Location = sLOC
        Me.Width = CInt(settei(2))
        Me.Height = CInt(settei(3))
        Me.WindowState = FormWindowState.Normal
        OuterFrame10()
        Refresh()
    End Sub

    ''' <summary>
    ''' Records the normal-window bounds without the adjustment settingsOut applies afterwards.
    ''' </summary>
    Private Sub LocationSizeHolder()
        If Me.WindowState = FormWindowState.Normal Then
            settei(0) = Me.Location.X.ToString
            settei(1) = Me.Location.Y.ToString
            settei(2) = Me.Width.ToString
            settei(3) = Me.Height.ToString
        End If
    End Sub

    Private Sub ToolStripMenuItem_Copy_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_Copy.Click
        Clipboard.SetText(CopyText)
    End Sub

    Private Sub ToolStripMenuItem_EXIT_Click(sender As Object, e As System.EventArgs) Handles ToolStripMenuItem_EXIT.Click
        END_PROC()
    End Sub

    ''' <summary>
    ''' Fires both for the button being unchecked and for the one being checked, so one switch runs
    ''' KeiSoKu twice. The tooltip text is read and set back unchanged, then OptionControl runs
    ''' before KeiSoKu.
    ''' </summary>
    Private Sub RadioButtonS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_angle.CheckedChanged, RadioButton_snJP.CheckedChanged, RadioButton_inch5.CheckedChanged, RadioButton_centi.CheckedChanged, RadioButton_pixel.CheckedChanged, RadioButton_snWH.CheckedChanged, RadioButton_snCN.CheckedChanged, RadioButton_inch3.CheckedChanged, RadioButton_inch4.CheckedChanged
        Dim RBS As RadioButton = CType(sender, System.Windows.Forms.RadioButton)
        Dim st As String = ToolTip1.GetToolTip(RBS)
        ToolTip1.SetToolTip(RBS, st)
        RBS.Refresh()
        OptionControl()
        KeiSoKu()
    End Sub

    ''' <summary>
    ''' Keeps the right-hand choice opposite the left one: TR pairs with BL, and BR with TL. Setting
    ''' the left buttons raises RadioButton_Ls_CheckedChanged in turn.
    ''' </summary>
    Private Sub RadioButton_Rs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_TR.CheckedChanged, RadioButton_BR.CheckedChanged
        If Me.RadioButton_TR.Checked = True Then
            Me.RadioButton_BL.Checked = True
        Else
            Me.RadioButton_TL.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the handler above: TL pairs with BR, BL with TR; then the form repaints.
    ''' </summary>
    Private Sub RadioButton_Ls_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_TL.CheckedChanged, RadioButton_BL.CheckedChanged
        If Me.RadioButton_TL.Checked = True Then
            Me.RadioButton_BR.Checked = True
        Else
            Me.RadioButton_TR.Checked = True
        End If
        Refresh()
    End Sub

    ''' <summary>
    ''' Entering the labels, panels or dummy labels recalculates the display.
    ''' </summary>
    Private Sub Form1_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel2.MouseEnter, TableLayoutPanel1.MouseEnter, Label_dummyT.MouseEnter, Label_dummyR.MouseEnter, Label_dummyL.MouseEnter, Label_dummyC.MouseEnter, Label_dummyB.MouseEnter, Label2.MouseEnter, Label1.MouseEnter
        KeiSoKu()
    End Sub

    Private Sub Form1_MouseHover(sender As Object, e As EventArgs) Handles TableLayoutPanel2.MouseHover, TableLayoutPanel1.MouseHover, Label2.MouseHover, Label1.MouseHover
        KeiSoKu()
    End Sub

    ''' <summary>
    ''' Takes plain EventArgs, so it reads no coordinates and sets no grab point; it only
    ''' recalculates.
    ''' </summary>
    Private Sub Form1_MouseDown(sender As Object, e As EventArgs) Handles TableLayoutPanel_Base.MouseDown, TableLayoutPanel_Control.MouseDown, TableLayoutPanel_Settings.MouseDown, TableLayoutPanel2.MouseDown, TableLayoutPanel1.MouseDown, Label2.MouseDown, Label1.MouseDown, Label_dummyC.MouseDown, Label_dummyL.MouseDown, Label_dummyR.MouseDown, Panel_B.MouseDown, Panel_R.MouseDown, Panel_L.MouseDown
        KeiSoKu()
    End Sub

End Class
