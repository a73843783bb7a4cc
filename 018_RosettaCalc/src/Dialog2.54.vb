' Event handlers for a settings dialog. They cover drag-and-drop of text cell values within and
' between DataGridView2 and DataGridView3, hover help for most controls, a cursor-polling timer
' and a colour-theme preview. A drop counts only while the shared flag dragging is True; dragR and
' dragC hold the source cell, and which records the source grid (False for DataGridView2, True for
' DataGridView3). Each grid's DragDrop finds the target cell and passes it to its own DropProc,
' which confirms overwrites, writes the value and, for a move, clears the source. Hover help goes
' through DialogToolTipShow and DialogToolTipHide, and Timer2 runs only while the dialog is
' active.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only data readable as text gets an effect; anything else keeps the default None, so the
    ''' cursor shows a refusal and no DragDrop is raised for it. Copy is the only effect offered,
    ''' and the drop handler accepts any effect other than None.
    ''' </summary>
    Private Sub DataGridView2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragEnter
        If e.Data.GetDataPresent(DataFormats.StringFormat) Then

            ' コピーでもない、移動でもない場合は受け入れない。
            e.Effect = DragDropEffects.Copy

        End If
    End Sub
    ''' <summary>
    ''' Same acceptance rule for DataGridView3: text gets Copy, anything else is refused.
    ''' </summary>
    Private Sub DataGridView3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView3.DragEnter
        If e.Data.GetDataPresent(DataFormats.StringFormat) Then

            ' コピーでもない、移動でもない場合は受け入れない。
            e.Effect = DragDropEffects.Copy

        End If
    End Sub
    ''' <summary>
    ''' Handles a text drop on DataGridView2: reads the dragged string, finds the cell under the
    ''' drop point and passes that cell to dgv2_DropProc when it lies in an accepted column.
    ''' </summary>
    Private Sub DataGridView2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragDrop

        ' dragging is cleared by QueryContinueDrag, by a refused overwrite and by any column width
        ' change in DataGridView3; once False, a late DragDrop does nothing.
        If dragging = False Then Exit Sub

        If e.Data.GetDataPresent(GetType(System.String)) = True Then
            If e.Effect <> DragDropEffects.None Then
                ' The string is read before e.Effect is reset to None, so DoDragDrop reports None
                ' to the drag source; any clearing of the source cell happens in the DropProc, not
                ' at the source.
                Dim dgvCellValue As String = CStr(e.Data.GetData(GetType(System.String)))

                e.Effect = DragDropEffects.None
                If dgvCellValue Is DBNull.Value Then
                    Exit Sub
                Else
                    ' An empty string is dropped silently and the target keeps its value.
                    If dgvCellValue = "" Then

                    Else
                        ' e.X and e.Y are screen coordinates, so they are converted to the grid's
                        ' client coordinates before hit testing.
                        Dim PtOnClient As Point = DataGridView2.PointToClient(New Point(e.X, e.Y))

                        ' HitTest gives -1 for the column or row when the point is on a header or
                        ' outside the cells, and the range check below rejects -1.
                        Dim dropC As Integer = DataGridView2.HitTest(PtOnClient.X, PtOnClient.Y).ColumnIndex
                        Dim dropR As Integer = DataGridView2.HitTest(PtOnClient.X, PtOnClient.Y).RowIndex


                        ' Only columns 1 to 4 of DataGridView2 accept a drop: a drop on column 0
                        ' or on column 5 is ignored. dragR and dragC must also hold a real source
                        ' cell, not -1.
                        If dragR >= 0 And dragC >= 0 And dropR >= 0 And dropC > 0 And dropC < 5 Then
                            ' which = False marks a drag that began in this grid, so a drop back
                            ' onto its own source cell does nothing. A drag from DataGridView3
                            ' landing on the same coordinates here still counts as a drop.
                            If which = False And dragC = dropC And dragR = dropR Then
                                Exit Sub
                            End If
                            Dim ModKeys As Boolean = False

                            ' ModKeys is False only when the drop's key state equals
                            ' Control.ModifierKeys. For a drag that began in this grid,
                            ' dgv2_DropProc treats False as a move and True as a copy.
                            If e.KeyState = Control.ModifierKeys Then
                                ModKeys = False
                            Else
                                ModKeys = True
                            End If

                            ' The DropProc gets the target cell, the move/copy flag and the text;
                            ' it reads the source position from dragR and dragC.
                            Call dgv2_DropProc(dropC, dropR, ModKeys, dgvCellValue)
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the DataGridView2 drop handler for DataGridView3. It differs in the column range
    ''' it accepts and in which value of which marks the same grid.
    ''' </summary>
    Private Sub DataGridView3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView3.DragDrop

        If dragging = False Then Exit Sub

        If e.Data.GetDataPresent(GetType(System.String)) = True Then
            If e.Effect <> DragDropEffects.None Then
                ' As for DataGridView2, the effect is set to None after reading, so the source
                ' side is told nothing was moved.
                Dim dgvCellValue As String = CStr(e.Data.GetData(GetType(System.String)))

                e.Effect = DragDropEffects.None
                If dgvCellValue Is DBNull.Value Then
                    Exit Sub
                Else
                    If dgvCellValue = "" Then

                    Else
                        ' Screen drop point converted to DataGridView3 client coordinates for
                        ' HitTest.
                        Dim PtOnClient As Point = DataGridView3.PointToClient(New Point(e.X, e.Y))

                        Dim dropC As Integer = DataGridView3.HitTest(PtOnClient.X, PtOnClient.Y).ColumnIndex
                        Dim dropR As Integer = DataGridView3.HitTest(PtOnClient.X, PtOnClient.Y).RowIndex

                        ' No upper column bound applies here: any column from 0 up is accepted.
                        ' Only -1 from HitTest or an unset source cell rejects the drop.
                        If dragR >= 0 And dragC >= 0 And dropR >= 0 And dropC >= 0 Then
                            ' which = True marks a drag from DataGridView3, so dropping onto the
                            ' source cell itself does nothing.
                            If which = True And dragC = dropC And dragR = dropR Then
                                Exit Sub
                            End If
                            Dim ModKeys As Boolean = False

                            ' Same move/copy decision as in DataGridView2_DragDrop.
                            If e.KeyState = Control.ModifierKeys Then
                                ModKeys = False
                            Else
                                ModKeys = True
                            End If

                            Call dgv3_DropProc(dropC, dropR, ModKeys, dgvCellValue)
                        End If

                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Writes dgvCellValue into DataGridView2 at (dropC, dropR). A target holding DBNull or an
    ''' empty string is overwritten without asking. Any other content needs a Yes in a confirmation
    ''' box that says move or copy. A move within this grid then clears the source cell, and the
    ''' current cell follows the target.
    ''' </summary>
    Private Sub dgv2_DropProc(ByVal dropC As Integer, ByVal dropR As Integer, ByVal ModKeys As Boolean, ByVal dgvCellValue As String)
        If DataGridView2.Item(dropC, dropR).Value Is DBNull.Value Then
        Else
            If DataGridView2.Item(dropC, dropR).Value = "" Then
            Else
                Dim ret As DialogResult
                ' The move wording appears only when ModKeys is False and the drag began in this
                ' grid; a drag from DataGridView3 is always worded, and handled, as a copy here.
                If ModKeys = False And which = False Then
                    ret = MessageBox.Show("既に入っている内容を、移動により書き換えようとしています。" & vbCrLf & _
                                          "この操作は元に戻せません。" & vbCrLf & _
                                          "変更してよろしいですか？", _
                                          "ドラッグ＆ドロップ・書き換えの確認", _
                                          MessageBoxButtons.YesNo, MessageBoxIcon.Warning _
                                          )
                Else
                    ret = MessageBox.Show("既に入っている内容を、コピーにより書き換えようとしています。" & vbCrLf & _
                                          "この操作は元に戻せません。" & vbCrLf & _
                                          "変更してよろしいですか？", _
                                          "ドラッグ＆ドロップ・書き換えの確認", _
                                          MessageBoxButtons.YesNo, MessageBoxIcon.Warning _
                                          )
                End If

                ' Answering No clears dragging and returns before anything is written, so both
                ' cells keep their values.
                If ret = System.Windows.Forms.DialogResult.No Then
                    dragging = False
                    Exit Sub
                End If
            End If
        End If

        DataGridView2.Item(dropC, dropR).Value = dgvCellValue

        ' And binds tighter than AndAlso, so the column bounds apply together with which = False.
        ' For example, a move from column 2 to column 3 empties column 2, while a move from column
        ' 0 leaves the source in place as a copy would.
        If ModKeys = False AndAlso which = False And dragC > 0 And dragC < 5 Then
            DataGridView2.Item(dragC, dragR).Value = DBNull.Value
        End If

        ' for Update
        DataGridView2.CurrentCell = DataGridView2(dropC, dropR)

    End Sub   ' Ctrl が押されていたら、コピー。
    ''' <summary>
    ''' Counterpart of dgv2_DropProc for DataGridView3. It uses the same empty-or-confirm rule, but
    ''' a move clears the source in any column, and the columns are resized afterwards to fit the
    ''' new text.
    ''' </summary>
    Private Sub dgv3_DropProc(ByVal dropC As Integer, ByVal dropR As Integer, ByVal ModKeys As Boolean, ByVal dgvCellValue As String)
        If DataGridView3.Item(dropC, dropR).Value Is DBNull.Value Then

        Else
            If DataGridView3.Item(dropC, dropR).Value = "" Then

            Else
                Dim ret As DialogResult
                ' Move wording only for a drag that began in this grid (which = True) with ModKeys
                ' False.
                If ModKeys = False And which = True Then
                    ret = MessageBox.Show("既に入っている内容を、移動により書き換えようとしています。" & vbCrLf & _
                                          "この操作は元に戻せません。" & vbCrLf & _
                                          "変更してよろしいですか？", _
                                          "ドラッグ＆ドロップ・書き換えの確認", _
                                          MessageBoxButtons.YesNo, MessageBoxIcon.Warning _
                                          )
                Else
                    ret = MessageBox.Show("既に入っている内容を、コピーにより書き換えようとしています。" & vbCrLf & _
                                          "この操作は元に戻せません。" & vbCrLf & _
                                          "変更してよろしいですか？", _
                                          "ドラッグ＆ドロップ・書き換えの確認", _
                                          MessageBoxButtons.YesNo, MessageBoxIcon.Warning _
                                          )
                End If

                ' As in dgv2_DropProc, No abandons the whole drop and ends the drag state.
                If ret = System.Windows.Forms.DialogResult.No Then
                    dragging = False
                    Exit Sub
                End If
            End If
        End If

        DataGridView3.Item(dropC, dropR).Value = dgvCellValue

        ' The source is cleared for every move inside DataGridView3, with no column limits.
        If ModKeys = False AndAlso which = True Then
            DataGridView3.Item(dragC, dragR).Value = DBNull.Value
        End If

        ' for Update
        DataGridView3.CurrentCell = DataGridView3(dropC, dropR)

        ' Resizing raises ColumnWidthChanged whenever a width actually changes, and that handler
        ' clears dragging, so a drop that widens a column also ends the drag state.
        DataGridView3.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub

    ''' <summary>
    ''' Raised on the grid where the drag started, repeatedly while the drag runs; it decides
    ''' whether the drag continues.
    ''' </summary>
    Private Sub DataGridView2_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles DataGridView2.QueryContinueDrag
        ' Bit value 2 of KeyState is the right mouse button, so pressing it during a drag clears
        ' dragging and the drag is cancelled below.
        If (CInt(e.KeyState) And 2) = 2 Then
            dragging = False
        End If
        ' QueryContinueDrag 内で dragging を False にされたら、
        ' DragDrop イベントハンドラーが呼ばれても無視。
        If dragging = False Then
            e.Action = DragAction.Cancel
        End If

    End Sub
    ''' <summary>
    ''' Same cancel rule for drags that start from DataGridView3.
    ''' </summary>
    Private Sub DataGridView3_QueryContinueDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles DataGridView3.QueryContinueDrag
        ' Right mouse button (bit value 2) pressed during the drag clears dragging.
        If (CInt(e.KeyState) And 2) = 2 Then
            dragging = False
        End If
        ' QueryContinueDrag 内で dragging を False にされたら、
        ' DragDrop イベントハンドラーが呼ばれても無視。
        If dragging = False Then
            e.Action = DragAction.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Any width change in DataGridView3, from the user or from AutoResizeColumns in dgv3_DropProc,
    ''' clears dragging, so a drag in progress is cancelled at its next QueryContinueDrag.
    ''' </summary>
    Private Sub DataGridView3_ColumnWidthChanged(sender As System.Object, e As System.Windows.Forms.DataGridViewColumnEventArgs) Handles DataGridView3.ColumnWidthChanged
        dragging = False
    End Sub

    ''' <summary>
    ''' Resting the pointer on a font combo box gives it focus without a click; the same applies to
    ''' the two handlers below.
    ''' </summary>
    Private Sub ComboBoxSyoGengoFont_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSyoGengoFont.MouseHover
        ComboBoxSyoGengoFont.Select()
    End Sub
    Private Sub ComboBoxUserAddFont_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxUserAddFont.MouseHover
        ComboBoxUserAddFont.Select()
    End Sub
    Private Sub ComboBoxUserDicFont_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxUserDicFont.MouseHover
        ComboBoxUserDicFont.Select()
    End Sub


    ''' <summary>
    ''' Opens the drop-down list as soon as a combo-box cell is entered, but only while dgvcbx holds
    ''' no editing control.
    ''' </summary>
    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        Dim DGV As DataGridView = CType(sender, DataGridView)
        If dgvcbx Is Nothing Then
            ' Columns are matched by name, "符号", "位置" or "あき"; a column with one of these names
            ' that is not a DataGridViewComboBoxColumn gets nothing.
            If DGV.Columns(e.ColumnIndex).Name = "符号" Then
                If TypeOf DGV.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    ' F4 is the key that opens a DataGridView combo box's list; SendKeys sends it
                    ' to the active window, which is this dialog's grid at that moment.
                    SendKeys.Send("{F4}")
                End If
            End If
            If DGV.Columns(e.ColumnIndex).Name = "位置" Then
                If TypeOf DGV.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If DGV.Columns(e.ColumnIndex).Name = "あき" Then
                If TypeOf DGV.Columns(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' One-shot: the first tick starts editing DataGridView3's current cell with its text selected,
    ''' then the timer stops until started again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        DataGridView3.BeginEdit(True)
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Polls the screen cursor while the dialog is active. On the tabs with numeric up-down boxes
    ''' it shows a box's help once each time the cursor enters that box.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim pos As System.Drawing.Point
        pos = System.Windows.Forms.Cursor.Position

        ' The dialog's bounds in screen coordinates, comparable with Cursor.Position.
        Dim winR As New System.Drawing.Rectangle(Me.Location, Me.Size)
        ' Activating Form1 deactivates this dialog, and Dialog2_Deactivate then stops Timer2, so
        ' polling pauses until the dialog is activated again.
        If winR.Contains(pos) = True Then
            Me.Activate()
        Else
            Form1.Activate()
        End If

        With TabControl1
            ' Only tab indices 0 and 5 have boxes to watch; on any other tab the tick does nothing
            ' further.
            Select Case .SelectedIndex
                Case = 0 ' 基本設定
                    ' Each rectangle starts at the box's client origin converted to screen
                    ' coordinates and has the box's overall Size.
                    Dim rect1 As New Rectangle(Me.NumUDdecimal.PointToScreen(NumUDdecimal.ClientRectangle.Location), _
                                               Me.NumUDdecimal.Size)
                    Dim rect2 As New Rectangle(Me.NumUDtax.PointToScreen(NumUDtax.ClientRectangle.Location), _
                                               Me.NumUDtax.Size)

                    ' NUDTT(0) and NUDTT(1) make the help edge-triggered: it is shown when the
                    ' cursor first enters the box, and the flag resets when the cursor leaves, so
                    ' hovering does not reshow it on every tick.
                    If rect1.Contains(pos) Then
                        If NUDTT(0) = False Then
                            NUDTT(0) = True
                            NumUDdecimal_ToolTipShow()
                        End If
                    Else
                        If NUDTT(0) = True Then
                            NUDTT(0) = False
                        End If
                    End If

                    ' Same edge-triggered rule for NumUDtax with flag NUDTT(1).
                    If rect2.Contains(pos) Then
                        If NUDTT(1) = False Then
                            NUDTT(1) = True
                            NumUDtax_ToolTipShow()
                        End If
                    Else
                        If NUDTT(1) = True Then
                            NUDTT(1) = False
                        End If
                    End If

                ' Flags 2 to 6 belong to the five radix boxes, passed to NumUpDnRadix_ToolTipShow
                ' as indices 0 to 4. Flags 7 and 8 belong to NumUpDnRdix and NumUpDnCmpl, passed
                ' to NumUpDnKetaSuu_ToolTipShow as 0 and 1.
                Case = 5
                    Dim rectR0 As New System.Drawing.Rectangle(Me.NumUpDnRadix1.PointToScreen(NumUpDnRadix1.ClientRectangle.Location), Me.NumUpDnRadix1.Size)
                    Dim rectR1 As New System.Drawing.Rectangle(Me.NumUpDnRadix2.PointToScreen(NumUpDnRadix2.ClientRectangle.Location), Me.NumUpDnRadix2.Size)
                    Dim rectR2 As New System.Drawing.Rectangle(Me.NumUpDnRadix3.PointToScreen(NumUpDnRadix3.ClientRectangle.Location), Me.NumUpDnRadix3.Size)
                    Dim rectR3 As New System.Drawing.Rectangle(Me.NumUpDnRadix4.PointToScreen(NumUpDnRadix4.ClientRectangle.Location), Me.NumUpDnRadix4.Size)
                    Dim rectR4 As New System.Drawing.Rectangle(Me.NumUpDnRadix5.PointToScreen(NumUpDnRadix5.ClientRectangle.Location), Me.NumUpDnRadix5.Size)
                    ' For example, entering NumUpDnRadix1 sets NUDTT(2) and shows help index 0;
                    ' leaving it clears NUDTT(2) so the next entry shows it again.
                    If rectR0.Contains(pos) = True Then
                        If NUDTT(2) = False Then
                            NUDTT(2) = True
                            NumUpDnRadix_ToolTipShow(0)
                        End If
                    Else
                        If NUDTT(2) = True Then
                            NUDTT(2) = False
                        End If
                    End If
                    If rectR1.Contains(pos) = True Then
                        If NUDTT(3) = False Then
                            NUDTT(3) = True
                            NumUpDnRadix_ToolTipShow(1)
                        End If
                    Else
                        If NUDTT(3) = True Then
                            NUDTT(3) = False
                        End If
                    End If
                    If rectR2.Contains(pos) = True Then
                        If NUDTT(4) = False Then
                            NUDTT(4) = True
                            NumUpDnRadix_ToolTipShow(2)
                        End If
                    Else
                        If NUDTT(4) = True Then
                            NUDTT(4) = False
                        End If
                    End If
                    If rectR3.Contains(pos) = True Then
                        If NUDTT(5) = False Then
                            NUDTT(5) = True
                            NumUpDnRadix_ToolTipShow(3)
                        End If
                    Else
                        If NUDTT(5) = True Then
                            NUDTT(5) = False
                        End If
                    End If
                    If rectR4.Contains(pos) = True Then
                        If NUDTT(6) = False Then
                            NUDTT(6) = True
                            NumUpDnRadix_ToolTipShow(4)
                        End If
                    Else
                        If NUDTT(6) = True Then
                            NUDTT(6) = False
                        End If
                    End If
                    Dim rectRdx As New System.Drawing.Rectangle(Me.NumUpDnRdix.PointToScreen(NumUpDnRdix.ClientRectangle.Location), Me.NumUpDnRdix.Size)
                    Dim rectCmp As New System.Drawing.Rectangle(Me.NumUpDnCmpl.PointToScreen(NumUpDnCmpl.ClientRectangle.Location), Me.NumUpDnCmpl.Size)
                    ' Same pattern for the last two boxes on this tab, using flags 7 and 8.
                    If rectRdx.Contains(pos) = True Then
                        If NUDTT(7) = False Then
                            NUDTT(7) = True
                            NumUpDnKetaSuu_ToolTipShow(0)
                        End If
                    Else
                        If NUDTT(7) = True Then
                            NUDTT(7) = False
                        End If
                    End If
                    If rectCmp.Contains(pos) = True Then
                        If NUDTT(8) = False Then
                            NUDTT(8) = True
                            NumUpDnKetaSuu_ToolTipShow(1)
                        End If
                    Else
                        If NUDTT(8) = True Then
                            NUDTT(8) = False
                        End If
                    End If
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Polling starts only on activation; Deactivate and Leave stop it.
    ''' </summary>
    Private Sub Dialog2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Timer2.Start()
    End Sub
    ''' <summary>
    ''' Losing activation stops polling and hides DialogAddIn, which is skipped once that form has
    ''' been disposed.
    ''' </summary>
    Private Sub Dialog2_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Timer2.Stop()
        If DialogAddIn.IsDisposed = False Then
            DialogAddIn.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Leave does what Deactivate does and also hides the dialog's own help popup.
    ''' </summary>
    Private Sub Dialog2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Timer2.Stop()
        If DialogAddIn.IsDisposed = False Then
            DialogAddIn.Hide()
        End If
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Applies a preset base and frame colour to the preview panels from the checked colour radio
    ''' button; RBcX takes them from LabelBaseColor and LabelFlameColor instead. CheckedChanged
    ''' fires for both the button being cleared and the one being set, so this can run twice per
    ''' change with the same result.
    ''' </summary>
    Private Sub RBcolors_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RBc0.CheckedChanged, RBc1.CheckedChanged, RBc2.CheckedChanged, RBc3.CheckedChanged, _
                RBc4.CheckedChanged, RBc5.CheckedChanged, RBc6.CheckedChanged, RBc7.CheckedChanged, _
                RBc8.CheckedChanged, RBc9.CheckedChanged, RBcA.CheckedChanged, RBcB.CheckedChanged, _
                RBcX.CheckedChanged
        ' Select Case compares x, which is True, with each Checked value in order, so the first
        ' checked button wins. If none is checked, no colour changes, but ColorButtonsSet still
        ' runs.
        Dim x As Boolean = True
        Select Case x
            Case RBc0.Checked
                TableLayoutPanelImitateBase.BackColor = SystemColors.ControlDarkDark
                TableLayoutPanelImitateFlame.BackColor = Color.Black
            Case RBc1.Checked
                TableLayoutPanelImitateBase.BackColor = Color.LightGray
                TableLayoutPanelImitateFlame.BackColor = Color.DimGray
            Case RBc2.Checked
                TableLayoutPanelImitateBase.BackColor = Color.LightBlue
                TableLayoutPanelImitateFlame.BackColor = Color.DodgerBlue
            Case RBc3.Checked
                TableLayoutPanelImitateBase.BackColor = Color.Pink
                TableLayoutPanelImitateFlame.BackColor = Color.HotPink
            Case RBc4.Checked
                TableLayoutPanelImitateBase.BackColor = Color.YellowGreen
                TableLayoutPanelImitateFlame.BackColor = Color.DarkGreen
            Case RBc5.Checked
                TableLayoutPanelImitateBase.BackColor = Color.Khaki
                TableLayoutPanelImitateFlame.BackColor = Color.Goldenrod
            Case RBc6.Checked
                TableLayoutPanelImitateBase.BackColor = Color.NavajoWhite
                TableLayoutPanelImitateFlame.BackColor = Color.BurlyWood
            Case RBc7.Checked
                TableLayoutPanelImitateBase.BackColor = Color.Orange
                TableLayoutPanelImitateFlame.BackColor = Color.DarkOrange
            Case RBc8.Checked
                TableLayoutPanelImitateBase.BackColor = Color.Plum
                TableLayoutPanelImitateFlame.BackColor = Color.Purple
            Case RBc9.Checked
                TableLayoutPanelImitateBase.BackColor = Color.Peru
                TableLayoutPanelImitateFlame.BackColor = Color.SaddleBrown
            Case RBcA.Checked
                TableLayoutPanelImitateBase.BackColor = Color.DodgerBlue
                TableLayoutPanelImitateFlame.BackColor = Color.Blue
            Case RBcB.Checked
                TableLayoutPanelImitateBase.BackColor = Color.Tomato
                TableLayoutPanelImitateFlame.BackColor = Color.Red
            Case RBcX.Checked
                TableLayoutPanelImitateBase.BackColor = LabelBaseColor.BackColor
                TableLayoutPanelImitateFlame.BackColor = LabelFlameColor.BackColor
        End Select
        ' Setting the frame colour already raises BackColorChanged, which calls ColorButtonsSet
        ' once Initialized is True. This call also covers the time before Initialized and a frame
        ' colour that did not change.
        Call ColorButtonsSet()
    End Sub

    ''' <summary>
    ''' Leaving any of these buttons hides the help popup.
    ''' </summary>
    Private Sub ButtonSettings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ButtonADD.MouseLeave, ButtonAddDeleteAll.MouseLeave, ButtonBinOctHex.MouseLeave, _
                ButtonBrailleAdd1.MouseLeave, ButtonBrailleAdd2.MouseLeave, ButtonBrailleMan1.MouseLeave, _
                ButtonCalcDigitsChange.MouseLeave, _
                ButtonDicDeleteAll.MouseLeave, ButtonDicInitialize.MouseLeave, ButtonDicRecovery.MouseLeave, _
                ButtonHyoujiKirikae.MouseLeave, ButtonKanji.MouseLeave, ButtonKanji1.MouseLeave, ButtonKanji2.MouseLeave, ButtonKanji3.MouseLeave, _
                ButtonKihonSettei.MouseLeave, ButtonMarks.MouseLeave, ButtonMinusReset.MouseLeave, _
                ButtonRadix.MouseLeave, ButtonSyoGengo.MouseLeave, ButtonSyoGengo1.MouseLeave, ButtonSyoGengo2.MouseLeave, ButtonSyoGengo3.MouseLeave, ButtonSyoGengo4.MouseLeave, _
                ButtonUserDic.MouseLeave, ButtonUserDicLineAdd.MouseLeave, ButtonUserDicLineDelete.MouseLeave, _
                BTN3WP2.MouseLeave, BTN3WP3.MouseLeave, ButtonGaijiFont.MouseLeave, BtnKatapayaReset.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Entering shows help built from the control's ToolTip1 text, ToolTip2 text and Tag, then
    ''' moves focus to OK_Button.
    ''' </summary>
    Private Sub ButtonSettings_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ButtonADD.MouseEnter, ButtonAddDeleteAll.MouseEnter, ButtonBinOctHex.MouseEnter, _
                ButtonBrailleAdd1.MouseEnter, ButtonBrailleAdd2.MouseEnter, ButtonBrailleMan1.MouseEnter, _
                ButtonCalcDigitsChange.MouseEnter, _
                ButtonDicDeleteAll.MouseEnter, ButtonDicInitialize.MouseEnter, ButtonDicRecovery.MouseEnter, _
                ButtonHyoujiKirikae.MouseEnter, ButtonKanji.MouseEnter, ButtonKanji1.MouseEnter, ButtonKanji2.MouseEnter, ButtonKanji3.MouseEnter, _
                ButtonKihonSettei.MouseEnter, ButtonMarks.MouseEnter, ButtonMinusReset.MouseEnter, _
                ButtonRadix.MouseEnter, ButtonSyoGengo.MouseEnter, ButtonSyoGengo1.MouseEnter, ButtonSyoGengo2.MouseEnter, ButtonSyoGengo3.MouseEnter, ButtonSyoGengo4.MouseEnter, _
                ButtonUserDic.MouseEnter, ButtonUserDicLineAdd.MouseEnter, ButtonUserDicLineDelete.MouseEnter, _
                BTN3WP2.MouseEnter, BTN3WP3.MouseEnter, ButtonGaijiFont.MouseEnter, BtnKatapayaReset.MouseEnter
        ' sender is typed Object, so sender.tag is resolved late-bound at run time; every Control
        ' has a Tag, which may be Nothing.
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
        With OK_Button
            .Focus()
            .Select()
        End With
    End Sub
    ''' <summary>
    ''' Has no Handles clause, like the MouseEnter variants below, so it runs only for controls
    ''' attached to it with AddHandler.
    ''' </summary>
    Private Sub ButtonSettings_MouseLeave2(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Same help as ButtonSettings_MouseEnter, but focus goes to Panel1 instead of OK_Button.
    ''' </summary>
    Private Sub ButtonSettings_MouseEnter2(ByVal sender As Object, ByVal e As System.EventArgs)
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
        Me.Panel1.Focus()
    End Sub
    ''' <summary>
    ''' The 3, 6 and 8 variants show no help; they only move focus to Panel1, Panel6 or Panel8.
    ''' </summary>
    Private Sub ButtonSettings_MouseEnter3(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Panel1.Focus()
    End Sub
    Private Sub ButtonSettings_MouseEnter6(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Panel6.Focus()
    End Sub
    Private Sub ButtonSettings_MouseEnter8(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Panel8.Focus()
    End Sub

    ''' <summary>
    ''' Radio buttons, including the colour presets, and Button_Meisuu use plain show-on-enter and
    ''' hide-on-leave help with no change of focus.
    ''' </summary>
    Private Sub RadioButtonSettings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RBdc1.MouseLeave, RBdc2.MouseLeave, RBdc3.MouseLeave, RBdcX.MouseLeave, _
                RBs0.MouseLeave, RBs1.MouseLeave, RBky0.MouseLeave, RBky1.MouseLeave, RBky2.MouseLeave, _
                RBkc3.MouseLeave, RBkc4.MouseLeave, RBkc6.MouseLeave, RBkc8.MouseLeave, _
                RBkd0.MouseLeave, RBkd1.MouseLeave, RBkd2.MouseLeave, RBkd3.MouseLeave, _
                RBkd4.MouseLeave, RBkd5.MouseLeave, RBkd6.MouseLeave, RBkd7.MouseLeave, RBkd8.MouseLeave, RBkd9x.MouseLeave, _
                RBc0.MouseLeave, RBc1.MouseLeave, RBc2.MouseLeave, RBc3.MouseLeave, RBc4.MouseLeave, _
                RBc5.MouseLeave, RBc6.MouseLeave, RBc7.MouseLeave, RBc8.MouseLeave, RBc9.MouseLeave, _
                RBcA.MouseLeave, RBcB.MouseLeave, RBcX.MouseLeave, _
                Button_Meisuu.MouseLeave
        Call DialogToolTipHide()
    End Sub
    Private Sub RadioButtonSettings_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles RBdc1.MouseEnter, RBdc2.MouseEnter, RBdc3.MouseEnter, RBdcX.MouseEnter, _
                RBs0.MouseEnter, RBs1.MouseEnter, RBky0.MouseEnter, RBky1.MouseEnter, RBky2.MouseEnter, _
                RBkc3.MouseEnter, RBkc4.MouseEnter, RBkc6.MouseEnter, RBkc8.MouseEnter, _
                RBkd0.MouseEnter, RBkd1.MouseEnter, RBkd2.MouseEnter, RBkd3.MouseEnter, _
                RBkd4.MouseEnter, RBkd5.MouseEnter, RBkd6.MouseEnter, RBkd7.MouseEnter, RBkd8.MouseEnter, RBkd9x.MouseEnter, _
                RBc0.MouseEnter, RBc1.MouseEnter, RBc2.MouseEnter, RBc3.MouseEnter, RBc4.MouseEnter, _
                RBc5.MouseEnter, RBc6.MouseEnter, RBc7.MouseEnter, RBc8.MouseEnter, RBc9.MouseEnter, _
                RBcA.MouseEnter, RBcB.MouseEnter, RBcX.MouseEnter, _
                Button_Meisuu.MouseEnter
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
    End Sub

    ''' <summary>
    ''' Check boxes follow the same hover-help pattern, with no change of focus.
    ''' </summary>
    Private Sub CheckBoxSettings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CheckBoxAllADD1.MouseLeave, _
                CheckBoxHyoujiButton.MouseLeave, _
                CheckBoxAllCHANGE.MouseLeave, _
                CbxBrahmi.MouseLeave, CbxDravidians.MouseLeave, CbxKatapayadi.MouseLeave, _
                CbxLevantines1.MouseLeave, CbxLevantines2.MouseLeave, CbxLevantines3.MouseLeave, _
                CbxMaya20.MouseLeave, CbxMendeCombi.MouseLeave, CbxMendeKikakui.MouseLeave, _
                CbxOldNorthArabian.MouseLeave, CbxOldSouthArabian1.MouseLeave, _
                CbxOldSouthArabian2.MouseLeave, CbxOldSouthArabian3.MouseLeave, _
                CbxOldSouthArabian4.MouseLeave, CbxPahawhHmong.MouseLeave, CbxRoman2.MouseLeave, _
                CbxRoman3.MouseLeave, CbxRumi1.MouseLeave, CbxRumi2.MouseLeave, _
                CbxRumi3.MouseLeave, CbxBrailleReadWrite.MouseLeave, CbxBrailleLanguage.MouseLeave, CbxWarangCiti.MouseLeave, _
                CheckBoxRoman1.MouseLeave, _
                CheckBoxBOH1.MouseLeave, CheckBoxSetteiToolTip.MouseLeave, CheckBoxCopySafe.MouseLeave, CheckBoxAllAdd2.MouseLeave, CheckBoxGaiji.MouseLeave, CBkcP2.MouseLeave, CheckBoxStayDisp.MouseLeave, CheckBoxAddThruInn.MouseLeave
        Call DialogToolTipHide()
    End Sub
    Private Sub CheckBoxSettings_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CheckBoxAllADD1.MouseEnter, _
                CheckBoxHyoujiButton.MouseEnter, _
                CheckBoxAllCHANGE.MouseEnter, _
                CbxBrahmi.MouseEnter, CbxDravidians.MouseEnter, CbxKatapayadi.MouseEnter, _
                CbxLevantines1.MouseEnter, CbxLevantines2.MouseEnter, CbxLevantines3.MouseEnter, _
                CbxMaya20.MouseEnter, CbxMendeCombi.MouseEnter, CbxMendeKikakui.MouseEnter, _
                CbxOldNorthArabian.MouseEnter, CbxOldSouthArabian1.MouseEnter, _
                CbxOldSouthArabian2.MouseEnter, CbxOldSouthArabian3.MouseEnter, _
                CbxOldSouthArabian4.MouseEnter, CbxPahawhHmong.MouseEnter, CbxRoman2.MouseEnter, _
                CbxRoman3.MouseEnter, CbxRumi1.MouseEnter, CbxRumi2.MouseEnter, _
                CbxRumi3.MouseEnter, CbxBrailleReadWrite.MouseEnter, CbxBrailleLanguage.MouseEnter, CbxWarangCiti.MouseEnter, _
                CheckBoxRoman1.MouseEnter, _
                CheckBoxBOH1.MouseEnter, CheckBoxSetteiToolTip.MouseEnter, CheckBoxCopySafe.MouseEnter, CheckBoxAllAdd2.MouseEnter, CheckBoxGaiji.MouseEnter, CBkcP2.MouseEnter, CheckBoxStayDisp.MouseEnter, CheckBoxAddThruInn.MouseEnter
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
    End Sub

    ''' <summary>
    ''' Combo boxes follow the same hover-help pattern. The three font boxes also get focus from
    ''' their MouseHover handlers above.
    ''' </summary>
    Private Sub ComboBoxSettings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ComboBoxMaxDecimal.MouseLeave, _
                ComboBoxSyoGengoFont.MouseLeave, ComboBoxUserAddFont.MouseLeave, ComboBoxUserDicFont.MouseLeave, _
                ComboKatapaya.MouseLeave, ComboEnglish1a.MouseLeave, ComboEnglish1b.MouseLeave, ComboEnglish1c.MouseLeave, ComboEnglish2a.MouseLeave, ComboEnglish2b.MouseLeave, ComboEnglish2c.MouseLeave
        Call DialogToolTipHide()
    End Sub
    Private Sub ComboBoxSettings_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ComboBoxMaxDecimal.MouseEnter, _
                ComboBoxSyoGengoFont.MouseEnter, ComboBoxUserAddFont.MouseEnter, ComboBoxUserDicFont.MouseEnter, _
                ComboKatapaya.MouseEnter, ComboEnglish1a.MouseEnter, ComboEnglish1b.MouseEnter, ComboEnglish1c.MouseEnter, ComboEnglish2a.MouseEnter, ComboEnglish2b.MouseEnter, ComboEnglish2c.MouseEnter
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
    End Sub
    ''' <summary>
    ''' The labels and panel around NumUDdecimal carry its hover help.
    ''' </summary>
    Private Sub NumUDdecimal_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LblUDdecimal.MouseLeave, LblUDdecimal2.MouseLeave, TableLayoutPanel_UDdecimal.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Entering copies LblUDdecimal's ToolTip2 text to LblUDdecimal2 and the panel, so every part
    ''' of the group shows the same help.
    ''' </summary>
    Private Sub NumUDdecimal_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LblUDdecimal.MouseEnter, LblUDdecimal2.MouseEnter, TableLayoutPanel_UDdecimal.MouseEnter
        ' If NumUDdecimal had focus, moving focus to OK_Button raises its Leave, which hides any
        ' help before the new help is shown.
        OK_Button.Select()
        Dim str As String = ToolTip2.GetToolTip(Me.LblUDdecimal)

        ' The box itself gets the standard tooltip only when CheckBoxSetteiToolTip is Checked;
        ' Indeterminate and Unchecked both clear it here.
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip2.SetToolTip(Me.NumUDdecimal, str)
            Case Else
                ToolTip2.SetToolTip(Me.NumUDdecimal, "")
        End Select
        ToolTip2.SetToolTip(Me.LblUDdecimal2, str)
        ToolTip2.SetToolTip(Me.TableLayoutPanel_UDdecimal, str)

        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
    End Sub
    ''' <summary>
    ''' Same scheme for NumUDtax and its labels and panel.
    ''' </summary>
    Private Sub NumUDtax_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LblUDtax.MouseLeave, LblUDtax2.MouseLeave, TableLayoutPanel_UDtax.MouseLeave
        Call DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Copies LblUDtax's ToolTip2 text across the group and gives it to NumUDtax only in the
    ''' Checked state, as for NumUDdecimal.
    ''' </summary>
    Private Sub NumUDtax_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LblUDtax.MouseEnter, LblUDtax2.MouseEnter, TableLayoutPanel_UDtax.MouseEnter
        OK_Button.Select()
        Dim str As String = ToolTip2.GetToolTip(Me.LblUDtax)

        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip2.SetToolTip(Me.NumUDtax, str)
            Case Else
                ToolTip2.SetToolTip(Me.NumUDtax, "")
        End Select
        ToolTip2.SetToolTip(Me.LblUDtax2, str)
        ToolTip2.SetToolTip(Me.TableLayoutPanel_UDtax, str)

        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
    End Sub
    ''' <summary>
    ''' Keyboard focus on the box shows its help, and losing focus hides it. This matches what
    ''' Timer2 does when the cursor enters the box.
    ''' </summary>
    Private Sub NumUDdecimal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUDdecimal.Leave
        Call DialogToolTipHide()
    End Sub
    Private Sub NumUDdecimal_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUDdecimal.Enter
        Call NumUDdecimal_ToolTipShow()
    End Sub
    Private Sub NumUDtax_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUDtax.Leave
        Call DialogToolTipHide()
    End Sub
    Private Sub NumUDtax_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumUDtax.Enter
        Call NumUDtax_ToolTipShow()
    End Sub
    ''' <summary>
    ''' Builds the help for NumUDdecimal from LblUDdecimal's ToolTip2 text plus a note on the spin
    ''' step and the range for direct entry. How it appears depends on the three-state
    ''' CheckBoxSetteiToolTip.
    ''' </summary>
    Private Sub NumUDdecimal_ToolTipShow()
        Dim pt As New System.Drawing.Point
        pt = NumUDdecimal.ClientRectangle.Location
        pt = NumUDdecimal.PointToScreen(pt)
        ' The anchor is the box's top-right corner on screen. For example, a box whose client
        ' origin is at screen (300, 120) and that is 80 wide gives (380, 120).
        pt.X = pt.X + NumUDdecimal.Width

        Dim str As String
        str = ToolTip2.GetToolTip(Me.LblUDdecimal)

        str = str & vbCrLf & vbCrLf & _
              "この欄の上下のボタンでは、簡単化のため 10桁ずつ増減するようにしていますが" & vbCrLf & _
              "１桁単位の設定が必要なら、この欄にて直接入力も可能です。" & _
              "（0～[最大桁数]までの範囲）"
        ' Checked uses the standard ToolTip2 popup on the box. Indeterminate clears it and shows a
        ' custom popup at the anchor, passing the box's Height. Unchecked shows nothing.
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip2.SetToolTip(Me.NumUDdecimal, str)
            Case CheckState.Indeterminate
                ToolTip2.SetToolTip(Me.NumUDdecimal, "")
                Call DialogToolTip2ShowNumUpDn(str, pt, NumUDdecimal.Height)
            Case CheckState.Unchecked
                ToolTip2.SetToolTip(Me.NumUDdecimal, "")
        End Select
    End Sub
    ''' <summary>
    ''' Same as NumUDdecimal_ToolTipShow for NumUDtax, with no extra note appended to the label's
    ''' text.
    ''' </summary>
    Private Sub NumUDtax_ToolTipShow()
        Dim pt As New System.Drawing.Point
        pt = NumUDtax.ClientRectangle.Location
        pt = NumUDtax.PointToScreen(pt)
        pt.X = pt.X + NumUDtax.Width

        Dim str As String
        str = ToolTip2.GetToolTip(Me.LblUDtax)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip2.SetToolTip(Me.NumUDtax, str)
            Case CheckState.Indeterminate
                ToolTip2.SetToolTip(Me.NumUDtax, "")
                Call DialogToolTip2ShowNumUpDn(str, pt, NumUDtax.Height)
            Case CheckState.Unchecked
                ToolTip2.SetToolTip(Me.NumUDtax, "")
        End Select
    End Sub

    ''' <summary>
    ''' Labels, some check boxes and some buttons that get hover help with no change of focus.
    ''' </summary>
    Private Sub OtherSettings_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LabelTaisuu.MouseLeave, LabelMuryou.MouseLeave, LabelKanjiDecimals.MouseLeave, LabelMuryouTaisuu.MouseLeave, _
                Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label7.MouseLeave, Label14.MouseLeave, Label16.MouseLeave, _
                Label17.MouseLeave, Label18.MouseLeave, Label19.MouseLeave, Label20.MouseLeave, Label21.MouseLeave, _
                Label22.MouseLeave, Label23.MouseLeave, Label24.MouseLeave, Label25.MouseLeave, Label26.MouseLeave, _
                Label27.MouseLeave, Label28.MouseLeave, Label29.MouseLeave, Label30.MouseLeave, Label31.MouseLeave, _
                Label32.MouseLeave, Label33.MouseLeave, Label34.MouseLeave, Label36.MouseLeave, Label39.MouseLeave, _
                Label41.MouseLeave, Label42.MouseLeave, Label43.MouseLeave, Label44.MouseLeave, Label45.MouseLeave, _
                Label46.MouseLeave, Label48.MouseLeave, Label83.MouseLeave, Label91.MouseLeave, Label92.MouseLeave, _
                Label94.MouseLeave, Label95.MouseLeave, Label97.MouseLeave, Label102.MouseLeave, Label106.MouseLeave, _
                Label110.MouseLeave, Label111.MouseLeave, Label112.MouseLeave, Label413.MouseLeave, _
                Label729.MouseLeave, Label732.MouseLeave, Label735.MouseLeave, Label736.MouseLeave, Label737.MouseLeave, _
                Label761.MouseLeave, Label762.MouseLeave, Label763.MouseLeave, Label764.MouseLeave, Label765.MouseLeave, Label767.MouseLeave, Label768.MouseLeave, Label769.MouseLeave, _
                Label770.MouseLeave, Label771.MouseLeave, Label772.MouseLeave, Label773.MouseLeave, Label774.MouseLeave, Label777.MouseLeave, Label778.MouseLeave, _
                Label779.MouseLeave, Label780.MouseLeave, Label781.MouseLeave, Label782.MouseLeave, _
                Label786.MouseLeave, Label787.MouseLeave, _
                Label789.MouseLeave, Label791.MouseLeave, LabelDispColor.MouseLeave, LabelTextColor.MouseLeave, LabelBaseColor.MouseLeave, LabelFlameColor.MouseLeave, Label6.MouseLeave, _
                CheckBoxFastCalc.MouseLeave, CheckBoxResetter.MouseLeave, CheckBoxPrior.MouseLeave, ButtonRestart.MouseLeave, _
                ButtonGaijiLink.MouseLeave, ButtonMiderixFntDL.MouseLeave, ButtonFontAllReset.MouseLeave
        Call DialogToolTipHide()
    End Sub
    Private Sub OtherSettings_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LabelTaisuu.MouseEnter, LabelMuryou.MouseEnter, LabelKanjiDecimals.MouseEnter, LabelMuryouTaisuu.MouseEnter, _
                Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label7.MouseEnter, Label14.MouseEnter, Label16.MouseEnter, _
                Label17.MouseEnter, Label18.MouseEnter, Label19.MouseEnter, Label20.MouseEnter, Label21.MouseEnter, _
                Label22.MouseEnter, Label23.MouseEnter, Label24.MouseEnter, Label25.MouseEnter, Label26.MouseEnter, _
                Label27.MouseEnter, Label28.MouseEnter, Label29.MouseEnter, Label30.MouseEnter, Label31.MouseEnter, _
                Label32.MouseEnter, Label33.MouseEnter, Label34.MouseEnter, Label36.MouseEnter, Label39.MouseEnter, _
                Label41.MouseEnter, Label42.MouseEnter, Label43.MouseEnter, Label44.MouseEnter, Label45.MouseEnter, _
                Label46.MouseEnter, Label48.MouseEnter, Label83.MouseEnter, Label91.MouseEnter, Label92.MouseEnter, _
                Label94.MouseEnter, Label95.MouseEnter, Label97.MouseEnter, Label102.MouseEnter, Label106.MouseEnter, _
                Label110.MouseEnter, Label111.MouseEnter, Label112.MouseEnter, Label413.MouseEnter, _
                Label729.MouseEnter, Label732.MouseEnter, Label735.MouseEnter, Label736.MouseEnter, Label737.MouseEnter, _
                Label761.MouseEnter, Label762.MouseEnter, Label763.MouseEnter, Label764.MouseEnter, Label765.MouseEnter, Label767.MouseEnter, Label768.MouseEnter, Label769.MouseEnter, _
                Label770.MouseEnter, Label771.MouseEnter, Label772.MouseEnter, Label773.MouseEnter, Label774.MouseEnter, Label777.MouseEnter, Label778.MouseEnter, _
                Label779.MouseEnter, Label780.MouseEnter, Label781.MouseEnter, Label782.MouseEnter, _
                Label786.MouseEnter, Label787.MouseEnter, _
                Label789.MouseEnter, Label791.MouseEnter, LabelDispColor.MouseEnter, LabelTextColor.MouseEnter, LabelBaseColor.MouseEnter, LabelFlameColor.MouseEnter, Label6.MouseEnter, _
                 CheckBoxFastCalc.MouseEnter, CheckBoxResetter.MouseEnter, CheckBoxPrior.MouseEnter, ButtonRestart.MouseEnter, _
                 ButtonGaijiLink.MouseEnter, ButtonMiderixFntDL.MouseEnter, ButtonFontAllReset.MouseEnter
        ' Same three inputs as the other hover handlers: ToolTip1 text, ToolTip2 text and Tag of
        ' the control under the cursor.
        Call DialogToolTipShow(ToolTip1.GetToolTip(sender), _
                               ToolTip2.GetToolTip(sender), _
                               sender.tag)
    End Sub

    ''' <summary>
    ''' Unchecking shows an OK-only warning that calculations may take very long; the box stays
    ''' unchecked. CheckedChanged also fires for changes made in code, so the warning shows then
    ''' too.
    ''' </summary>
    Private Sub CheckBoxFastCalc_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFastCalc.CheckedChanged
        If CheckBoxFastCalc.Checked = False Then
            MessageBox.Show("このチェックを外して多倍長演算をおこなうと" & vbCrLf & _
                          "小数部の最大桁数の指定によっては" & vbCrLf & _
                          "人間が我慢して待つことのできる限界以上に" & vbCrLf & _
                          "計算に時間がかかるようになります。", _
                          "危険性についての警告", _
                          MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Clicking Label55 toggles CheckBoxGaiji. Setting Checked raises its CheckedChanged just as a
    ''' direct click would, and Refresh repaints it at once.
    ''' </summary>
    Private Sub Label55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label55.Click
        If CheckBoxGaiji.Checked Then
            CheckBoxGaiji.Checked = False
        Else
            CheckBoxGaiji.Checked = True
        End If
        CheckBoxGaiji.Refresh()
    End Sub

    ''' <summary>
    ''' The button is disabled while GaijiLink.Dialog4_ShowDialog runs, so it cannot start a second
    ''' call until the first returns.
    ''' </summary>
    Private Sub ButtonGaijiLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGaijiLink.Click
        ButtonGaijiLink.Enabled = False
        Call GaijiLink.Dialog4_ShowDialog()
        ButtonGaijiLink.Enabled = True
    End Sub

    ''' <summary>
    ''' Before Initialized is True, frame colour changes leave ButtonCalcDigitsChange's colour
    ''' alone.
    ''' </summary>
    Private Sub TableLayoutPanelImitateFlame_BackColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableLayoutPanelImitateFlame.BackColorChanged
        If Initialized = False Then
            Exit Sub
        End If
        ColorButtonsSet()
    End Sub
    ''' <summary>
    ''' Derives ButtonCalcDigitsChange's colour from the frame colour by moving each channel toward
    ''' 255 by 50 scaled by the room left, v + 50 * (1 - v / 255). For example, 0 becomes 50, 102
    ''' becomes 102 + 50 * 0.6 = 132, and 255 stays 255, so dark frames lighten most and white is
    ''' unchanged.
    ''' </summary>
    Private Sub ColorButtonsSet()
        Dim col As Color = TableLayoutPanelImitateFlame.BackColor
        Dim v() As Integer = {col.R, col.G, col.B}
        For i As Integer = 0 To v.Length - 1
            ' The Double result is rounded when stored in the Integer element; for example, 128
            ' gives 152.9..., stored as 153.
            v(i) = v(i) + 50 * (1 - v(i) / 255)
            ' Color.FromArgb throws for a channel above 255, so each value is capped before use.
            If v(i) > 255 Then
                v(i) = 255
            End If
        Next
        col = Color.FromArgb(v(0), v(1), v(2))
        ButtonCalcDigitsChange.BackColor = col
    End Sub

    ''' <summary>
    ''' Handles a click on DataGridView2 while a cell is being edited. Nothing happens before
    ''' Initialized, when no editor is open, or when the editor is disabled.
    ''' </summary>
    Private Sub DataGridView2_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseClick
        If Initialized = False Then
            Exit Sub
        End If
        Dim DGV As DataGridView = CType(sender, DataGridView)

        If DGV.EditingControl Is Nothing Then
            Exit Sub
        Else
            If DGV.EditingControl.Enabled = True Then
                ' For the combo-box editor held in dgvcbx, SelectedIndex is set to its own value,
                ' keeping the chosen item without ending the edit.
                If DGV.EditingControl Is dgvcbx Then
                    dgvcbx.SelectedIndex = dgvcbx.SelectedIndex
                Else
                    ' Any other editor is ended, which commits the edited value to its cell.
                    DGV.EndEdit()
                End If
            End If
        End If
    End Sub
End Class
