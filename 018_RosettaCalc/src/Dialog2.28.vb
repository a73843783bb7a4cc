' Drives a settings dialog in which the radio buttons RBx1–RBx5 and their paired labels LBx choose
' a slot. Each slot remembers a row key of DataGridView1 and one choice in each of four radio
' groups (RBxw, RBxL, RBxc, RBxp). RBXS_Change loads the checked slot's stored choices into the
' controls and marks its row. Clicks, Enter presses and check box edits in DataGridView1 mark a
' row and call SYGNumbersSaving, which writes the current choices back into the slot arrays. The
' hover handlers swap colors and show tool tips, a non-left press on a slot opens DialogFont with
' that slot's font, and DataGridView2's column 5 check boxes are copied into CBa before
' SyoGenGoChanged, CountingRodNumeralsChanged and the procRdix/procBina-style routines rerun.
' CHGbyPG is raised while the code itself changes radio buttons, and most handlers do nothing
' until Initialized is set.
Option Strict Off
Option Explicit On
Imports System.Drawing
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-row check boxes whose BackColor and ForeColor DataGridView2 copies into its rows; there
    ''' must be at least as many entries as DataGridView2 has rows.
    ''' </summary>
    Private CBx() As CheckBox
    ''' <summary>
    ''' Check boxes mirroring DataGridView2's column 5 values row by row, filled in
    ''' DataGridView2_CurrentCellDirtyStateChanged.
    ''' </summary>
    Private CBa() As CheckBox
    ''' <summary>
    ''' Per-slot key of the marked DataGridView1 row, indexed by the position of the checked RBx
    ''' button; compared against column 0 to find that row again.
    ''' </summary>
    Private iCBxL() As String
    ''' <summary>
    ''' Buttons whose Name identifies a font slot; the matching one is handed to DialogFont through
    ''' LabelTagFontIndex.Tag.
    ''' </summary>
    Private BtF1() As Button
    ''' <summary>
    ''' Set when DGAD_Change first moves DataGridView2's current cell to (1, 0), so later calls
    ''' leave the user's position alone.
    ''' </summary>
    Private DGAD_1st As Boolean
    ''' <summary>
    ''' Fore color of the control under the mouse, saved on enter and restored on leave; radio
    ''' buttons and labels share it.
    ''' </summary>
    Private colorFore As Color
    ''' <summary>
    ''' Set when the content of a DataGridView2 cell is clicked.
    ''' </summary>
    Private dgvCellContentClick As Boolean
    ''' <summary>
    ''' Gates all four hover handlers; while False, entering or leaving a slot control changes no
    ''' colors and shows no tool tip.
    ''' </summary>
    Private colorSW As Boolean

    ''' <summary>
    ''' Loads the settings of the slot whose RBx is checked: highlights that slot, checks the stored
    ''' option in each of the four groups and marks the DataGridView1 row whose key is stored for
    ''' it.
    ''' </summary>
    Private Sub RBXS_Change()
        If Not Initialized Then Exit Sub
        Dim n1, n2, L As Integer
        Dim tmpSTR1 As String

        n2 = 0

        ' Every slot is reset to YellowGreen and the checked one raised to GreenYellow; n2 ends as
        ' the last checked index, or 0 if none is checked, in which case slot 0's data is loaded.
        For L = 0 To RBx.Length - 1
            RBx(L).BackColor = Color.YellowGreen
            LBx(L).BackColor = Color.YellowGreen
            If RBx(L).Checked = True Then
                RBx(L).BackColor = Color.GreenYellow
                LBx(L).BackColor = Color.GreenYellow
                n2 = L
            End If

        Next L
        tmpSTR1 = ""
        ' CHGbyPG stays True until the end so that handlers reading it can tell the changes made
        ' below from user changes.
        CHGbyPG = True
        tmpSTR1 = iCBxL(n2)

        ' Each iRBx array holds the chosen index per slot; e.g. with slot 2 checked and iRBxw(2) =
        ' 1, RBxw(1) becomes checked.
        RBxw(iRBxw(n2)).Checked = True
        RBxL(iRBxL(n2)).Checked = True
        RBxc(iRBxc(n2)).Checked = True
        RBxp(iRBxp(n2)).Checked = True

        ' Select moves focus, so this order makes focus end on the RBxL button.
        RBxp(iRBxp(n2)).Select()
        RBxL(iRBxL(n2)).Select()

        ' One pass both marks the matching row (column 1 check True, red check cell, chartreuse
        ' row) and clears every other row to the default style; if several rows share the key, the
        ' last one ends as current cell.
        For L = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item(0, L).Value = tmpSTR1 Then
                DataGridView1.Item(1, L).Value = True

                DataGridView1.Item(1, L).Style.BackColor = Color.Red
                DataGridView1.Item(1, L).Style.ForeColor = Color.Black
                For n1 = 2 To DataGridView1.ColumnCount - 1
                    DataGridView1.Item(n1, L).Style.BackColor = Color.Chartreuse
                    DataGridView1.Item(n1, L).Style.ForeColor = Color.Red
                Next n1
                ' Scrolls the marked row into view before making its check cell current.
                DataGridView1.FirstDisplayedScrollingRowIndex = L
                DataGridView1.CurrentCell = DataGridView1.Item(1, L)
            Else
                DataGridView1.Item(1, L).Value = False
                For n1 = 1 To DataGridView1.ColumnCount - 1
                    DataGridView1.Item(n1, L).Style.BackColor = DataGridView1.DefaultCellStyle.BackColor
                    DataGridView1.Item(n1, L).Style.ForeColor = DataGridView1.DefaultCellStyle.ForeColor
                Next n1

            End If

        Next L

        ' Column 0 holds the key compared above and is hidden again after each reload.
        DataGridView1.Columns(0).Visible = False
        CHGbyPG = False
    End Sub

    ''' <summary>
    ''' Repaints DataGridView2: each row takes its colors from the CBx entry of the same index,
    ''' columns 1 to 4 are forced to black on white, and focus moves to the grid.
    ''' </summary>
    Private Sub DGAD_Change()
        If Not Initialized Then Exit Sub
        DataGridView3.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        DataGridView2.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Red
        DataGridView2.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Dim jj As Integer
        Dim ii As Integer
        For ii = 0 To DataGridView2.RowCount - 1
            DataGridView2.Rows(ii).DefaultCellStyle.BackColor = CBx(ii).BackColor
            DataGridView2.Rows(ii).DefaultCellStyle.ForeColor = CBx(ii).ForeColor
            For jj = 0 To DataGridView2.ColumnCount - 1
                If jj > 0 And jj < 5 Then
                    DataGridView2(jj, ii).Style.BackColor = Color.White
                    DataGridView2(jj, ii).Style.ForeColor = Color.Black
                End If

            Next jj
        Next ii
        DataGridView2.Select()
        DataGridView2.Focus()

        ' Only on the first run does the current cell jump to column 1 of row 0, which needs the
        ' grid to have at least one row.
        If DGAD_1st = False Then
            DGAD_1st = True
            DataGridView2.CurrentCell = DataGridView2.Item(1, 0)
        End If
    End Sub
    ''' <summary>
    ''' Hover highlight for a slot radio button: saves its colors, paints it and its paired label
    ''' Chartreuse and shows the custom tool tip with the label's sample text and font.
    ''' </summary>
    Private Sub RBxs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBx5.MouseEnter, RBx4.MouseEnter, RBx3.MouseEnter, RBx2.MouseEnter, RBx1.MouseEnter
        If colorSW = False Then Exit Sub
        colorFore = CType(sender, RadioButton).ForeColor
        colorBack = CType(sender, RadioButton).BackColor
        CType(sender, RadioButton).BackColor = Color.Chartreuse
        Dim i As Integer
        Dim index As Integer
        Dim tipSTR2 As String
        index = 0
        ' Finds the sender's slot by reference; if it is not in RBx, index stays 0.
        For i = 0 To RBx.Length - 1
            If sender Is RBx(i) Then
                index = i
            End If
        Next i


        LBx(index).BackColor = Color.Chartreuse
        ' The Tag carries the font name to DialogToolTipShow through sender.tag below.
        RBx(index).Tag = LBx(index).Font.Name
        ToolTipFont = LBx(index).Font
        ' Read after the Chartreuse paint above, so the tool tip background is Chartreuse.
        ToolTipCLRB = RBx(index).BackColor
        ToolTipCLRF = RBx(index).ForeColor

        ToolTip1.SetToolTip(RBx(index), LBx(index).Text)
        ' The second tip is a usage hint (click switches slots 1 to 5, right-click changes the
        ' font) followed by the slot's current font name.
        tipSTR2 = "クリックで１～５の切替、右クリックでフォント変更" + vbCrLf + "現在の設定フォント：" + LBx(index).Font.Name
        ToolTip2.SetToolTip(RBx(index), tipSTR2)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Restores the colors saved on enter to both the radio button and its label; the label gets
    ''' the radio button's saved colors, which match because RBXS_Change paints both alike.
    ''' </summary>
    Private Sub RBxs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBx5.MouseLeave, RBx4.MouseLeave, RBx3.MouseLeave, RBx2.MouseLeave, RBx1.MouseLeave
        If colorSW = False Then Exit Sub
        CType(sender, RadioButton).ForeColor = colorFore
        CType(sender, RadioButton).BackColor = colorBack
        Dim i As Integer
        Dim index As Integer
        index = 0
        For i = 0 To RBx.Length - 1
            If sender Is RBx(i) Then
                index = i
            End If
        Next i

        LBx(index).ForeColor = colorFore
        LBx(index).BackColor = colorBack
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Any press other than with the left button opens DialogFont for the pressed slot; a left
    ''' press does nothing here beyond hiding the tool tip.
    ''' </summary>
    Private Sub RBxs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RBx5.MouseDown, RBx4.MouseDown, RBx3.MouseDown, RBx2.MouseDown, RBx1.MouseDown
        ' "DialogFont"
        Dim i As Integer
        Dim j As Integer
        Dim indexR As Integer
        Dim fPoint As System.Drawing.Point
        Dim tmpRB As System.Windows.Forms.RadioButton
        tmpRB = CType(sender, System.Windows.Forms.RadioButton)

        indexR = 0

        ' The slot is found by Name and defaults to 0 if none matches.
        For i = 0 To RBx.Length - 1
            If CType(RBx(i), RadioButton).Name = tmpRB.Name Then
                indexR = i
                Exit For
            End If
        Next

        DialogToolTipHide()
        ' Control.MouseButtons reads the buttons held at this moment rather than e.Button.
        If (Control.MouseButtons And MouseButtons.Left) <> MouseButtons.Left Then
            ' Hands the slot identity and its current font name to DialogFont through the Tags of
            ' two labels.
            LabelTagFontIndex.Tag = BtF1(indexR).Name
            LabelTagFontName.Tag = LBx(indexR).Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBx(indexR).BackColor

            ' Preselects the combo entry equal to the current font name; if none matches,
            ' SelectedIndex is left as it was.
            For j = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(j) = LBx(indexR).Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = j
                End If
            Next j
            ' Places the dialog 20 pixels left of and above the cursor, e.g. a cursor at (500,
            ' 300) puts its corner at (480, 280).
            fPoint = Control.MousePosition
            fPoint.X -= 20
            fPoint.Y -= 20
            DialogFont.Location = fPoint

            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub
    ''' <summary>
    ''' A left press on a label checks its slot's radio button; any other press opens DialogFont in
    ''' the same way as RBxs_MouseDown.
    ''' </summary>
    Private Sub LBxs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LBx1.MouseDown, LBx2.MouseDown, LBx4.MouseDown, LBx3.MouseDown, LBx5.MouseDown
        Dim i As Integer
        Dim j As Integer
        Dim indexL As Integer
        Dim fPoint As System.Drawing.Point
        Dim tmpLB As System.Windows.Forms.Label
        tmpLB = CType(sender, System.Windows.Forms.Label)

        indexL = 0

        For i = 0 To LBx.Length - 1
            If CType(LBx(i), System.Windows.Forms.Label).Name = tmpLB.Name Then
                indexL = i
                Exit For
            End If
        Next

        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            If RBx(indexL).Checked = False Then RBx(indexL).Checked = True
        Else
            LabelTagFontIndex.Tag = BtF1(indexL).Name
            LabelTagFontName.Tag = LBx(indexL).Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBx(indexL).BackColor
            For j = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(j) = LBx(indexL).Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = j
                End If
            Next j

            fPoint = Control.MousePosition
            fPoint.X -= 20
            fPoint.Y -= 20
            DialogFont.Location = fPoint

            DialogFont.Visible = True
            DialogFont.Activate()

        End If
    End Sub
    ''' <summary>
    ''' Mirror of RBxs_MouseEnter for labels; here the tool tip colors come from the label, which is
    ''' also already Chartreuse.
    ''' </summary>
    Private Sub LBxs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBx1.MouseEnter, LBx2.MouseEnter, LBx4.MouseEnter, LBx3.MouseEnter, LBx5.MouseEnter
        If colorSW = False Then Exit Sub
        colorFore = CType(sender, Label).ForeColor
        colorBack = CType(sender, Label).BackColor
        CType(sender, Label).BackColor = Color.Chartreuse
        Dim i As Integer
        Dim index As Integer
        Dim tipSTR2 As String
        index = 0
        For i = 0 To LBx.Length - 1
            If sender Is LBx(i) Then
                index = i
            End If
        Next i


        RBx(index).BackColor = Color.Chartreuse
        RBx(index).Tag = LBx(index).Font.Name
        ToolTipFont = LBx(index).Font
        ToolTipCLRB = LBx(index).BackColor
        ToolTipCLRF = LBx(index).ForeColor
        ToolTip1.SetToolTip(LBx(index), LBx(index).Text)
        tipSTR2 = "クリックで１～５の切替、右クリックでフォント変更" + vbCrLf + "現在の設定フォント：" + LBx(index).Font.Name
        ToolTip2.SetToolTip(LBx(index), tipSTR2)
        ' Passes RBx(index).Tag, just set to the font name, because the label's own Tag is not set
        ' here.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), RBx(index).Tag)

    End Sub
    ''' <summary>
    ''' Restores the saved colors to the label and its radio button, ending the hover started in
    ''' LBxs_MouseEnter.
    ''' </summary>
    Private Sub LBxs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBx1.MouseLeave, LBx2.MouseLeave, LBx4.MouseLeave, LBx3.MouseLeave, LBx5.MouseLeave
        If colorSW = False Then Exit Sub
        CType(sender, Label).ForeColor = colorFore
        CType(sender, Label).BackColor = colorBack
        Dim i As Integer
        Dim index As Integer
        index = 0
        For i = 0 To LBx.Length - 1
            If sender Is LBx(i) Then
                index = i
            End If
        Next i

        RBx(index).ForeColor = colorFore
        RBx(index).BackColor = colorBack
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Writes the dialog's state into the slot of the checked RBx: the key of the marked
    ''' DataGridView1 row into iCBxL, and the checked index of each of the four radio groups into
    ''' iRBxw, iRBxL, iRBxc and iRBxp.
    ''' </summary>
    Private Sub SYGNumbersSaving()
        Dim i As Integer
        Dim L As Integer
        Dim K As Integer
        Dim n2 As Integer
        Dim n3 As Integer
        With DataGridView1
            n2 = 0
            For i = 0 To RBx.Length - 1
                If RBx(i).Checked = True Then
                    n2 = i
                    ' Assigning the upper bound ends the loop after this pass, so the first
                    ' checked button wins.
                    i = RBx.Length
                End If
            Next i
            ' If no row has its check set, iCBxL keeps the slot's previous key.
            For i = 0 To .RowCount - 1
                If .Item(1, i).Value = True Then
                    iCBxL(n2) = .Item(0, i).Value
                    i = .RowCount
                End If
            Next i

            n3 = 0

            For K = 0 To RBxw.Length - 1
                If RBxw(K).Checked = True Then
                    n3 = K
                    K = RBxw.Length
                End If
            Next K
            ' E.g. with slot 1 checked and RBxw(2) checked, iRBxw(1) becomes 2, which RBXS_Change
            ' later uses to check RBxw(2) again.
            iRBxw(n2) = n3

            For L = 0 To RBxL.Length - 1
                If RBxL(L).Checked = True Then
                    n3 = L
                    L = RBxL.Length
                End If
            Next L
            iRBxL(n2) = n3
            For L = 0 To RBxc.Length - 1
                If RBxc(L).Checked = True Then
                    n3 = L
                    L = RBxc.Length
                End If
            Next L
            iRBxc(n2) = n3

            For L = 0 To RBxp.Length - 1
                If RBxp(L).Checked = True Then
                    n3 = L
                    L = RBxp.Length
                End If
            Next L
            iRBxp(n2) = n3

            ' Each label's text is then passed with its slot index K to SyoGenGo, together with a
            ' fixed sample value, and then to MinusSyoGenGo.
            For K = 0 To LBx.Length - 1
                SyoGenGo(K, "-987654321.01234", LBx(K).Text)

                MinusSyoGenGo(LBx(K).Text, K, LBx(K).Text)

            Next K
        End With

    End Sub
    ''' <summary>
    ''' Check box cells stay dirty until committed; committing at once makes the new Value readable
    ''' by SYGNumbersSaving on the same click.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellDirtyStateChanged

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        If dgv.IsCurrentCellDirty = True Then
            dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)

            SYGNumbersSaving()
        End If
    End Sub
    ''' <summary>
    ''' A click on a data cell marks that row as the slot's choice and repaints all rows. For
    ''' columns 5 to 7 it also checks RBxw1, RBxw2 or RBxw3 before saving.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim i As Integer
        Dim j As Integer
        Dim n3 As Integer
        Dim dgv As DataGridView
        If Initialized = False Then Exit Sub
        ' Header row clicks (row -1) are ignored.
        If e.RowIndex = -1 Then Exit Sub
        dgv = DirectCast(sender, DataGridView)
        With dgv
            For i = 0 To .RowCount - 1
                If i = e.RowIndex Then
                    .Item(1, i).Value = True
                    .Item(1, i).Style.BackColor = Color.Red
                    .Item(1, i).Style.ForeColor = Color.Black
                    For j = 2 To .ColumnCount - 1
                        .Item(j, i).Style.BackColor = Color.Chartreuse
                        .Item(j, i).Style.ForeColor = Color.Red
                    Next j
                Else
                    .Item(1, i).Value = False
                    For n3 = 1 To .ColumnCount - 1
                        .Item(n3, i).Style.BackColor = .DefaultCellStyle.BackColor
                        .Item(n3, i).Style.ForeColor = .DefaultCellStyle.ForeColor
                    Next n3
                End If
            Next i
        End With
        ' CHGbyPG brackets the radio change so that it counts as set by the code; e.g. a click in
        ' column 6 of row 4 marks row 4, checks RBxw2, then saves both.
        CHGbyPG = True
        Select Case e.ColumnIndex
            Case 5
                RBxw1.Checked = True
            Case 6
                RBxw2.Checked = True
            Case 7
                RBxw3.Checked = True
        End Select
        CHGbyPG = False
        SYGNumbersSaving()
    End Sub
    ''' <summary>
    ''' Gives the hovered row a hover look and shows the cell's text as a tip. The marked row keeps
    ''' its red and chartreuse look, while any other row is tinted Honeydew with PaleVioletRed text.
    ''' </summary>
    Private Sub DataGridView1_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter
        If Initialized = False Then Exit Sub
        Dim i As Integer
        Dim tipSTR1 As String
        Dim dgv As DataGridView
        tipSTR1 = ""

        dgv = DirectCast(sender, DataGridView)
        ' Nothing happens while the grid has no current cell (address -1).
        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' Focus is taken here and given to OK_Button in DataGridView1_MouseLeave.
            dgv.Focus()

            If dgv.Item(1, e.RowIndex).Value = True Then
                dgv.Item(1, e.RowIndex).Style.BackColor = Color.Red
                dgv.Item(1, e.RowIndex).Style.ForeColor = Color.Black
                For i = 2 To dgv.ColumnCount - 1
                    dgv.Item(i, e.RowIndex).Style.BackColor = Color.Chartreuse
                    dgv.Item(i, e.RowIndex).Style.ForeColor = Color.Red

                Next i
            Else
                dgv.Item(1, e.RowIndex).Style.BackColor = dgv.DefaultCellStyle.BackColor
                dgv.Item(1, e.RowIndex).Style.ForeColor = dgv.DefaultCellStyle.ForeColor
                For i = 2 To dgv.ColumnCount - 1
                    dgv.Item(i, e.RowIndex).Style.BackColor = Color.Honeydew
                    dgv.Item(i, e.RowIndex).Style.ForeColor = Color.PaleVioletRed

                Next i


            End If
            ' Tip text comes from columns 2 and up only; Nothing or DBNull values leave it blank.
            If e.ColumnIndex > 1 And e.RowIndex >= 0 Then
                If dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                ElseIf IsDBNull(dgv.Item(e.ColumnIndex, e.RowIndex).Value) Then
                Else
                    tipSTR1 = dgv.Item(e.ColumnIndex, e.RowIndex).Value
                End If
            End If

        End If
        ToolTipCLRB = dgv.DefaultCellStyle.BackColor
        ToolTipCLRF = dgv.DefaultCellStyle.ForeColor
        ToolTipFont = dgv.DefaultCellStyle.Font
        ' The three-state check box picks the tip style: Checked uses the standard ToolTip1,
        ' Indeterminate empties ToolTip1 and uses DialogToolTip1Show, and Unchecked sets no tip.
        Select Case Me.CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.SetToolTip(dgv, tipSTR1)
                DialogToolTipHide()

            Case CheckState.Indeterminate
                ToolTip1.SetToolTip(dgv, "")

                DialogToolTip1Show(tipSTR1, "")

            Case CheckState.Unchecked

        End Select
    End Sub
    ''' <summary>
    ''' Undoes the hover tint of the row being left: the marked row is repainted in its selected
    ''' colors and any other row returns to the default style.
    ''' </summary>
    Private Sub DataGridView1_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellMouseLeave
        If Initialized = False Then Exit Sub
        Dim i As Integer

        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)

        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then
            Exit Sub
        End If

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then

            If dgv.Item(1, e.RowIndex).Value = True Then
                dgv.Item(1, e.RowIndex).Style.BackColor = Color.Red
                dgv.Item(1, e.RowIndex).Style.ForeColor = Color.Black
                For i = 2 To dgv.ColumnCount - 1
                    dgv.Item(i, e.RowIndex).Style.BackColor = Color.Chartreuse
                    dgv.Item(i, e.RowIndex).Style.ForeColor = Color.Red

                Next i
            Else

                For i = 1 To dgv.ColumnCount - 1
                    dgv.Item(i, e.RowIndex).Style.BackColor = dgv.DefaultCellStyle.BackColor
                    dgv.Item(i, e.RowIndex).Style.ForeColor = dgv.DefaultCellStyle.ForeColor
                Next i
            End If
        End If
        DialogToolTipHide()
    End Sub
    Private Sub DataGridView1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.MouseLeave
        ' Moving focus to the OK button releases the focus DataGridView1_CellMouseEnter gave the
        ' grid.
        Me.OK_Button.Select()
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Enter marks the current cell's row as the slot's choice and clears all others. It then moves
    ''' the current cell one row up, or keeps it on row 0 for the top row, and saves.
    ''' </summary>
    Private Sub DataGridView1_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If Initialized = False Then Exit Sub
        Dim i As Integer
        Dim j As Integer
        Dim tmpINT As Integer
        Dim tmpINT1 As Integer
        Dim tmpINT2 As Integer
        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)
        If e.KeyCode = Keys.Enter Then
            For tmpINT1 = 0 To dgv.RowCount - 1
                dgv.Item(1, tmpINT1).Value = False
                For tmpINT2 = 1 To dgv.ColumnCount - 1
                    dgv.Item(tmpINT2, tmpINT1).Style.BackColor = dgv.DefaultCellStyle.BackColor
                    dgv.Item(tmpINT2, tmpINT1).Style.ForeColor = dgv.DefaultCellStyle.ForeColor
                Next tmpINT2
            Next tmpINT1

            ' Column and row are read before the repaint; e.g. Enter on column 3 of row 5 marks
            ' row 5 and makes (3, 4) current.
            tmpINT = dgv.CurrentCellAddress.X
            i = dgv.CurrentCellAddress.Y
            dgv.Item(1, i).Value = True
            dgv.Item(1, i).Style.BackColor = Color.Red
            dgv.Item(1, i).Style.ForeColor = Color.Black
            For j = 2 To dgv.ColumnCount - 1

                dgv.Item(j, i).Style.BackColor = Color.Chartreuse
                dgv.Item(j, i).Style.ForeColor = Color.Red
            Next j

            If i >= 1 Then
                dgv.CurrentCell = dgv.Item(tmpINT, i - 1)
                dgv.Item(tmpINT, i - 1).Selected = True
            Else
                dgv.CurrentCell = dgv.Item(tmpINT, 0)
                dgv.Item(tmpINT, 0).Selected = True
                dgv.CurrentCell = dgv.Item(tmpINT, 0)
            End If

            SYGNumbersSaving()

        End If
    End Sub
    ''' <summary>
    ''' Selection colors follow the column: black on red in the check column 1 and red on chartreuse
    ''' elsewhere, matching the marked row's cell colors.
    ''' </summary>
    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged

        If Initialized = False Then Exit Sub
        Dim dgv As DataGridView

        dgv = DirectCast(sender, DataGridView)
        If dgv.CurrentCellAddress.X = 1 Then
            dgv.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Red
            dgv.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Black
        Else
            dgv.DefaultCellStyle.SelectionBackColor = System.Drawing.Color.Chartreuse
            dgv.DefaultCellStyle.SelectionForeColor = System.Drawing.Color.Red
        End If
    End Sub
    ''' <summary>
    ''' After a header click the marked row is found again by its key in column 0 rather than by
    ''' position, so the marking follows the record whatever the row order; DGVRTL2 then runs.
    ''' </summary>
    Private Sub DataGridView1_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.ColumnHeaderMouseClick


        If Initialized = False Then Exit Sub
        Dim i As Integer
        Dim j As Integer
        Dim n2 As Integer
        Dim n3 As Integer

        n2 = 0
        For i = 0 To RBx.Length - 1
            If RBx(i).Checked = True Then
                n2 = i
            End If
        Next i
        Dim tmpSTR1 As String
        tmpSTR1 = ""
        tmpSTR1 = iCBxL(n2)
        For j = 0 To DataGridView1.RowCount - 1
            If DataGridView1.Item(0, j).Value = tmpSTR1 Then
                DataGridView1.Item(1, j).Value = True
                DataGridView1.Item(1, j).Style.BackColor = Color.Red
                DataGridView1.Item(1, j).Style.ForeColor = Color.Black
                For n3 = 2 To DataGridView1.ColumnCount - 1
                    DataGridView1.Item(n3, j).Style.BackColor = Color.Chartreuse
                    DataGridView1.Item(n3, j).Style.ForeColor = Color.Red
                Next n3
                DataGridView1.FirstDisplayedScrollingRowIndex = j
                DataGridView1.CurrentCell = DataGridView1.Item(1, j)
            Else
                DataGridView1.Item(1, j).Value = False
                For n3 = 1 To DataGridView1.ColumnCount - 1
                    DataGridView1.Item(n3, j).Style.BackColor = DataGridView1.DefaultCellStyle.BackColor
                    DataGridView1.Item(n3, j).Style.ForeColor = DataGridView1.DefaultCellStyle.ForeColor
                Next n3

            End If


        Next j
        DataGridView1.Columns(0).Visible = False
        DGVRTL2()

    End Sub
    Private Sub DataGridView2_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.CurrentCellDirtyStateChanged

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ' Only column 0 and column 5 edits are committed here, yet the recalculation below runs on
        ' every dirty change.
        If dgv.CurrentCellAddress.X = 0 Or dgv.CurrentCellAddress.X = 5 Then
            If dgv.IsCurrentCellDirty = True Then
                dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End If
        ' Copies column 5 of every row into the CBa entry of the same index, so CBa needs at least
        ' RowCount entries. Every dependent routine then reruns, including procRdix for indexes 0
        ' to 4.
        Dim i As Integer
        For i = 0 To dgv.RowCount - 1
            CBa(i).Checked = dgv.Item(5, i).Value
        Next
        SyoGenGoChanged()
        CountingRodNumeralsChanged()
        Dim j As Integer
        For j = 0 To 4
            procRdix(j)
        Next j
        procBina()
        procOcta()
        procDeci()
        procHexa()
    End Sub
    ''' <summary>
    ''' Repaints DataGridView2 with the same colors as DGAD_Change, closes and disposes DialogAddIn
    ''' if it is not yet disposed, then restores the clicked cell as current.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Dim i As Integer
        Dim j As Integer
        Dim CnColumn As Integer
        Dim CnRow As Integer

        If Initialized = False Then Exit Sub

        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)
        CnColumn = e.ColumnIndex
        CnRow = e.RowIndex
        With dgv
            For i = 0 To .RowCount - 1
                For j = 0 To .ColumnCount - 1
                    ' Columns 0 and 5 and up take the row's CBx colors, and columns 1 to 4 are
                    ' black on white.
                    If j <= 0 Or j >= 5 Then
                        .Item(j, i).Style.BackColor = CBx(i).BackColor
                        .Item(j, i).Style.ForeColor = CBx(i).ForeColor
                    Else
                        .Item(j, i).Style.BackColor = Color.White
                        .Item(j, i).Style.ForeColor = Color.Black
                    End If

                Next j
            Next i
        End With

        If DialogAddIn.IsDisposed = False Then
            DialogAddIn.Close()
            DialogAddIn.Dispose()
        End If
        ' Clicks in column 0 and on headers leave the current cell to the grid.
        If CnColumn > 0 And CnRow >= 0 Then
            dgv.CurrentCell = dgv.Item(CnColumn, CnRow)
        End If
    End Sub
    Private Sub DataGridView2_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        dgvCellContentClick = True
    End Sub

End Class
