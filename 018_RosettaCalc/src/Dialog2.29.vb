' Drives the hover, focus, keyboard and editing behaviour of two grids on the dialog,
' DataGridView2 and DataGridView3, by repainting cell and selection colours and choosing which
' tooltip to show. When the pointer enters a DataGridView2 cell, the row index picks a source
' control from LBF, CBX4/CBF4, LBF5 or LBF6. That control's font, colours, text and Tag feed
' either the standard ToolTip1 or the custom DialogToolTip1Show popup, depending on the
' three-state CheckBoxSetteiToolTip. Columns 1–4 hold editable text, which DialogAddIn opens as an
' edit box, and column 5 holds a Boolean toggled from the keyboard. The leave, focus and click
' handlers share the Initialized guard, the DialogAddIn instance and the colour scheme: red
' selection while focused, light orange otherwise.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label array indexed directly by DataGridView2 row numbers 0 to 43; each label's Text, Tag,
    ''' font and colours supply that row's tooltip.
    ''' </summary>
    Private LBF As Label()
    ''' <summary>
    ''' Supplies the back and fore colours for DataGridView2 rows 44 to 47, indexed by row minus 44.
    ''' </summary>
    Private CBF4 As CheckBox()

    Private ToolTipCLRBbrighter As System.Drawing.Color
    ''' <summary>
    ''' The combo-box editing control currently open in DataGridView2; it is set to Nothing when the
    ''' editing control is not a combo box and again after its drop-down closes.
    ''' </summary>
    Private dgvcbx As DataGridViewComboBoxEditingControl
    ''' <summary>
    ''' Read right after TT1Bound runs for a row: when both flags are True, the first-column tooltip
    ''' text is stacked one character per line, and both are also written into
    ''' DialogAddIn.Label1.Tag.
    ''' </summary>
    Public TT1BoundL As Boolean
    Public TT1BoundR As Boolean
    ''' <summary>
    ''' Records which grid the pointer last entered: 2 for DataGridView2, 3 for DataGridView3.
    ''' </summary>
    Private Adgv As Integer

#Region "DataGridView"
    Private dragging As Boolean
    '------------
    'DataGridView2
    '------------
    Private Sub DataGridView2_CellMouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellMouseEnter
        ' Until Initialized is True, events raised while the form is still being built are
        ' ignored.
        If Initialized = False Then Exit Sub

        Dim dgv2 As DataGridView = CType(sender, DataGridView)

        ' With no current cell the address is (-1,-1); later steps read CurrentCell, so the
        ' handler stops here.
        If dgv2.CurrentCellAddress.X < 0 Or dgv2.CurrentCellAddress.Y < 0 Then Exit Sub
        Dim Xiew = e.ColumnIndex
        Dim Yiew = e.RowIndex
        ' A negative index means the header row or header column, which gets no colouring or
        ' tooltip.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgv2.Focus()
            Adgv = 2
            ' Column 0 shows a tooltip built from the row's source control instead of the grid's
            ' own cell tooltip, so ShowCellToolTips is turned off for it.
            If Xiew = 0 Then
                dgv2.ShowCellToolTips = False
                Dim ToolTip1Text As String = ""
                Dim ToolTipRtfText As String = ""
                Dim Yp As Integer = 0
                Dim LBFont As System.Drawing.Font
                Dim LBbCLR As System.Drawing.Color
                Dim LBfCLR As System.Drawing.Color
                ' The row number selects the source: rows 0–43 use LBF(row), 44–47 use
                ' CBX4/CBF4(row−44), 48–52 use LBF5(row−48), and anything higher uses
                ' LBF6(row−53). For example, row 55 reads LBF6(2).
                Select Case Yiew
                    Case 0 To 43
                        Yp = Yiew
                        LBFont = New System.Drawing.Font(LBF(Yp).Font.Name, LBF(Yp).Font.Size, LBF(Yp).Font.Style)
                        LBbCLR = LBF(Yp).BackColor
                        LBfCLR = LBF(Yp).ForeColor
                        ToolTip1Text = LBF(Yp).Text
                        ToolTipRtfText = CType(LBF(Yp).Tag, String)
                        If Yiew >= 10 Then
                            ' Keeps only the text after the arrow-plus-ChrW(12288) marker; IndexOf
                            ' finds the marker and +2 skips its two characters. If the marker is
                            ' absent, IndexOf returns -1, so i1 is 1 and only the first character
                            ' is dropped.
                            Dim i1 As Integer = ToolTip1Text.IndexOf("→" + ChrW(12288)) + 2
                            ToolTip1Text = ToolTip1Text.Substring(i1, ToolTip1Text.Length - i1)
                        End If
                        ' TT1Bound runs before the flags are packed into the tag, so the tag
                        ' carries the values for this row in the form "name,L,R".
                        TT1Bound(Yiew)
                        DialogAddIn.Label1.Tag = LBF(Yp).Name + "," + TT1BoundL.ToString + "," + TT1BoundR.ToString 'tag
                    Case 44 To 47
                        Yp = Yiew - 44
                        ' The font comes from CBX4 while the colours come from CBF4, both at the
                        ' same index.
                        LBFont = New System.Drawing.Font(CBX4(Yp).Font.Name, CBX4(Yp).Font.Size, CBX4(Yp).Font.Style)
                        LBbCLR = CBF4(Yp).BackColor
                        LBfCLR = CBF4(Yp).ForeColor
                        ToolTip1Text = CType(CBX4(Yp).SelectedItem, String)
                        ToolTipRtfText = CType(CBX4(Yp).Tag, String)
                        ' Only row 45 is clipped: a 20-character item becomes its first 16
                        ' characters plus "...", which is 19 characters.
                        If Yiew = 45 Then
                            If ToolTip1Text.Length > 16 Then
                                ToolTip1Text = ToolTip1Text.Substring(0, 16) + "..."
                            End If
                        End If
                    Case 48 To 52
                        Yp = Yiew - 48
                        LBFont = New System.Drawing.Font(LBF5(Yp).Font.Name, LBF5(Yp).Font.Size, LBF5(Yp).Font.Style)
                        LBbCLR = LBF5(Yp).BackColor
                        LBfCLR = LBF5(Yp).ForeColor
                        ToolTip1Text = LBF5(Yp).Text
                        ToolTipRtfText = CType(LBF5(Yp).Tag, String)
                        ' Rows 48–52 are cut after a full-width colon followed by ChrW(12288),
                        ' with the same +2 skip as the arrow marker.
                        Dim i1 As Integer = ToolTip1Text.IndexOf("：" + ChrW(12288)) + 2
                        ToolTip1Text = ToolTip1Text.Substring(i1, ToolTip1Text.Length - i1)
                    Case Else
                        Yp = Yiew - 53
                        LBFont = New System.Drawing.Font(LBF6(Yp).Font.Name, LBF6(Yp).Font.Size, LBF6(Yp).Font.Style)
                        LBbCLR = LBF6(Yp).BackColor
                        LBfCLR = LBF6(Yp).ForeColor
                        ToolTip1Text = LBF6(Yp).Text
                        ToolTipRtfText = CType(LBF6(Yp).Tag, String)
                        Dim i1 As Integer = ToolTip1Text.IndexOf("→" + ChrW(12288)) + 2
                        ToolTip1Text = ToolTip1Text.Substring(i1, ToolTip1Text.Length - i1)
                End Select
                ' Darkens the row's back colour by 15 per channel, flooring at 0, to paint the
                ' hovered cell. For example, (200, 10, 255) becomes (185, 0, 240), and a channel
                ' of exactly 15 also becomes 0 because the test is strictly greater than 0.
                Dim l4 As System.Drawing.Color = LBbCLR
                Dim d4 As Integer = 15
                Dim RGB4() As Integer = {ToolTipCLRBbrighter.R, ToolTipCLRBbrighter.G, ToolTipCLRBbrighter.B}
                RGB4 = {l4.R, l4.G, l4.B}
                For i = 0 To RGB4.Length - 1
                    If (RGB4(i) - d4) > 0 Then
                        RGB4(i) = RGB4(i) - d4
                    Else
                        RGB4(i) = 0
                    End If
                Next i
                l4 = Color.FromArgb(RGB4(0), RGB4(1), RGB4(2))
                dgv2(Xiew, Yiew).Style.BackColor = l4
                ' When both bound flags are set, the text is laid out vertically: "ABC" becomes
                ' "A", "B", "C" on separate lines. The first Substring needs at least one
                ' character.
                If TT1BoundL = True And TT1BoundR = True Then
                    Dim st1 As String = ToolTip1Text.Substring(0, 1)
                    For i1 As Integer = 1 To ToolTip1Text.Length - 1
                        st1 = st1 + ControlChars.NewLine + ToolTip1Text.Substring(i1, 1)
                    Next i1
                    ToolTip1Text = st1
                End If
                ' These shared tooltip style fields and dgv2.Tag (the RTF text) are set before
                ' either tooltip path runs, so the custom popup draws with this row's colours and
                ' font.
                ToolTipCLRB = LBbCLR
                ToolTipCLRF = LBfCLR
                ToolTipFont = LBFont
                dgv2.Tag = ToolTipRtfText
                ' Checked uses the standard ToolTip1 and hides the custom popup. Indeterminate
                ' blanks ToolTip1 and shows the custom popup with plain and RTF text. Unchecked
                ' shows neither.
                Select Case CheckBoxSetteiToolTip.CheckState
                    Case CheckState.Checked
                        ToolTip1.SetToolTip(dgv2, ToolTip1Text)
                        Call Me.DialogToolTipHide() 'Call付き
                    Case CheckState.Indeterminate
                        ToolTip1.SetToolTip(dgv2, "")
                        Call Me.DialogToolTip1Show(ToolTip1Text, ToolTipRtfText) 'Call付き
                    Case CheckState.Unchecked
                        ' 処理なし
                End Select
            Else
                ' For data columns the grid's own cell tooltip is used, so ToolTip1 is cleared so
                ' that it does not cover the cell tooltip.
                dgv2.ShowCellToolTips = True
                ToolTip1.SetToolTip(dgv2, "") 'Cell上にToolTipが表示されるように消す
                ' The hovered cell turns red if it is the current cell and yellow otherwise; the
                ' leave handler puts back the normal colours.
                If Xiew = dgv2.CurrentCell.ColumnIndex And Yiew = dgv2.CurrentCell.RowIndex Then
                    If Xiew = 0 Then
                        dgv2(Xiew, Yiew).Style.BackColor = System.Drawing.Color.FromKnownColor(KnownColor.ScrollBar)
                        dgv2(Xiew, Yiew).Style.ForeColor = CBx(Yiew).BackColor
                    Else
                        dgv2(Xiew, Yiew).Style.BackColor = System.Drawing.Color.Red
                        dgv2(Xiew, Yiew).Style.ForeColor = System.Drawing.Color.Black
                    End If
                Else
                    dgv2(Xiew, Yiew).Style.BackColor = System.Drawing.Color.Yellow
                    dgv2(Xiew, Yiew).Style.ForeColor = System.Drawing.Color.Black
                End If
            End If
            ' The context menu, whose cut, copy and paste work on cell text, is enabled only over
            ' columns 1 to 4.
            If Xiew > 0 And Xiew < 5 Then
                ContextMenuStrip1.Enabled = True
            Else
                ContextMenuStrip1.Enabled = False
            End If

        End If
    End Sub

    Private Sub DataGridView2_CellMouseLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellMouseLeave
        If Initialized = False Then Exit Sub

        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        ' An open edit is committed on leaving a cell only when the editing control is an enabled
        ' text box and OverEditor does not report the pointer over it. Combo-box edits are left to
        ' their own DropDownClosed handler.
        If dgv2.EditingControl Is Nothing Then
        ElseIf dgv2.EditingControl.Enabled = True AndAlso TypeOf dgv2.EditingControl Is DataGridViewTextBoxEditingControl AndAlso Not OverEditor(dgv2) Then
            dgv2.EndEdit()
        End If

        If dgv2.CurrentCellAddress.X < 0 Or dgv2.CurrentCellAddress.Y < 0 Then Exit Sub
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Dim Xiew = e.ColumnIndex
            Dim Yiew = e.RowIndex
            ' Columns 1–4 go back to white, or to light orange if the cell is the current one.
            ' Every other column takes the back and fore colours of CBx at the same row index.
            If Xiew > 0 And Xiew < 5 Then
                If Xiew = dgv2.CurrentCell.ColumnIndex And Yiew = dgv2.CurrentCell.RowIndex Then
                    dgv2(Xiew, Yiew).Style.BackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
                    dgv2(Xiew, Yiew).Style.ForeColor = System.Drawing.Color.Black
                Else
                    dgv2(Xiew, Yiew).Style.BackColor = System.Drawing.Color.White
                    dgv2(Xiew, Yiew).Style.ForeColor = System.Drawing.Color.Black
                End If
            Else
                dgv2(Xiew, Yiew).Style.BackColor = CBx(e.RowIndex).BackColor
                dgv2(Xiew, Yiew).Style.ForeColor = CBx(e.RowIndex).ForeColor
            End If
        End If
        ' The DialogAddIn edit box opened by CellToolTipTextNeeded is closed and disposed once the
        ' pointer leaves the cell. The IsDisposed check stops it from being disposed twice.
        If DialogAddIn.IsDisposed = False Then
            DialogAddIn.Close()
            DialogAddIn.Dispose()
        End If
        Call DialogToolTipHide() 'Call付き
    End Sub

    Private Sub DataGridView2_CellToolTipTextNeeded(sender As System.Object, e As System.Windows.Forms.DataGridViewCellToolTipTextNeededEventArgs) Handles DataGridView2.CellToolTipTextNeeded
        If Initialized = False Then Exit Sub
        ' When tooltips are switched off (Unchecked), the in-cell edit box is not offered either.
        If CheckBoxSetteiToolTip.CheckState = CheckState.Unchecked Then Exit Sub

        Dim dgv2 As DataGridView = CType(sender, DataGridView)

        ' No active form means the application is not in the foreground, and an unfocused grid
        ' should not pop up the edit box.
        If Form.ActiveForm Is Nothing Then Exit Sub
        If dgv2.Focused = False Then Exit Sub

        If dgv2.CurrentCellAddress.X < 0 Or dgv2.CurrentCellAddress.Y < 0 Then Exit Sub
        Dim Xiew = e.ColumnIndex
        Dim Yiew = e.RowIndex
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If Xiew > 0 And Xiew < 5 Then
                ' Only columns 1–4 with a non-DBNull value open the edit box, whose text is the
                ' cell's value, not the row label.
                If dgv2(Xiew, Yiew).Value IsNot DBNull.Value Then
                    Dim ToolTip1Text As String
                    ToolTip1Text = dgv2(Xiew, Yiew).Value

                    Dim srtr As String = ""
                    Dim Yp As Integer = 0
                    Dim LBFont As System.Drawing.Font
                    Dim LBbCLR As System.Drawing.Color
                    Dim LBfCLR As System.Drawing.Color
                    Select Case Yiew
                        Case 0 To 43
                            Yp = Yiew
                            LBFont = New System.Drawing.Font(LBF(Yp).Font.Name, LBF(Yp).Font.Size, LBF(Yp).Font.Style)
                            LBbCLR = LBF(Yp).BackColor
                            LBfCLR = LBF(Yp).ForeColor
                            srtr = LBF(Yp).Text
                            If Yiew >= 10 Then
                                Dim i1 As Integer = srtr.IndexOf("→" + ChrW(12288)) + 2
                                srtr = srtr.Substring(i1, srtr.Length - i1)
                            End If
                            TT1Bound(Yiew)
                            DialogAddIn.Label1.Tag = LBF(Yp).Name + "," + TT1BoundL.ToString + "," + TT1BoundR.ToString 'tag
                        Case 44 To 47
                            Yp = Yiew - 44
                            LBFont = New System.Drawing.Font(CBX4(Yp).Font.Name, CBX4(Yp).Font.Size, CBX4(Yp).Font.Style)
                            ' For rows 44–47 the edit box colours come from the cell's current
                            ' style; the other row groups use their source control's colours.
                            LBbCLR = dgv2(Xiew, Yiew).Style.BackColor
                            LBfCLR = dgv2(Xiew, Yiew).Style.ForeColor
                            srtr = CType(CBX4(Yp).SelectedItem, String)
                            If Yiew = 45 Then
                                If srtr.Length > 16 Then
                                    srtr = srtr.Substring(0, 16) + "..."
                                End If
                            End If
                        Case 48 To 52
                            Yp = Yiew - 48
                            LBFont = New System.Drawing.Font(LBF5(Yp).Font.Name, LBF5(Yp).Font.Size, LBF5(Yp).Font.Style)
                            LBbCLR = LBF5(Yp).BackColor
                            LBfCLR = LBF5(Yp).ForeColor
                            srtr = LBF5(Yp).Text
                            Dim i1 As Integer = srtr.IndexOf("：" + ChrW(12288)) + 2
                            srtr = srtr.Substring(i1, srtr.Length - i1)
                        Case Else
                            Yp = Yiew - 53
                            LBFont = New System.Drawing.Font(LBF6(Yp).Font.Name, LBF6(Yp).Font.Size, LBF6(Yp).Font.Style)
                            LBbCLR = LBF6(Yp).BackColor
                            LBfCLR = LBF6(Yp).ForeColor
                            srtr = LBF6(Yp).Text
                            Dim i1 As Integer = srtr.IndexOf("→" + ChrW(12288)) + 2
                            srtr = srtr.Substring(i1, srtr.Length - i1)
                    End Select

                    If ToolTip1Text <> "" Then
                        ' Builds the cell's rectangle in screen coordinates from its display
                        ' location and size, and tests Control.MousePosition against it. The box
                        ' appears only while the pointer is actually on the cell.
                        Dim ControlPoint As System.Drawing.Point = dgv2.GetCellDisplayRectangle(Xiew, Yiew, False).Location
                        Dim ScreenPoint As System.Drawing.Point = dgv2.PointToScreen(ControlPoint)
                        Dim InsideCellDataArea As Boolean = New System.Drawing.Rectangle(ScreenPoint.X, ScreenPoint.Y, dgv2.GetCellDisplayRectangle(Xiew, Yiew, False).Width, dgv2.GetCellDisplayRectangle(Xiew, Yiew, False).Height).Contains(Control.MousePosition)
                        If InsideCellDataArea = True Then
                            DialogAddIn.Visible = False
                            e.ToolTipText = dgv2(Xiew, Yiew).Value
                            DialogAddIn.TextBox1.Text = ToolTip1Text
                            DialogAddIn.TextBox1.Font = LBFont
                            DialogAddIn.TextBox1.BackColor = LBbCLR
                            DialogAddIn.TextBox1.ForeColor = LBfCLR
                            ' DialogAddIn is marked "Edit"; the target column is stored as text in
                            ' CheckBoxAllAdd2.Tag and the row in LabelAdd.Tag, so the edit box's
                            ' result can be sent back to the right cell.
                            DialogAddIn.Tag = "Edit"
                            CheckBoxAllAdd2.Tag = Xiew.ToString
                            LabelAdd.Tag = Yiew.ToString
                            DialogAddIn.Location = Control.MousePosition
                            DialogAddIn.Show()
                            DialogAddIn.Visible = True
                        End If
                    End If
                End If
            End If
        End If

        ' Runs on every call, including the early-exit paths below the guards: the grid keeps
        ' focus and TT1Clear resets the tooltip state.
        dgv2.Select()
        Call TT1Clear() 'Call付き
    End Sub

    Private Sub DataGridView2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.MouseEnter
        If Initialized = False Then Exit Sub
        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        ' Reads CurrentCell without a null check, so the grid needs a current cell before the
        ' pointer enters it.
        Dim Xiew As Integer = dgv2.CurrentCell.ColumnIndex
        Dim Yiew As Integer = dgv2.CurrentCell.RowIndex
        ' On entry, column 0 gets the ScrollBar colour with the row's CBx back colour as text
        ' colour, and any other column gets the red focused look.
        If Xiew = 0 Then
            dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromKnownColor(KnownColor.ScrollBar)
            dgv2(Xiew, Yiew).Style.SelectionForeColor = CBx(Yiew).BackColor
        Else
            dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.Red
            dgv2(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
        End If
        dgv2.Focus()
    End Sub


    ''' <summary>
    ''' Unlike the other handlers, this one has no Initialized guard. It always restores the
    ''' light-orange unfocused selection colours.
    ''' </summary>
    Private Sub DataGridView2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.MouseLeave
        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        Dim Xiew As Integer = dgv2.CurrentCell.ColumnIndex
        Dim Yiew As Integer = dgv2.CurrentCell.RowIndex
        dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
        dgv2(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
        ' MouseLeave also fires when the pointer moves onto a child such as the editing control,
        ' so focus moves to OK_Button only when the pointer is really outside the grid's client
        ' area.
        Dim InsideRectangle As Boolean = dgv2.ClientRectangle.Contains(dgv2.PointToClient(Control.MousePosition))
        If InsideRectangle = False Then
            OK_Button.Select()
        End If
        Call DialogToolTipHide() 'Call付き
    End Sub

    Private Sub DataGridView2_Keydown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        If Initialized = False Then Exit Sub
        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        Dim Xiew As Integer = dgv2.CurrentCellAddress.X
        Dim Yiew As Integer = dgv2.CurrentCellAddress.Y
        Select Case e.KeyCode
            ' Enter first resets every cell: columns 1–4 to white on black, and other columns to
            ' the row's CBx colours. It then flips the Boolean in column 5, as Space does.
            Case Keys.Enter
                For i = 0 To dgv2.RowCount - 1
                    For j = 0 To dgv2.ColumnCount - 1
                        If j > 0 And j < 5 Then
                            dgv2(j, i).Style.BackColor = System.Drawing.Color.White
                            dgv2(j, i).Style.ForeColor = System.Drawing.Color.Black
                        Else
                            dgv2(j, i).Style.BackColor = CBx(i).BackColor
                            dgv2(j, i).Style.ForeColor = CBx(i).ForeColor
                        End If
                    Next j
                Next i
                If Xiew = 5 Then
                    If dgv2(Xiew, Yiew).Value = True Then
                        dgv2(Xiew, Yiew).Value = False
                    Else
                        dgv2(Xiew, Yiew).Value = True
                    End If
                End If
            Case Keys.Space
                If Xiew = 5 Then
                    If dgv2(Xiew, Yiew).Value = True Then
                        dgv2(Xiew, Yiew).Value = False
                    Else
                        dgv2(Xiew, Yiew).Value = True
                    End If
                End If
            Case Keys.X
                ' Control.ModifierKeys is tested so that Ctrl+X, Ctrl+C and Ctrl+V run the grid's
                ' cut, copy and paste routines while plain letters do nothing here.
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    'CTRL+X が押された場合、データ切り取り（Cut）
                    Call Proc_AddCut()
                End If
            Case Keys.C
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    'CTRL+c が押された場合、データコピー（Copy）
                    Call Proc_AddCopy()
                End If
            Case Keys.V
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    'CTRL+v が押された場合、データ貼り付け（Paste）
                    Call Proc_AddPaste()
                End If
            Case Keys.Delete
                ' Delete clears text columns through the same cut routine as Ctrl+X, and sets
                ' column 5 to False instead of toggling it.
                If Xiew > 0 And Xiew < 5 Then
                    Call Proc_AddCut()
                End If
                If Xiew = 5 Then
                    dgv2(Xiew, Yiew).Value = False
                End If
        End Select
    End Sub

    Private Sub DataGridView2_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.CurrentCellChanged
        If Initialized = False Then Exit Sub
        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        ' Only columns 1–4 are reset to white, so column 0 and columns from 5 up keep whatever
        ' colours were set on them.
        For i = 0 To dgv2.RowCount - 1
            For j = 1 To 4
                dgv2(j, i).Style.BackColor = System.Drawing.Color.White
                dgv2(j, i).Style.ForeColor = System.Drawing.Color.Black
            Next j
        Next i
        Dim Xiew As Integer = dgv2.CurrentCellAddress.X
        Dim Yiew As Integer = dgv2.CurrentCellAddress.Y
        If Xiew >= 0 And Yiew >= 0 Then
            ' The new current cell gets red selection colours when the grid has focus and light
            ' orange when it does not. Column 0 keeps its ScrollBar and CBx colouring either way.
            Select Case Xiew
                Case 0
                    dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromKnownColor(KnownColor.ScrollBar)
                    dgv2(Xiew, Yiew).Style.SelectionForeColor = CBx(Yiew).BackColor
                Case Else
                    If dgv2.Focused = True Then
                        dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.Red
                        dgv2(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
                    Else
                        dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
                        dgv2(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
                    End If
            End Select
        End If
    End Sub

    Private Sub DataGridView2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.Enter
        If Initialized = False Then Exit Sub
        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        ' Entering the grid with the current cell beyond column 5 moves it to column 1 of the same
        ' row, so focus lands on an editable column.
        If dgv2.CurrentCell.ColumnIndex > 5 Then
            dgv2.CurrentCell = dgv2(1, dgv2.CurrentCell.RowIndex)
        End If
        Dim Xiew As Integer = dgv2.CurrentCellAddress.X
        Dim Yiew As Integer = dgv2.CurrentCellAddress.Y
        If Xiew = 0 Then
            dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromKnownColor(KnownColor.ScrollBar)
            dgv2(Xiew, Yiew).Style.SelectionForeColor = CBx(Yiew).BackColor
        Else
            dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.Red
            dgv2(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
        End If
    End Sub

    Private Sub DataGridView2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView2.Leave
        If Initialized = False Then Exit Sub
        Dim dgv2 As DataGridView = CType(sender, DataGridView)
        Dim Xiew As Integer = dgv2.CurrentCellAddress.X
        Dim Yiew As Integer = dgv2.CurrentCellAddress.Y
        If Xiew >= 0 And Yiew >= 0 Then
            ' Leaving the grid turns the current selection light orange and closes any open
            ' DialogAddIn edit box.
            dgv2(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
            dgv2(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
        End If
        'DataGridViewの情報ボックスを消す
        If DialogAddIn.IsDisposed = False Then
            DialogAddIn.Close()
            DialogAddIn.Dispose()
        End If
    End Sub
    Private Sub DataGridView2_EditingControlShowing(ByVal sender As System.Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        Dim dgv As DataGridView = Me.DataGridView2
        Dim tb As DataGridViewTextBoxEditingControl = TryCast(e.Control, DataGridViewTextBoxEditingControl)
        Dim cb As DataGridViewComboBoxEditingControl = TryCast(e.Control, DataGridViewComboBoxEditingControl)
        ' A text-box editor gets a tomato background; every other kind of editing control gets
        ' yellow.
        If tb Is Nothing Then
            e.CellStyle.BackColor = Color.Yellow
        Else
            e.CellStyle.BackColor = Color.Tomato
        End If
        If cb Is Nothing Then
            dgvcbx = Nothing
            Exit Sub
        End If

        dgvcbx = cb
        ' In the column named "符号", the combo editor and its cell style use the grid's default
        ' font at double size.
        If dgv.CurrentCell.OwningColumn.Name = "符号" Then
            Dim fnt As System.Drawing.Font = _
            New Font(dgv.DefaultCellStyle.Font.Name, dgv.DefaultCellStyle.Font.Size * 2, FontStyle.Regular) 'Bold, Italic, Regular, Strikeout, Underline
            dgvcbx.Font = fnt
            e.CellStyle.Font = fnt
            cb = dgvcbx
            cb.Refresh()
        End If

        ' The grid reuses its editing control, so each handler is removed before it is added
        ' again. This keeps it attached exactly once however many times editing starts.
        RemoveHandler cb.DropDownClosed, New System.EventHandler(AddressOf dataGridViewComboBox_DropDownClosed)
        AddHandler cb.DropDownClosed, New System.EventHandler(AddressOf dataGridViewComboBox_DropDownClosed)
        RemoveHandler cb.PreviewKeyDown, New System.Windows.Forms.PreviewKeyDownEventHandler(AddressOf dataGridViewComboBox_PreviewKeyDown)
        AddHandler cb.PreviewKeyDown, New System.Windows.Forms.PreviewKeyDownEventHandler(AddressOf dataGridViewComboBox_PreviewKeyDown)
        RemoveHandler cb.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf dataGridViewComboBox_KeyDown)
        AddHandler cb.KeyDown, New System.Windows.Forms.KeyEventHandler(AddressOf dataGridViewComboBox_KeyDown)
    End Sub
    Private Sub dataGridViewComboBox_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs)
        Dim cb As DataGridViewComboBoxEditingControl = CType(sender, DataGridViewComboBoxEditingControl)
        ' Marking the cell dirty before EndEdit commits the item just picked from the list right
        ' away, instead of when the cell is left.
        cb.EditingControlDataGridView.NotifyCurrentCellDirty(True)
        cb.EditingControlDataGridView.EndEdit()
        dgvcbx = Nothing
        dragging = False
        Me.DataGridView2.EndEdit()
        Me.DataGridView2.Select()
    End Sub
    Private Sub dataGridViewComboBox_PreviewKeyDown(ByVal sender As [Object], ByVal e As PreviewKeyDownEventArgs)
        Dim cb As DataGridViewComboBoxEditingControl = CType(sender, DataGridViewComboBoxEditingControl)
        Select Case e.KeyCode
            Case Keys.Left, Keys.Right
                ' Left and Right close the drop-down; the KeyDown handler below then marks those
                ' keys handled so that the combo box does not act on them.
                dgvcbx.DroppedDown = False
        End Select
    End Sub
    Private Sub dataGridViewComboBox_KeyDown(ByVal sender As [Object], ByVal e As KeyEventArgs)
        Dim cb As DataGridViewComboBoxEditingControl = CType(sender, DataGridViewComboBoxEditingControl)
        Select Case e.KeyCode
            Case Keys.Left, Keys.Right
                e.Handled = True
        End Select
    End Sub
    '------------
    'DataGridView3
    '------------
    Private Sub DataGridView3_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If Initialized = False Then Exit Sub
        ' Any click in DataGridView3 closes the DialogAddIn edit box belonging to DataGridView2.
        If DialogAddIn.IsDisposed = False Then
            DialogAddIn.Close()
            DialogAddIn.Dispose()
        End If
        Dim dgv3 As DataGridView = CType(sender, DataGridView)
        Dim Xi As Integer = e.ColumnIndex
        Dim Yi As Integer = e.RowIndex
        ' Header clicks give -1 for an index and are ignored; any other click makes the clicked
        ' cell current.
        If Xi >= 0 And Yi >= 0 Then
            dgv3.CurrentCell = dgv3(Xi, Yi)
        End If

    End Sub

    Private Sub DataGridView3_CellMouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellMouseEnter
        If Initialized = False Then Exit Sub
        Dim dgv3 As DataGridView = CType(sender, DataGridView)
        Adgv = 3
        ' Unlike DataGridView2, the context menu is enabled for every cell of DataGridView3.
        ContextMenuStrip1.Enabled = True

        Dim ToolTip1Text As String = ""
        If dgv3.CurrentCellAddress.X < 0 Or dgv3.CurrentCellAddress.Y < 0 Then Exit Sub
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgv3.Focus()
            Dim Xiew = e.ColumnIndex
            Dim Yiew = e.RowIndex
            ' Only a hovered cell that is not current is painted ActiveCaption; the current cell
            ' keeps its selection colours.
            If Xiew = dgv3.CurrentCell.ColumnIndex And Yiew = dgv3.CurrentCell.RowIndex Then
            Else
                dgv3(Xiew, Yiew).Style.BackColor = System.Drawing.Color.FromKnownColor(KnownColor.ActiveCaption)
                dgv3(Xiew, Yiew).Style.ForeColor = System.Drawing.Color.Black
            End If
            ' The tooltip text stays empty for a Nothing or DBNull value, and also when the
            ' indices are negative, because the tooltip step below still runs.
            If dgv3(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
            Else
                If IsDBNull(dgv3(e.ColumnIndex, e.RowIndex).Value) Then
                Else
                    ToolTip1Text = dgv3(e.ColumnIndex, e.RowIndex).Value
                End If
            End If
        End If

        ' DataGridView3 tooltips use the grid's default cell style, not per-row label styles, and
        ' there is no RTF text.
        ToolTipCLRB = dgv3.DefaultCellStyle.BackColor
        ToolTipCLRF = dgv3.DefaultCellStyle.ForeColor
        ToolTipFont = dgv3.DefaultCellStyle.Font
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.SetToolTip(dgv3, ToolTip1Text)
                Call Me.DialogToolTipHide() 'Call付き
            Case CheckState.Indeterminate
                ToolTip1.SetToolTip(dgv3, "")
                Call Me.DialogToolTip1Show(ToolTip1Text, "") 'Call付き
            Case CheckState.Unchecked
                ' 処理なし
        End Select
    End Sub

    Private Sub DataGridView3_CellMouseLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellMouseLeave
        If Initialized = False Then Exit Sub
        Dim dgv3 As DataGridView = CType(sender, DataGridView)
        ' An open edit is committed on leaving a cell unless OverEditor reports the pointer over
        ' the editor.
        If Not OverEditor(dgv3) Then dgv3.EndEdit() 'データが再編集可能状態の時、このDataGridViewのデータを確定
        If dgv3.CurrentCellAddress.X < 0 Or dgv3.CurrentCellAddress.Y < 0 Then Exit Sub
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Dim Xiew = e.ColumnIndex
            Dim Yiew = e.RowIndex
            If Xiew = dgv3.CurrentCell.ColumnIndex And Yiew = dgv3.CurrentCell.RowIndex Then
            Else
                ' Non-current cells go back to OldLace, the base colour that CurrentCellChanged
                ' paints across the whole grid.
                dgv3(Xiew, Yiew).Style.BackColor = System.Drawing.Color.OldLace
                dgv3(Xiew, Yiew).Style.ForeColor = System.Drawing.Color.Black
            End If
        End If
        Call DialogToolTipHide() 'Call付き
    End Sub


    Private Sub DataGridView3_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.CurrentCellChanged
        If Initialized = False Then Exit Sub
        Dim dgv3 As DataGridView = CType(sender, DataGridView)
        ' Every cell is repainted OldLace before the new current cell gets its selection colours,
        ' which clears any hover colouring left behind.
        For i = 0 To dgv3.RowCount - 1
            For j = 0 To dgv3.ColumnCount - 1
                dgv3(j, i).Style.BackColor = System.Drawing.Color.OldLace
                dgv3(j, i).Style.ForeColor = System.Drawing.Color.Black
            Next j
        Next i
        Dim Xidgv3v As Integer = dgv3.CurrentCellAddress.X
        Dim Yidgv3v As Integer = dgv3.CurrentCellAddress.Y
        If Xidgv3v >= 0 And Yidgv3v >= 0 Then
            If dgv3.Focused = True Then
                dgv3(Xidgv3v, Yidgv3v).Style.SelectionBackColor = System.Drawing.Color.Red
                dgv3(Xidgv3v, Yidgv3v).Style.SelectionForeColor = System.Drawing.Color.Black
            Else
                dgv3(Xidgv3v, Yidgv3v).Style.SelectionBackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
                dgv3(Xidgv3v, Yidgv3v).Style.SelectionForeColor = System.Drawing.Color.Black
            End If
        End If
    End Sub

    Private Sub DataGridView3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.Enter
        If Initialized = False Then Exit Sub
        Dim dgv3 As DataGridView = CType(sender, DataGridView)
        ' Focus is called first so that the Focused test below picks the red selection colours.
        dgv3.Focus()
        Dim Xiew As Integer = dgv3.CurrentCellAddress.X
        Dim Yiew As Integer = dgv3.CurrentCellAddress.Y
        If Xiew >= 0 And Yiew >= 0 Then
            If dgv3.Focused = True Then
                dgv3(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.Red
                dgv3(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
            Else
                dgv3(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
                dgv3(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
            End If
        End If
        If DialogAddIn.IsDisposed = False Then
            ' On entry, DialogAddIn is closed only if its text box is hidden, so an edit box that
            ' is showing stays open.
            If DialogAddIn.TextBox1.Visible = False Then
                DialogAddIn.Close()
                DialogAddIn.Dispose()
            End If
        End If
    End Sub

    Private Sub DataGridView3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.Leave
        If Initialized = False Then Exit Sub
        Dim dgv3 As DataGridView = CType(sender, DataGridView)
        Dim Xiew As Integer = dgv3.CurrentCellAddress.X
        Dim Yiew As Integer = dgv3.CurrentCellAddress.Y
        If Xiew >= 0 And Yiew >= 0 Then
            ' Leaving DataGridView3 shows its selection in light orange and hides the custom
            ' tooltip.
            dgv3(Xiew, Yiew).Style.SelectionBackColor = System.Drawing.Color.FromArgb(255, 190, 0) ' 薄いオレンジ
            dgv3(Xiew, Yiew).Style.SelectionForeColor = System.Drawing.Color.Black
        End If
        Call DialogToolTipHide() 'Call付き
    End Sub
#End Region


End Class
