' Event handlers behind the dialog's grids, radio buttons and labels. They copy strings into
' DataGridView2, keep button colours in step with their checked state, and pass setting changes on
' to save routines. A double-click or Enter in DataGridView3 copies the chosen cell's text into
' DataGridView2's current cell after a Yes/No prompt, and Ctrl+X/C/V and Delete go to the
' add-cut/copy/paste procedures. The five RBk buttons and their LBk labels pick one of five slots,
' and RBKS_Change loads that slot's stored indexes into the other button groups while CHGbyPG is
' raised. Each CheckedChanged handler returns early while Initialized is False, and hover handlers
' share colorFore/colorBack so a leave can restore what an enter saved.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    '   [  Sub 他 Part 1 : Dialog Windows angouka and syo-gou シンボル関連 ] 
    '   SYG   ｼﾝﾎﾞﾙ記号関連＝Symbol Characters

    '   複数コントロールに対する識別用コントロール配列
    ' 2013.08.20

    Dim RBk() As RadioButton
    ''' <summary>
    ''' RBkS is indexed through iRBkS(slot), so checking RBkS(iRBkS(slot)) restores that slot's
    ''' stored choice.
    ''' </summary>
    Dim RBkS() As RadioButton
    ''' <summary>
    ''' RBky, RBkc and RBkd work the same way, through iRBky, iRBkc and iRBkd indexed by the RBk
    ''' slot.
    ''' </summary>
    Dim RBky() As RadioButton
    Dim RBkc() As RadioButton
    Dim RBkd() As RadioButton
    ''' <summary>
    ''' Each CBkc box takes its Checked state from iCBkc(box)(slot) when a slot is selected.
    ''' </summary>
    Dim CBkc() As CheckBox
    ''' <summary>
    ''' Each row of RBkn is its own button group, and iRBkn(row)(slot) picks which button in that
    ''' row gets checked.
    ''' </summary>
    Dim RBkn()() As RadioButton
    '           RBk1     RBk2     RBk3     RBk4     RBk5        
    Dim exKJD() As String       ' 漢字「仮仮仮」　　文化圈範囲
    ''' <summary>
    ''' The value at a slot is an index into RBkS; for example, if iRBkS(2) = 4, selecting the third
    ''' RBk checks RBkS(4).
    ''' </summary>
    Dim iRBkS() As Integer
    ''' <summary>
    ''' The first index is the check box and the second is the slot, so iCBkc(1)(3) is CBkc(1)'s
    ''' state for slot 3.
    ''' </summary>
    Dim iCBkc()() As Boolean      'Tab2用の漢字設定値

    ''' <summary>
    ''' Indexed like RBk and LBk; a right click stores BtF2(slot).Name in LabelTagFontIndex.Tag so
    ''' DialogFont knows which slot's font it is editing.
    ''' </summary>
    Dim BtF2() As Button

    ' 2013.11.05 Tab4 タグのフォント変更用ーローカル変数
    '2013.7.31

    Private Sub DataGridView3_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView3.CellMouseDoubleClick
        If Initialized = False Then Exit Sub
        ' Timer1 is stopped on every double-click once initialised, even when nothing ends up
        ' copied.
        Timer1.Stop()

        Dim iC As Integer
        Dim dgv As DataGridView = CType(sender, DataGridView)
        iC = e.ColumnIndex
        Dim iR As Integer = e.RowIndex
        ' A negative index means a header was clicked, which copies nothing.
        If iC >= 0 And iR >= 0 Then
            ' DBNull is tested before the string comparison so that comparison never sees DBNull.
            If dgv.Item(iC, iR).Value Is DBNull.Value Then Exit Sub
            If dgv.Item(iC, iR).Value = "" Then Exit Sub
            ' A target is accepted only in DataGridView2 columns 1 to 4 with a current row; with
            ' column 0 or 5 and above the handler exits without copying.
            If DataGridView2.CurrentCellAddress.X > 0 And DataGridView2.CurrentCellAddress.X < 5 And DataGridView2.CurrentCellAddress.Y >= 0 Then
                ' The target cell is scrolled into view so the user sees what will be filled or
                ' replaced before answering.
                If Not DataGridView2.CurrentCell.Displayed Then
                    DataGridView2.FirstDisplayedCell = DataGridView2.CurrentCell
                End If
                ' DBNull or an empty target gets the "register here" prompt; any other content
                ' gets the overwrite prompt with an exclamation icon; Yes copies the source value
                ' as a string.
                If DataGridView2.CurrentCell.Value Is DBNull.Value Then
                    Dim result As DialogResult = MessageBox.Show("上の追加文字列登録用の" + vbCrLf + _
                                                                 "現在のカーソル位置へ登録します。" + vbCrLf + _
                                                                 "よろしいですか？", _
                        "登録の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If result = DialogResult.Yes Then
                        DataGridView2.CurrentCell.Value = dgv.Item(iC, iR).Value.ToString
                    Else
                        Exit Sub
                    End If

                Else      '' DataGridView2.CurrentCell.ValueがNULLでない時
                    If DataGridView2.CurrentCell.Value = "" Then
                        Dim result As DialogResult = MessageBox.Show("上の追加文字列登録用の" + vbCrLf + _
                                                                     "現在のカーソル位置へ登録します。" + vbCrLf + _
                                                                     "よろしいですか？", _
                            "登録の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If result = DialogResult.Yes Then
                            DataGridView2.CurrentCell.Value = dgv.Item(iC, iR).Value.ToString
                        Else
                            Exit Sub
                        End If

                    Else
                        Dim result As DialogResult = MessageBox.Show("上の追加文字列登録用の" + vbCrLf + _
                                                                     "現在のカーソル位置の内容を、書き換えようとしています。" + vbCrLf + _
                                                                     "変更してよろしいですか？", _
                            "書き換えの確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        If result = DialogResult.Yes Then
                            DataGridView2.CurrentCell.Value = dgv.Item(iC, iR).Value.ToString
                        Else
                            Exit Sub
                        End If
                    End If
                End If
            Else
                Exit Sub
            End If
        End If
    End Sub
    Private Sub DataGridView3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.MouseLeave
        Dim dgv As DataGridView = CType(sender, DataGridView)

        If dgv.EditingControl IsNot Nothing Then
            If dgv.EditingControl.Enabled And Not OverEditor(dgv) Then

                dgv.EndEdit()
            End If
        End If
        Dim R As Rectangle = dgv.ClientRectangle
        Dim P As Point = MousePosition
        Dim B As Boolean
        P = dgv.PointToClient(P)
        B = R.Contains(P)

        If B = False Then
            OK_Button.Select()
        End If
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' True while the pointer is over the grid's editing control. Under Mono the grid reports a mouse
    ''' leave as that control opens under the pointer, which is no leave of the cell being typed in.
    ''' </summary>
    Private Function OverEditor(ByVal dgv As DataGridView) As Boolean
        ' MousePosition is in screen coordinates, so the editor's client rectangle is converted to
        ' screen space before the test.
        Return dgv.EditingControl IsNot Nothing AndAlso dgv.EditingControl.RectangleToScreen(dgv.EditingControl.ClientRectangle).Contains(MousePosition)
    End Function
    Private Sub DataGridView3_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView3.KeyDown
        If Initialized = False Then Exit Sub

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim iC As Integer = dgv.CurrentCellAddress.X
        ' Keys act on the grid's current cell rather than on the pointer position.
        Dim iR As Integer = dgv.CurrentCellAddress.Y

        Select Case e.KeyCode
            Case Keys.Return
                If iC >= 0 And iR >= 0 Then
                    ' OrElse skips the empty-string comparison when the value is DBNull.
                    If dgv.Item(iC, iR).Value Is DBNull.Value OrElse dgv.Item(iC, iR).Value = "" Then Exit Select
                    ' Same column 1 to 4 rule and prompts as the double-click path, but Timer1 is
                    ' untouched and a No answer still falls through to the column resize below.
                    If DataGridView2.CurrentCellAddress.X > 0 And DataGridView2.CurrentCellAddress.X < 5 And DataGridView2.CurrentCellAddress.Y >= 0 Then
                        If Not DataGridView2.CurrentCell.Displayed Then
                            DataGridView2.FirstDisplayedCell = DataGridView2.CurrentCell
                        End If
                        If DataGridView2.CurrentCell.Value Is DBNull.Value Then
                            Dim result As DialogResult = MessageBox.Show("上の追加文字列登録用の" + vbCrLf + _
                                                                         "現在のカーソル位置へ登録します。" + vbCrLf + _
                                                                         "よろしいですか？", _
                                "登録の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If result = DialogResult.Yes Then
                                DataGridView2.CurrentCell.Value = dgv.Item(iC, iR).Value.ToString
                            End If

                        Else
                            If DataGridView2.CurrentCell.Value = "" Then
                                Dim result As DialogResult = MessageBox.Show("上の追加文字列登録用の" + vbCrLf + _
                                                                             "現在のカーソル位置へ登録します。" + vbCrLf + _
                                                                             "よろしいですか？", _
                                    "登録の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                                If result = DialogResult.Yes Then
                                    DataGridView2.CurrentCell.Value = dgv.Item(iC, iR).Value.ToString
                                End If
                            Else
                                Dim result As DialogResult = MessageBox.Show("上の追加文字列登録用の" + vbCrLf + _
                                                                             "現在のカーソル位置の内容を、書き換えようとしています。" + vbCrLf + _
                                                                             "変更してよろしいですか？", _
                                    "書き換えの確認", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                                If result = DialogResult.Yes Then
                                    DataGridView2.CurrentCell.Value = dgv.Item(iC, iR).Value.ToString
                                End If
                            End If
                        End If
                    End If
                End If

            Case Keys.X
                ' Control.ModifierKeys is read at the moment of the key press, so only Ctrl+X,
                ' Ctrl+C and Ctrl+V reach the clipboard procedures.
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    '' (specialKey and Keys.value) = So use it
                    Proc_AddCut()
                End If
            Case Keys.C
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    '' (specialKey and Keys.value) = So use it
                    Proc_AddCopy()
                End If
            Case Keys.V
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    '' (specialKey and Keys.value) = So use it
                    Proc_AddPaste()
                End If
            ' Delete needs no modifier and does the same as Ctrl+X.
            Case Keys.Delete
                Proc_AddCut()
        End Select
        ' Runs after every key, handled or not, so the columns refit after a cut or paste changes
        ' cell text.
        DataGridView3.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub
    Private Sub DataGridView3_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView3.EditingControlShowing
        Dim tb As DataGridViewTextBoxEditingControl = TryCast(e.Control, DataGridViewTextBoxEditingControl)
        ' Only text-box editors are tinted; any other editor type keeps its style.
        If tb Is Nothing Then
            Exit Sub
        End If
        e.CellStyle.BackColor = Color.Tomato
    End Sub


    Private Sub RBxws_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxw2.MouseEnter, RBxw0.MouseEnter, RBxw3.MouseEnter, RBxw1.MouseEnter
        ' The tooltip text comes from what ToolTip1 and ToolTip2 hold for the sender, together
        ' with its Tag.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub RBxws_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxw2.MouseLeave, RBxw0.MouseLeave, RBxw3.MouseLeave, RBxw1.MouseLeave
        ' The saved colours are put back first, then the back colour is replaced by yellow or
        ' yellow-green by checked state, matching RBxws_Color.
        CType(sender, RadioButton).ForeColor = colorFore
        CType(sender, RadioButton).BackColor = colorBack

        If CType(sender, RadioButton).Checked Then
            CType(sender, RadioButton).BackColor = Color.Yellow
        Else
            CType(sender, RadioButton).BackColor = Color.YellowGreen
        End If
        DialogToolTipHide()
    End Sub

    Private Sub RBxws_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxw2.CheckedChanged, RBxw0.CheckedChanged, RBxw3.CheckedChanged, RBxw1.CheckedChanged
        If Initialized = False Then Exit Sub
        ' Recolouring also runs during programmatic changes; only the save is skipped while
        ' CHGbyPG is set.
        RBxws_Color()
        If CHGbyPG Then Exit Sub
        SYGNumbersSaving()

    End Sub
    ''' <summary>
    ''' The checked member of RBxw becomes yellow and every other member yellow-green.
    ''' </summary>
    Private Sub RBxws_Color()                          ' 2013.8.20 色をセット
        Dim i As Integer
        For i = 0 To RBxw.Length - 1
            RBxw(i).BackColor = Color.YellowGreen
            If RBxw(i).Checked Then
                RBxw(i).BackColor = Color.Yellow
            End If
        Next
    End Sub
    Private Sub RBxLss_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
