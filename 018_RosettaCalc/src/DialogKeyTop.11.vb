' Partial form code for a key-layout dialog with two grids, DataGridViewSC and DataGridViewNB,
' handling clipboard commands, drag and drop, custom tooltips and button colors. Cut, copy and
' paste act on whichever grid Adgv picks. Each edit then copies row 0 of DataGridViewNB, columns 0
' to 9, into TKNM, and most edits then call RePresent. A drag starts in either grid once the
' pointer leaves the system drag rectangle around mouseDownPoint, and it can only be dropped on
' DataGridViewNB. The shared dragging flag decides whether a drag may continue and whether a drop
' is accepted.
Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    Dim colorBtns() As Button

    ''' <summary>
    ''' When DataGridViewNB loses focus, the current cell gets its own selection colors (amber
    ''' background, black text) in its cell style, so those colors stay with that cell from then on.
    ''' The Initialized guard skips this while the form is still being set up.
    ''' </summary>
    Private Sub DataGridViewNB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewNB.Leave
        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim colNo As Integer = dgv.CurrentCellAddress.X
        Dim rowNo As Integer = dgv.CurrentCellAddress.Y
        ' CurrentCellAddress is (-1,-1) when there is no current cell, so nothing is styled then.
        If colNo >= 0 And rowNo >= 0 Then
            dgv(colNo, rowNo).Style.SelectionBackColor = Color.FromArgb(&HFF, &HBE, &H0)
            dgv(colNo, rowNo).Style.SelectionForeColor = Color.Black
        End If
    End Sub

    '文字列のセルを編集中の時、TextBoxを使うようにするメソッド
    Private Sub DataGridViewNB_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridViewNB.EditingControlShowing
        Dim dtb As DataGridViewTextBoxEditingControl
        ' Only text-box editors are recolored; any other editing control leaves the cell style
        ' unchanged.
        dtb = TryCast(e.Control, DataGridViewTextBoxEditingControl)
        If dtb Is Nothing Then
            Exit Sub
        End If
        ' e.CellStyle styles the editing control, so the tomato background shows only while the
        ' cell is being edited.
        e.CellStyle.BackColor = Color.Tomato
    End Sub

    Private Sub ToolStripMenuItemCut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCut.Click
        Proc_AddCut()
    End Sub

    Private Sub ToolStripMenuItemCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy.Click
        Proc_AddCopy()
    End Sub

    Private Sub ToolStripMenuItemPaste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemPaste.Click
        Proc_AddPaste()
    End Sub

    Private Sub Proc_AddCut()
        Dim dgv As DataGridView
        ' Adgv = 1 picks the SC grid; any other value falls back to the NB grid.
        If Adgv = 1 Then
            dgv = DataGridViewSC
        Else
            dgv = DataGridViewNB
        End If
        Dim colNo As Integer = dgv.CurrentCellAddress.X
        Dim rowNo As Integer = dgv.CurrentCellAddress.Y
        Dim dtemp As String
        ' A DBNull cell is skipped entirely: nothing goes to the clipboard and the cell is not
        ' cleared.
        If dgv(colNo, rowNo).Value Is DBNull.Value Then
        Else
            dtemp = dgv(colNo, rowNo).Value.ToString
            ' Clipboard.SetText throws on an empty string, so an empty cell is cleared without
            ' touching the clipboard.
            If dtemp <> "" Then Clipboard.SetText(dtemp)
            dgv(colNo, rowNo).Value = ""     ' an empty label: the TKNM copy below takes no DBNull
        End If

        ' TKNM is rebuilt from NB row 0 even when the SC grid was edited, so NB must have at least
        ' ten columns.
        For i As Integer = 0 To 9
            TKNM(i) = DataGridViewNB(i, 0).Value
        Next
        ' RePresent runs after TKNM is refreshed, so it sees the new values.
        Call RePresent()
    End Sub

    Private Sub Proc_AddCopy()
        Dim dgv As DataGridView
        If Adgv = 1 Then
            dgv = DataGridViewSC
        Else
            dgv = DataGridViewNB
        End If
        Dim colNo As Integer = dgv.CurrentCellAddress.X
        Dim rowNo As Integer = dgv.CurrentCellAddress.Y
        Dim dtemp As String
        If dgv(colNo, rowNo).Value Is DBNull.Value Then
        Else
            dtemp = dgv(colNo, rowNo).Value.ToString
            ' Copy leaves the cell as it is; the empty-string check again avoids the exception
            ' from SetText.
            If dtemp <> "" Then Clipboard.SetText(dtemp)
        End If

        For i As Integer = 0 To 9
            TKNM(i) = DataGridViewNB(i, 0).Value
        Next
        ' Copy clears the SC selection instead of calling RePresent, because no cell value
        ' changed.
        DataGridViewSC.ClearSelection()
    End Sub

    Private Sub Proc_AddPaste()
        Dim dgv As DataGridView
        If Adgv = 1 Then
            dgv = DataGridViewSC
        Else
            dgv = DataGridViewNB
        End If
        Dim colNo As Integer = dgv.CurrentCellAddress.X
        Dim rowNo As Integer = dgv.CurrentCellAddress.Y
        Dim dtemp As String = ""
        Try
            ' GetText can throw, for example when another process holds the clipboard; the error
            ' message tells the user that pasting failed, and nothing is changed.
            dtemp = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show("貼り付けに失敗しました。", "RosettaCalc", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' If the clipboard held no text, the cell is overwritten with an
        ' empty string.
        dgv(colNo, rowNo).Value = dtemp
        ' The pasted value reaches TKNM only through this copy of NB row 0.
        For i As Integer = 0 To 9
            TKNM(i) = DataGridViewNB(i, 0).Value
        Next
        Call RePresent()
    End Sub

#Region "ドラッグ＆ドロップ"

    Private Sub DataGridViewSC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewSC.MouseDown
        ' Pressing on the SC grid unchecks CheckBoxBaseFont, whose handler then exits early, and
        ' switches the mode to RadioButtonSelect.
        Me.CheckBoxBaseFont.Checked = False
        Me.RadioButtonSelect.Checked = True
    End Sub

    Private Sub DataGridViewNB_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewNB.MouseDown
        Me.CheckBoxBaseFont.Checked = False
        ' Pressing on the NB grid switches the mode to RadioButtonInput instead.
        Me.RadioButtonInput.Checked = True
    End Sub

    Private Sub DataGridViewSC_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSC.CellMouseUp
        '上でマウスのボタンが離された時
        mouseDownPoint = Point.Empty
    End Sub

    ''' <summary>
    ''' Clearing mouseDownPoint on release stops MouseMove from treating later movement as a drag.
    ''' </summary>
    Private Sub DataGridViewNB_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewNB.CellMouseUp
        '上でマウスのボタンが離された時
        mouseDownPoint = Point.Empty
    End Sub

    ''' <summary>
    ''' Rectangle.Contains includes the left edge and excludes the right one. With a 4x4 DragSize
    ''' and a press at (100,50), the box covers x 98 to 101, so a move to (102,50) starts the drag.
    ''' </summary>
    Private Sub DataGridViewSC_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewSC.MouseMove
        'マウスが動いた時
        'マウスのボタンが押されているか調べる
        If Not mouseDownPoint.IsEmpty Then
            'ドラッグ開始の上を押してから少々の遊びがあり、遊びを超えている時にドラッグ開始とする心理的な手法
            Dim ma As New Rectangle(CInt(mouseDownPoint.X - SystemInformation.DragSize.Width / 2),
                 CInt(mouseDownPoint.Y - SystemInformation.DragSize.Height / 2),
                 SystemInformation.DragSize.Width,
                 SystemInformation.DragSize.Height)
            '遊びを超えた時
            If Not ma.Contains(e.X, e.Y) Then
                'ドラッグ開始に相当する動作
                If e.Button = MouseButtons.Left AndAlso (dragR >= 0 And dragC >= 0) Then
                    'ドラッグアンドドロップを開始する
                    Me.DataGridViewSC.DoDragDrop(Me.DataGridViewSC.CurrentCell.Value, DragDropEffects.All)
                    ' DoDragDrop blocks until the drop or cancel has been handled, so this
                    ' assignment runs only after the drag operation has finished.
                    dragging = True
                End If
                'フラグをクリアする
                mouseDownPoint = Point.Empty
            End If
        End If
    End Sub

    Private Sub DataGridViewNB_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewNB.MouseMove
        'マウスが動いた時
        'マウスのボタンが押されているか調べる
        If Not mouseDownPoint.IsEmpty Then
            'ドラッグ開始の上を押してから少々の遊びがあり、遊びを超えている時にドラッグ開始とする心理的な手法
            Dim ma As New Rectangle(CInt(mouseDownPoint.X - SystemInformation.DragSize.Width / 2),
                 CInt(mouseDownPoint.Y - SystemInformation.DragSize.Height / 2),
                 SystemInformation.DragSize.Width,
                 SystemInformation.DragSize.Height)
            '遊びを超えた時
            If Not ma.Contains(e.X, e.Y) Then
                'ドラッグ開始に相当する動作
                If e.Button = MouseButtons.Left AndAlso (dragR >= 0 And dragC >= 0) Then
                    'ドラッグアンドドロップを開始する
                    Me.DataGridViewNB.DoDragDrop(Me.DataGridViewNB.CurrentCell.Value, DragDropEffects.All)
                    ' mouseDownPoint is cleared next whether or not a drag began, so one press
                    ' gives at most one drag attempt.
                    dragging = True
                End If
                'フラグをクリアする
                mouseDownPoint = Point.Empty
            End If
        End If
    End Sub


    ''' <summary>
    ''' Only string data gets the Copy effect; for anything else the effect stays None and the grid
    ''' refuses the drop.
    ''' </summary>
    Private Sub DataGridViewNB_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles DataGridViewNB.DragEnter
        'コントロール内にドラッグされたとき実行される
        '許可する場合、ドラッグするコントロールのAllowDropプロパティをTrueにする必要がある
        If (e.Data.GetDataPresent(DataFormats.StringFormat)) Then e.Effect = DragDropEffects.Copy
    End Sub


    Private Sub DataGridViewNB_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles DataGridViewNB.DragDrop
        ' Drops arriving while dragging is False are ignored, so the drop depends on the shared
        ' flag still being set.
        If dragging = False Then Exit Sub
        If (e.Data.GetDataPresent(GetType(String))) AndAlso e.Effect <> DragDropEffects.None Then
            Dim linkText As String = CStr(e.Data.GetData(GetType(String)))
            If linkText Is DBNull.Value Then
            ElseIf linkText <> "" Then
                Dim c As Integer
                Dim DstR As Integer
                With DataGridViewNB
                    ' The drop coordinates are in screen space and must be converted to client
                    ' space before HitTest; HitTest returns -1 indices when the point is not over
                    ' a cell.
                    Dim dgvp As Point = .PointToClient(New Point(e.X, e.Y))
                    c = DataGridViewNB.HitTest(dgvp.X, dgvp.Y).ColumnIndex
                    DstR = DataGridViewNB.HitTest(dgvp.X, dgvp.Y).RowIndex
                End With
                ' Whatever row is hit, only row 0 of the hit column is written.
                If dragR >= 0 And dragC >= 0 And DstR >= 0 And c >= 0 Then
                    If DataGridViewNB(c, 0).Value Is DBNull.Value Then
                        DataGridViewNB(c, 0).Value = linkText
                    ElseIf DataGridViewNB(c, 0).Value = "" Then
                        DataGridViewNB(c, 0).Value = linkText
                    Else
                        ' With which False, the text simply overwrites the occupied cell. With
                        ' which True, the cells between the source and target columns are shifted
                        ' and the text is inserted at the target.
                        If which = False Then
                            DataGridViewNB(c, 0).Value = linkText
                        Else
                            Select Case True
                                Case dragC = c
                                ' For dragC=2 and c=5, columns 3, 4 and 5 move left into 2, 3 and
                                ' 4, and then column 5 receives the text.
                                Case dragC < c
                                    For i As Integer = dragC To c - 1
                                        DataGridViewNB(i, 0).Value = DataGridViewNB(i + 1, 0).Value
                                    Next
                                    DataGridViewNB(c, 0).Value = linkText
                                Case dragC > c
                                    ' For dragC=5 and c=2, the loop runs i = 4, 3, 2, copying 4→5,
                                    ' 3→4 and 2→3. Going downward copies each value before it is
                                    ' overwritten.
                                    For i As Integer = dragC - 1 To c Step -1
                                        DataGridViewNB(i + 1, 0).Value = DataGridViewNB(i, 0).Value
                                    Next
                                    DataGridViewNB(c, 0).Value = linkText
                            End Select
                        End If
                    End If
                    DataGridViewNB.CurrentCell = DataGridViewNB(c, 0)
                    ' Setting the effect to None and clearing dragging ends this drag before TKNM
                    ' is refreshed and the display is redrawn.
                    e.Effect = DragDropEffects.None
                    dragging = False
                    For i As Integer = 0 To 9
                        TKNM(i) = DataGridViewNB(i, 0).Value
                    Next
                    RePresent()
                End If
            End If
        End If
    End Sub


    Private Sub DataGridViewSC_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles DataGridViewSC.QueryContinueDrag
        'マウスの右ボタンが押されているか調べる
        If (e.KeyState And 2) = 2 Then
            dragging = False
        End If

        'ドラッグ中止かどうか調べる
        If dragging = False Then
            'ドラッグを中止する
            e.Action = DragAction.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Same rule for drags started from NB; any drag continues only while dragging stays True.
    ''' </summary>
    Private Sub DataGridViewNB_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles DataGridViewNB.QueryContinueDrag
        'マウスの右ボタンが押されているか調べる
        If (e.KeyState And 2) = 2 Then
            dragging = False
        End If

        'ドラッグ中止かどうか調べる
        If dragging = False Then
            'ドラッグを中止する
            e.Action = DragAction.Cancel
        End If
    End Sub

#End Region

#Region "ToolTip関係"
    ''' <summary>
    ''' Checked uses only the standard ToolTip components. Indeterminate replaces each standard
    ''' tooltip with its custom popup form only when that text is non-empty. Unchecked switches both
    ''' standard tooltips off and shows no popup.
    ''' </summary>
    Private Sub DialogToolTipShow(ByVal ToolTipText1 As String, ByVal ToolTipText2 As String, ByVal ToolTipTag As String)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Indeterminate
                If ToolTipText1 = "" Then
                    ToolTip1.Active = True
                Else
                    ToolTip1.Active = False
                    DialogToolTip1Show(ToolTipText1, ToolTipTag)
                End If
                If ToolTipText2 = "" Then
                    ToolTip2.Active = True
                Else
                    ToolTip2.Active = False
                    DialogToolTip2Show(ToolTipText2)
                End If
            Case CheckState.Unchecked
                ToolTip1.Active = False
                ToolTip2.Active = False
        End Select
    End Sub

    ''' <summary>
    ''' Popup 1 takes ToolTip1's colors and ToolTipFont and appears 20 pixels below the pointer.
    ''' Me.Select returns focus to this dialog, so the popup does not keep it.
    ''' </summary>
    Private Sub DialogToolTip1Show(ByVal ToolTipText1 As String, ByVal ToolTipTag As String)
        If ToolTipText1 = "" Then Exit Sub
        DialogToolTip1.Close()
        DialogToolTip1.Dispose()
        DialogToolTip1.Visible = False
        DialogToolTip1.Label1.BackColor = ToolTip1.BackColor
        DialogToolTip1.Label1.ForeColor = ToolTip1.ForeColor
        DialogToolTip1.Label1.Font = ToolTipFont
        DialogToolTip1.Label1.Text = ToolTipText1
        DialogToolTip1.Label1.Tag = ToolTipTag
        DialogToolTip1.Location = New Point(MousePosition.X, MousePosition.Y + 20)
        DialogToolTip1.Visible = True
        DialogToolTip1.Show()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Popup 2 goes above the pointer when it fits, tagged HIGH; otherwise it goes below, tagged
    ''' LOW. With height 40, a pointer at y=300 puts it at y=255, and a pointer at y=30 puts it at
    ''' y=50.
    ''' </summary>
    Private Sub DialogToolTip2Show(ByVal ToolTipText2 As String)
        If ToolTipText2 = "" Then Exit Sub
        DialogToolTip2.Close()
        DialogToolTip2.Dispose()
        DialogToolTip2.Visible = False
        DialogToolTip2.Label1.Text = ToolTipText2
        If MousePosition.Y - DialogToolTip2.Height >= 0 Then
            DialogToolTip2.Label1.Tag = "HIGH"
            DialogToolTip2.Location = New Point(
                    MousePosition.X - 15, MousePosition.Y - DialogToolTip2.Height - 5)
        Else
            DialogToolTip2.Label1.Tag = "LOW"
            DialogToolTip2.Location = New Point(MousePosition.X - 15, MousePosition.Y + 15 + 5)
        End If
        DialogToolTip2.Visible = True
        DialogToolTip2.Show()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Both custom popups are closed. The standard tooltips are turned back on for Checked and
    ''' Indeterminate and kept off for Unchecked.
    ''' </summary>
    Private Sub DialogToolTipHide()
        DialogToolTip1.Close()
        DialogToolTip1.Dispose()
        DialogToolTip2.Close()
        DialogToolTip2.Dispose()
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Indeterminate
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Unchecked
                ToolTip1.Active = False
                ToolTip2.Active = False
        End Select
    End Sub
#End Region

#Region "ボタン色関係"
    ''' <summary>
    ''' Each channel of the frame color is lightened by 50*(1 - c/255): 0 becomes 50, 128 becomes
    ''' 153, and 255 stays 255. colorBtns must be filled before this is called.
    ''' </summary>
    Private Sub ColorButtonsSet()
        TableLayoutPanel_dentakuKeys.BackColor = Dialog2.TableLayoutPanelImitateBase.BackColor
        Dim col As Color = Dialog2.TableLayoutPanelImitateFlame.BackColor
        Dim BTNColor As Color
        Dim c() As Integer = {col.R, col.G, col.B}
        For i As Integer = 0 To c.Length - 1
            c(i) = CInt(c(i) + 50 * (1 - c(i) / 255))
            If c(i) > 255 Then c(i) = 255
        Next
        BTNColor = Color.FromArgb(c(0), c(1), c(2))
        For i As Integer = 0 To colorBtns.Length - 1
            colorBtns(i).BackColor = BTNColor
        Next
    End Sub
#End Region


    ''' <summary>
    ''' Both the button being unchecked and the one being checked raise CheckedChanged. The Checked
    ''' test keeps only the newly selected button, whose text becomes the label of ExButtonL_BS.
    ''' </summary>
    Private Sub RBExBSs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBExBS0.CheckedChanged, RBExBS1.CheckedChanged, RBExBS2.CheckedChanged
        If Initialized = False Then Exit Sub
        Dim RB As RadioButton = DirectCast(sender, RadioButton)
        If RB.Checked = False Then Exit Sub
        Me.ExButtonL_BS.Text = RB.Text
    End Sub

    ''' <summary>
    ''' Same pattern for the three CL radio buttons, which set the label of ExButtonL_C.
    ''' </summary>
    Private Sub RBExCLs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBExCL0.CheckedChanged, RBExCL1.CheckedChanged, RBExCL2.CheckedChanged
        If Initialized = False Then Exit Sub
        Dim RB As RadioButton = DirectCast(sender, RadioButton)
        If RB.Checked = False Then Exit Sub
        Me.ExButtonL_C.Text = RB.Text
    End Sub

    ''' <summary>
    ''' Same pattern for the three CA radio buttons, which set the label of ExButtonL_AC.
    ''' </summary>
    Private Sub RBExCAs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBExCA0.CheckedChanged, RBExCA1.CheckedChanged, RBExCA2.CheckedChanged
        If Initialized = False Then Exit Sub
        Dim RB As RadioButton = DirectCast(sender, RadioButton)
        If RB.Checked = False Then Exit Sub
        Me.ExButtonL_AC.Text = RB.Text
    End Sub

    ''' <summary>
    ''' When checked, the first ListBox1 entry equal to ExButtonL_AC's font name is selected; with
    ''' no match, the selection stays as it was. Unchecking does nothing.
    ''' </summary>
    Private Sub CheckBoxBaseFont_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBaseFont.CheckedChanged
        Dim CB As CheckBox = DirectCast(sender, CheckBox)
        If CB.Checked = False Then Exit Sub
        Dim base_fn As String = Me.ExButtonL_AC.Font.Name
        For i As Integer = 0 To Me.ListBox1.Items.Count - 1
            If Me.ListBox1.Items(i) = base_fn Then
                Me.ListBox1.SelectedIndex = i
                Exit For
            End If
        Next
    End Sub

End Class