RBxL03.CheckedChanged, RBxL04.CheckedChanged, RBxL00.CheckedChanged, RBxL01.CheckedChanged, _
            RBxL05.CheckedChanged, RBxL06.CheckedChanged, RBxL07.CheckedChanged, RBxL28.CheckedChanged, RBxL08.CheckedChanged, _
            RBxL09.CheckedChanged, RBxL10.CheckedChanged, RBxL11.CheckedChanged, RBxL12.CheckedChanged, RBxL29.CheckedChanged, _
            RBxL30.CheckedChanged, RBxL13.CheckedChanged, RBxL18.CheckedChanged, RBxL27.CheckedChanged, RBxL31.CheckedChanged, _
            RBxL17.CheckedChanged, RBxL16.CheckedChanged, RBxL15.CheckedChanged, RBxL14.CheckedChanged, RBxL02.CheckedChanged, _
            RBxL19.CheckedChanged, RBxL20.CheckedChanged, RBxL21.CheckedChanged, RBxL22.CheckedChanged, RBxL23.CheckedChanged, _
            RBxL24.CheckedChanged, RBxL25.CheckedChanged, RBxL26.CheckedChanged, RBxL33.CheckedChanged, RBxL32.CheckedChanged, _
            RBxL35.CheckedChanged, RBxL34.CheckedChanged, RBxL36.CheckedChanged, RBxL37.CheckedChanged, RBxL40.CheckedChanged, _
            RBxL41.CheckedChanged, RBxL45.CheckedChanged, RBxL48.CheckedChanged, RBxL39.CheckedChanged, RBxL38.CheckedChanged, RBxL46.CheckedChanged, _
            RBxL44.CheckedChanged, RBxL42.CheckedChanged, RBxL43.CheckedChanged, RBxL47.CheckedChanged, RBxL49.CheckedChanged, _
            RBxL52.CheckedChanged, RBxL51.CheckedChanged, RBxL53.CheckedChanged, RBxL50.CheckedChanged, RBxL55.CheckedChanged, _
            RBxL54.CheckedChanged, RBxL56.CheckedChanged, RBxL64.CheckedChanged, RBxL63.CheckedChanged, RBxL62.CheckedChanged, _
            RBxL61.CheckedChanged, RBxL60.CheckedChanged, RBxL59.CheckedChanged, RBxL58.CheckedChanged, RBxL57.CheckedChanged, _
            RBxL65.CheckedChanged

        If Initialized = False Then Exit Sub
        ' CheckedChanged fires for both the button turning off and the one turning on, so one
        ' click can call SYGNumbersSaving twice.
        If CHGbyPG Then Exit Sub
        SYGNumbersSaving()
    End Sub
    Private Sub RBxcs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxc0.CheckedChanged, RBxc3.CheckedChanged, RBxc5.CheckedChanged, RBxc6.CheckedChanged, RBxc1.CheckedChanged, RBxc2.CheckedChanged, RBxc4.CheckedChanged, RBxc7.CheckedChanged
        If Initialized = False Then Exit Sub
        If CHGbyPG Then Exit Sub
        SYGNumbersSaving()
    End Sub
    Private Sub LBxcS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBxc2.Click, LBxc1.Click, LBxc6.Click, LBxc5.Click, LBxc3.Click, LBxc0.Click, LBxc4.Click, LBxc7.Click
        If Initialized = False Then Exit Sub
        Dim LBx As Label = CType(sender, Label)
        Dim ibk As Integer = 0

        ' The loop does not stop at a match; if no name matches, ibk stays 0 and RBxc(0) gets
        ' checked.
        For i As Integer = 0 To LBxc.Length - 1
            If LBx.Name = LBxc(i).Name Then ibk = i
        Next
        ' Checking from code raises RBxcs_CheckedChanged, which does the saving.
        RBxc(ibk).Checked = True

    End Sub
    Private Sub RBxps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBxp0.CheckedChanged, RBxp1.CheckedChanged, RBxp2.CheckedChanged, RBxp3.CheckedChanged, RBxp4.CheckedChanged, RBxp9.CheckedChanged, RBxp6.CheckedChanged, RBxp7.CheckedChanged, RBxp5.CheckedChanged, RBxp8.CheckedChanged, RBxpA.CheckedChanged
        If Initialized = False Then Exit Sub
        If CHGbyPG Then Exit Sub
        SYGNumbersSaving()
    End Sub
    Private Sub LBxpS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBxp9.Click, LBxp4.Click, LBxp3.Click, LBxp2.Click, LBxp1.Click, LBxp0.Click, LBxp6.Click, LBxp7.Click, LBxp5.Click, LBxp8.Click, LBxpA.Click
        If Initialized = False Then Exit Sub
        Dim LBx As Label = CType(sender, Label)
        Dim ibk As Integer = 0

        ' Same name lookup as LBxcS_Click: index 0 when nothing matches.
        For i As Integer = 0 To LBxp.Length - 1
            If LBx.Name = LBxp(i).Name Then ibk = i
        Next
        ' Checking from code raises RBxps_CheckedChanged, which does the saving.
        RBxp(ibk).Checked = True
    End Sub

    Private Sub RBks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBk5.CheckedChanged, RBk4.CheckedChanged, RBk3.CheckedChanged, RBk2.CheckedChanged, RBk1.CheckedChanged
        If Initialized = False Then Exit Sub
        RBKS_Change()
        ' RBKS_Change has just repainted the sender Gold or Goldenrod, so colorBack picks that up
        ' and the next mouse leave restores the new colour rather than the one saved on entry.
        colorBack = CType(sender, RadioButton).BackColor

    End Sub
    Private Sub RBKS_Change()
        Dim isel As Integer = 0

        ' Every slot is painted Goldenrod and the checked one Gold; isel ends as the checked slot,
        ' or 0 if none is checked.
        For i As Integer = 0 To RBk.Length - 1
            RBk(i).BackColor = Color.Goldenrod
            LBk(i).BackColor = Color.Goldenrod

            If RBk(i).Checked Then
                RBk(i).BackColor = Color.Gold
                LBk(i).BackColor = Color.Gold
                isel = i
            End If
        Next
        ' CHGbyPG stays True while the other groups are set from code, so the handlers here that
        ' test it skip SYGNumbersSaving.
        CHGbyPG = True
        ' For example, with the third RBk checked and iRBkS(2) = 5, RBkS(5) is checked and given
        ' focus.
        RBkS(iRBkS(isel)).Checked = True
        RBkS(iRBkS(isel)).Select()
        RBky(iRBky(isel)).Checked = True
        RBkc(iRBkc(isel)).Checked = True
        RBkd(iRBkd(isel)).Checked = True
        RBkd9x.Text = exKJD(isel)
        For i As Integer = 0 To CBkc.Length - 1
            CBkc(i).Checked = iCBkc(i)(isel)
        Next
        ' Each row gets its own stored index: row i checks RBkn(i)(iRBkn(i)(isel)).
        For i As Integer = 0 To RBkn.Length - 1
            RBkn(i)(iRBkn(i)(isel)).Checked = True
        Next
        ' The flag is cleared before MuryouTaisuu runs, so that call sees normal state.
        CHGbyPG = False
        MuryouTaisuu()
        Return
    End Sub
    Private Sub RBks_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBk5.MouseEnter, RBk4.MouseEnter, RBk3.MouseEnter, RBk2.MouseEnter, RBk1.MouseEnter
        ' Hover effects only happen while colorSW is True; the current colours are saved for
        ' RBks_MouseLeave to restore.
        If colorSW Then
            colorFore = CType(sender, RadioButton).ForeColor
            colorBack = CType(sender, RadioButton).BackColor

            CType(sender, RadioButton).BackColor = Color.Khaki

            Dim iKnj As Integer = 0
            ' Setting i past the end stops the loop at the first match.
            For i As Integer = 0 To RBk.Length - 1
                If sender Is RBk(i) Then
                    iKnj = i
                    i = RBk.Length
                End If
            Next

            LBk(iKnj).BackColor = Color.Khaki
            ToolTipFont = LBk(iKnj).Font
            ' The button has just been set to Khaki, so ToolTipCLRB becomes Khaki; the font is the
            ' label's font.
            ToolTipCLRB = RBk(iKnj).BackColor
            ToolTipCLRF = RBk(iKnj).ForeColor

            TT1Bound(iKnj + 5)
            ' TT1Bound sets TT1BoundL and TT1BoundR, and Boolean.ToString writes them as True or
            ' False, e.g. "KanjiBunkaKen,True,False".
            RBk(iKnj).Tag = "KanjiBunkaKen," + TT1BoundL.ToString + "," + TT1BoundR.ToString

            Dim s As String = LBk(iKnj).Text
            ' When both flags are True, the label text is stacked one character per line, so "ABC"
            ' becomes "A", "B" and "C" on separate lines.
            If TT1BoundL And TT1BoundR Then
                Dim ss As String = s.Substring(0, 1)
                For i As Integer = 1 To s.Length - 1
                    ss = ss + vbCrLf + s.Substring(i, 1)
                Next
                s = ss
            End If
            ToolTip1.SetToolTip(RBk(iKnj), s)

            Dim ss2 As String = "クリックで１～５の切替、右クリックでフォント変更" + vbCrLf + "現在の設定フォント：" + LBk(iKnj).Font.Name
            ToolTip2.SetToolTip(RBk(iKnj), ss2)

            ' TT1Clear runs after the tooltip texts are set and before the custom tooltip is
            ' shown.
            TT1Clear()
            DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        End If
    End Sub
    Private Sub RBks_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBk5.MouseLeave, RBk4.MouseLeave, RBk3.MouseLeave, RBk2.MouseLeave, RBk1.MouseLeave
        If colorSW Then
            CType(sender, RadioButton).ForeColor = colorFore
            CType(sender, RadioButton).BackColor = colorBack
            ' Both the button and its label are restored, because RBks_MouseEnter tinted both.
            Dim iKnj As Integer = 0
            For i As Integer = 0 To RBk.Length - 1
                If sender Is RBk(i) Then
                    iKnj = i
                    i = RBk.Length
                End If
            Next
            LBk(iKnj).ForeColor = colorFore
            LBk(iKnj).BackColor = colorBack
            DialogToolTipHide()
        End If
    End Sub
    Private Sub RBks_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RBk5.MouseDown, RBk4.MouseDown, RBk3.MouseDown, RBk2.MouseDown, RBk1.MouseDown
        Dim rb As RadioButton = CType(sender, RadioButton)
        Dim isel As Integer = 0

        For i As Integer = 0 To RBk.Length - 1
            If RBk(i).Name = rb.Name Then
                isel = i
                Exit For
            End If
        Next
        DialogToolTipHide()
        ' Control.MouseButtons is read instead of e.Button; any press without the left button
        ' opens the font dialog, while a left press just checks the radio button as usual.
        If (Control.MouseButtons And MouseButtons.Left) <> System.Windows.Forms.MouseButtons.Left Then
            LabelTagFontIndex.Tag = BtF2(isel).Name
            LabelTagFontName.Tag = LBk(isel).Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBk(isel).BackColor

            ' The loop does not stop at a match; if the font name is not listed, the combo box
            ' keeps its previous selection.
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBk(isel).Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            ' The dialog is placed 20 pixels up and left of the pointer so it opens under the
            ' cursor.
            Dim pos As Point = MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If

    End Sub
    Private Sub LBks_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LBk2.MouseDown, LBk4.MouseDown, LBk3.MouseDown, LBk5.MouseDown, LBk1.MouseDown
        Dim rb As Label = CType(sender, Label)
        Dim isel As Integer = 0

        For i As Integer = 0 To LBk.Length - 1
            If LBk(i).Name = rb.Name Then
                isel = i
                Exit For
            End If
        Next
        DialogToolTipHide()
        ' A left click checks the matching RBk, which raises RBks_CheckedChanged and so
        ' RBKS_Change; other buttons open DialogFont just as RBks_MouseDown does.
        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            If RBk(isel).Checked = False Then
                RBk(isel).Checked = True
            End If
        Else
            LabelTagFontIndex.Tag = BtF2(isel).Name
            LabelTagFontName.Tag = LBk(isel).Font.Name
            DialogFont.TableLayoutPanel1.BackColor = LBk(isel).BackColor

            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBk(isel).Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            Dim pos As Point = MousePosition
            pos.X = pos.X - 20
            pos.Y = pos.Y - 20
            DialogFont.Location = pos
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    Private Sub LBks_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBk2.MouseEnter, LBk4.MouseEnter, LBk3.MouseEnter, LBk5.MouseEnter, LBk1.MouseEnter

        ' Mirrors RBks_MouseEnter from the label side: both controls turn Khaki, and the tooltip
        ' colours come from the now-Khaki label.
        If colorSW Then
            colorFore = CType(sender, Label).ForeColor
            colorBack = CType(sender, Label).BackColor

            CType(sender, Label).BackColor = Color.Khaki
            Dim iKnj As Integer = 0
            For i As Integer = 0 To LBk.Length - 1
                If sender Is LBk(i) Then
                    iKnj = i
                    i = LBk.Length
                End If
            Next
            RBk(iKnj).BackColor = Color.Khaki
            ToolTipFont = LBk(iKnj).Font
            ToolTipCLRB = LBk(iKnj).BackColor
            ToolTipCLRF = LBk(iKnj).ForeColor

            TT1Bound(iKnj + 5)
            LBk(iKnj).Tag = "KanjiBunkaKen," + TT1BoundL.ToString + "," + TT1BoundR.ToString

            Dim s As String = LBk(iKnj).Text

            If TT1BoundL And TT1BoundR Then
                Dim ss As String = s.Substring(0, 1)
                For i As Integer = 1 To s.Length - 1
                    ss = ss + vbCrLf + s.Substring(i, 1)
                Next
                s = ss
            End If
            ToolTip1.SetToolTip(LBk(iKnj), s)                             'for Final screen display

            Dim ss2 As String = "クリックで１～５の切替、右クリックでフォント変更" + vbCrLf + "現在の設定フォント：" + LBk(iKnj).Font.Name
            ToolTip2.SetToolTip(LBk(iKnj), ss2)

            TT1Clear()
            DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        End If

    End Sub
    Private Sub LBks_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBk2.MouseLeave, LBk4.MouseLeave, LBk3.MouseLeave, LBk5.MouseLeave, LBk1.MouseLeave
        ' Restores the colours saved by LBks_MouseEnter on both the label and its button.
        If colorSW Then
            CType(sender, Label).ForeColor = colorFore
            CType(sender, Label).BackColor = colorBack

            Dim iKnj As Integer = 0
            For i As Integer = 0 To LBk.Length - 1
                If sender Is LBk(i) Then
                    iKnj = i
                    i = LBk.Length
                End If
            Next
            RBk(iKnj).ForeColor = colorFore
            RBk(iKnj).BackColor = colorBack
            DialogToolTipHide()
        End If
    End Sub

    Private Sub RBkSs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBkSB.CheckedChanged, _
       RBkS3.CheckedChanged, RBkS1.CheckedChanged, RBkSZ.CheckedChanged, RBkS2.CheckedChanged, RBkSH.CheckedChanged, _
       RBkS5.CheckedChanged, RBkSJ.CheckedChanged, RBkSI.CheckedChanged, RBkS0.CheckedChanged, RBkSN.CheckedChanged, _
       RBkS6.CheckedChanged, RBkSA.CheckedChanged, RBkSG.CheckedChanged, RBkSC.CheckedChanged, RBkSM.CheckedChanged, _
       RBkSL.CheckedChanged, RBkS9.CheckedChanged, RBkS8.CheckedChanged, RBkS4.CheckedChanged, RBkSF.CheckedChanged, _
       RBkSE.CheckedChanged, RBkS7.CheckedChanged, RBkSD.CheckedChanged, RBkSK.CheckedChanged, RBkSO.CheckedChanged, _
       RBkSP.CheckedChanged, RBkSQ.CheckedChanged

        ' There is no CHGbyPG test here, so RBkSet_Change also runs when RBKS_Change checks an
        ' RBkS button from code, and it can run twice per change because both the old and new
        ' button raise the event.
        If Initialized = False Then Exit Sub
        RBkSet_Change()
    End Sub

End Class
