' Runs the description page of the form: a grid of private-use characters for the EUDC file picked
' in DGVEx_EUDCfiles, with a font picker, a three-step glyph size, hover highlighting and
' clipboard copy. Page4_Ivent rebuilds the font list and RowFilterA whenever the file or mode
' radio buttons change, and dtView6_RowFilter then applies that filter together with RowFilterB to
' the grid's view. Choosing the undescribed mode runs Background_WORK, which reads the file's
' description text into BackgroundDescDic, disables the form and starts BackgroundWorker1. DoWork
' adds a table row for each code from U+E000 to U+F8FF that has no description and whose rendering
' CompJpeg does not match the U+F8FF reference bitmap. RunWorkerCompleted then binds the sorted
' view, lays out the columns and re-enables the form. At paint time RowPrePaint styles the glyph
' column from MouseRow, the size checkbox and the chosen font.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Initialize"
    'DataSet

    '外字の説明ファイルのデータテーブル
    Dim dtTbl6 As DataTable
    ''' <summary>
    ''' Scratch row reused by DoWork for each row it adds to dtTbl6.
    ''' </summary>
    Dim dtRow6 As DataRow

    'DataView
    Dim dtView6 As DataView

    '外字の説明集ファイルのパス

    '外字ファイルリンクデータベース
    Dim EUDC_Link()() As String

    'カーソルがあったセルの行名

#End Region

#Region "Page4.Visible"
    ''' <summary>
    ''' Cycles through the three check states; the label shows the size that RowPrePaint maps from
    ''' the same state (Unchecked 40pt, Checked 16pt, Indeterminate 9pt).
    ''' </summary>
    Private Sub CheckBox_DescSize_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_DescSize.CheckStateChanged
        Select Case CheckBox_DescSize.CheckState
            Case CheckState.Unchecked : CheckBox_DescSize.Text = "大"
            Case CheckState.Checked : CheckBox_DescSize.Text = "中"
            Case CheckState.Indeterminate : CheckBox_DescSize.Text = "小"
        End Select
        ' Refresh repaints the grid, which runs RowPrePaint, so the glyph column takes the new
        ' size at once.
        DGVEx_Description.Refresh()
        DGVEx_Description.Select()
    End Sub

    ''' <summary>
    ''' Highlights the hovered row and records it in MouseRow, which RowPrePaint reads to keep that
    ''' row's glyph cell yellow on repaint.
    ''' </summary>
    Private Sub DGVEx_Description_CellMouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_Description.CellMouseEnter
        If Initialized = False Then
            Exit Sub
        End If
        ' DgvMouseCursorPassing is True while RunWorkerCompleted rebinds the grid, so cell events
        ' raised by the rebinding are ignored here.
        If DgvMouseCursorPassing = True Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim columnIndex As Integer = e.ColumnIndex
        Dim rowIndex As Integer = e.RowIndex 'ヘッダー行は-1
        ' Header row and row-header cells report -1 and are not highlighted.
        If columnIndex < 0 Or rowIndex < 0 Then Exit Sub
        MouseRow = e.RowIndex
        For idx As Integer = 0 To DGVEx_Description.Columns.Count - 1
            ' Column 4 is the glyph column, so it gets a stronger colour than the rest of the row.
            If idx = 4 Then  '外字セル
                DGVEx_Description(idx, rowIndex).Style.BackColor = Color.Yellow
            Else
                DGVEx_Description(idx, rowIndex).Style.BackColor = Color.Azure
            End If
        Next
        ' With hints turned off, the hovered cell's tooltip is blanked; RowPrePaint writes
        ' tooltips for columns 4 and 5 again on the next paint.
        If CheckBoxHINT1.Checked = False Then
            dgv(columnIndex, rowIndex).ToolTipText = ""
        End If
    End Sub

    ''' <summary>
    ''' Enables the context menu only on data cells, and moves the current cell to the clicked one
    ''' (right clicks included), so the menu and Ctrl+C act on the cell under the mouse.
    ''' </summary>
    Private Sub DGVEx_Description_CellMouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVEx_Description.CellMouseDown
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim columnIndex As Integer = e.ColumnIndex
        Dim rowIndex As Integer = e.RowIndex 'ヘッダー行は-1
        If columnIndex < 0 Or rowIndex < 0 Then
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If
        ContextMenuStrip1.Enabled = True
        dgv.CurrentCell = dgv(columnIndex, rowIndex)
    End Sub

    ''' <summary>
    ''' Undoes the CellMouseEnter highlight by restoring the Info colour on the glyph cell and the
    ''' Window colour on the others, and sets MouseRow to -1 so RowPrePaint no longer treats the row
    ''' as hovered.
    ''' </summary>
    Private Sub DGVEx_Description_CellMouseLeave(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_Description.CellMouseLeave
        If Initialized = False Then
            Exit Sub
        End If
        If DgvMouseCursorPassing = True Then
            Exit Sub
        End If

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim columnIndex As Integer = e.ColumnIndex
        Dim rowIndex As Integer = e.RowIndex 'ヘッダー行は-1
        If columnIndex < 0 Or rowIndex < 0 Then Exit Sub
        MouseRow = -1
        For idx As Integer = 0 To DGVEx_Description.Columns.Count - 1
            If idx = 4 Then  '外字セル
                DGVEx_Description(idx, rowIndex).Style.BackColor = Color.FromKnownColor(KnownColor.Info)
            Else
                DGVEx_Description(idx, rowIndex).Style.BackColor = Color.FromKnownColor(KnownColor.Window)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives the grid focus on hover so key presses such as Ctrl+C reach DGVEx_Description_KeyDown;
    ''' MouseLeave hands focus back through TextBox_DescSearch_Select.
    ''' </summary>
    Private Sub DGVEx_Description_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVEx_Description.MouseEnter
        DGVEx_Description.Select()
    End Sub

    Private Sub DGVEx_Description_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVEx_Description.MouseLeave
        TextBox_DescSearch_Select()
    End Sub

    ''' <summary>
    ''' Runs before each row is painted and restyles every displayed row's glyph cell; font and
    ''' colour are set here, not at bind time, so they follow the size checkbox, the font combo and
    ''' the hover state.
    ''' </summary>
    Private Sub DGVEx_Description_RowPrePaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DGVEx_Description.RowPrePaint
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim intRowStart As Integer = dgv.FirstDisplayedScrollingRowIndex
        ' A partially shown last row is counted only when the grid is scrolled away from row 0.
        Dim intDisplayCount As Integer = dgv.DisplayedRowCount(intRowStart <> 0)
        Dim sngFontSize As Single = 0
        Select Case CheckBox_DescSize.CheckState
            Case CheckState.Unchecked : sngFontSize = 40
            Case CheckState.Checked : sngFontSize = 16
            Case CheckState.Indeterminate : sngFontSize = 9
        End Select
        ' The loop runs one past the displayed count so a partly shown row at the bottom is styled
        ' too; the next line stops at the last data row.
        For intPassing As Integer = intRowStart To intRowStart + intDisplayCount
            If intPassing > dgv.Rows.Count - 1 Then Exit For 'データ行が少ない場合
            ' Column 6 holds the font name stored with each row by DoWork; a font chosen in
            ' ComboBox_DescFont replaces it only in the RadioButton_DescSelect mode.
            Dim FontName As String = dgv.Item(6, intPassing).Value '初期フォント
            If RadioButton_DescSelect.Checked = True AndAlso ComboBox_DescFont.SelectedItem IsNot Nothing Then
                FontName = ComboBox_DescFont.SelectedItem.ToString()
            End If
            Dim descFont As New Font(FontName, sngFontSize, FontStyle.Regular)
            dgv.Item(4, intPassing).Style.Font = descFont
            ' Priority: the hovered row is yellow; otherwise a row whose glyph cell is the current
            ' cell is lemon; every other row gets the Info colour.
            If intPassing = MouseRow Then  'セルマウスオーバー行
                dgv.Item(4, intPassing).Style.BackColor = Color.Yellow
            ElseIf intPassing = dgv.CurrentCell.RowIndex And dgv.CurrentCell.ColumnIndex = 4 Then '選択された行
                dgv.Item(4, intPassing).Style.BackColor = Color.LemonChiffon
            Else 'マウスグレーアウト行
                dgv.Item(4, intPassing).Style.BackColor = Color.FromKnownColor(KnownColor.Info)
            End If
            ' The tooltip shows the font and size actually used, for example "Font : name" and
            ' "Size : 16.0" in the medium setting.
            dgv.Item(4, intPassing).ToolTipText = "Font : " & FontName & vbCrLf & "Size : " & sngFontSize.ToString("0.0")
            ' The description column's tooltip repeats its own text, which may be clipped by the
            ' column width.
            dgv.Item(5, intPassing).ToolTipText = dgv.Item(5, intPassing).Value
        Next intPassing
    End Sub

    ''' <summary>
    ''' Applies the combination of RowFilterA (file name, set by Page4_Ivent) and RowFilterB to
    ''' dtView6; it returns early before any scan has created the table, or when the table is empty.
    ''' </summary>
    Private Sub dtView6_RowFilter()
        If dtSet6.Tables.Count > 0 Then
            If dtTbl6.Rows.Count = 0 Then Exit Sub '外字ファイルなしの場合
            Dim MutexRowFilter As Boolean = True
            ' MutexRowFilter is always True, so each branch compares True with its condition and
            ' the first true one wins. For example, with RowFilterA = "外字ファイル名 = 'X'" and
            ' RowFilterB empty, the third branch sets the filter to RowFilterA alone.
            If MutexRowFilter = (RowFilterA = "" And RowFilterB = "") Then
                dtView6.RowFilter = Nothing
            ElseIf MutexRowFilter = (RowFilterA = "" And Not RowFilterB = "") Then
                dtView6.RowFilter = RowFilterB
            ElseIf MutexRowFilter = (Not RowFilterA = "" And RowFilterB = "") Then
                dtView6.RowFilter = RowFilterA
            ElseIf MutexRowFilter = (Not RowFilterA = "" And Not RowFilterB = "") Then
                dtView6.RowFilter = RowFilterA & " AND " & RowFilterB
            End If
        End If
    End Sub

    ''' <summary>
    ''' Picking a font forces the described mode and repaints; RowPrePaint then draws the glyph
    ''' column in the selected font.
    ''' </summary>
    Private Sub ComboBox_DescFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_DescFont.SelectedIndexChanged
        ' If this changes the check state, RadioButton_DescriptionS_CheckedChanged runs
        ' ReadUserDescriptionsALL and Page4_Ivent before the refresh.
        RadioButton_Descriptions.Checked = True
        DGVEx_Description.Refresh()
    End Sub

    ''' <summary>
    ''' Sets the 9pt base font for the whole grid and its label; the glyph column is overridden per
    ''' row in RowPrePaint. SelectedItem must not be Nothing here.
    ''' </summary>
    Private Sub ComboBox_DescDefaultFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_DescDefaultFont.SelectedIndexChanged
        Dim NewFont As New Font(ComboBox_DescDefaultFont.SelectedItem.ToString(), 9, FontStyle.Regular)
        DGVEx_Description.DefaultCellStyle.Font = NewFont
        Label_Description.Font = NewFont
        DGVEx_Description.Refresh()
        Label_Description.Refresh()
        TextBox_DescSearch.Refresh()
    End Sub

    Private Sub DGVEx_Description_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVEx_Description.Click
        DGVEx_Description.ClearSelection()
    End Sub

    Private Sub DGVEx_Description_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGVEx_Description.KeyDown
        ' Control.ModifierKeys reads the live modifier state, so only Ctrl+C copies, and it copies
        ' the current cell's value, not the selection.
        If e.KeyCode = Keys.C AndAlso (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Clipboard.SetDataObject(DGVEx_Description.CurrentCell.Value)
        End If
        ' Clears the selection after every key, so no highlighted block is left behind.
        DGVEx_Description.ClearSelection()
    End Sub

    ''' <summary>
    ''' Stores the name of the control that opened the menu in Tag, which
    ''' CtrlToolStripMenuItem_Click uses to pick the grid to copy from.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
        Dim ctrl As Control = cms.SourceControl 'このコンテキストメニューを表示したコントロール
        If ctrl Is Nothing = False Then
            'コントロールの名前を調べ、項目を使用不可にする
            cms.Tag = ctrl.Name
            ' The cast assumes the menu is opened only from a DataGridView.
            Dim dgv As DataGridView = DirectCast(ctrl, DataGridView)
            ' An empty current cell disables the menu, so there is nothing to copy.
            If dgv.CurrentCell.Value = "" Then
                ContextMenuStrip1.Enabled = False
            Else
                ContextMenuStrip1.Enabled = True
            End If
        End If
    End Sub

    Private Sub CtrlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtrlToolStripMenuItem.Click
        'CtrlToolStripMenuItemに対応するコントロールからクリップボードにコピー
        Dim dgv As DataGridView
        ' Tag holds the name written in ContextMenuStrip1_Opening; any name other than DGVEx_PUA's
        ' selects the description grid.
        Dim tagName As String = ContextMenuStrip1.Tag.ToString()
        If tagName = DGVEx_PUA.Name Then
            dgv = DGVEx_PUA
        Else
            dgv = DGVEx_Description
        End If
        Clipboard.SetDataObject(dgv.CurrentCell.Value)
    End Sub

    ''' <summary>
    ''' Both radio buttons raise this event on a switch, so acting only on the one that became
    ''' checked runs Page4_Ivent once per switch.
    ''' </summary>
    Private Sub RadioButton_DescS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_DescSelect.CheckedChanged, RadioButton_DescALL.CheckedChanged
        Dim rdb As RadioButton = DirectCast(sender, RadioButton)
        If rdb.Checked Then
            Page4_Ivent()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the font combo and the file filter RowFilterA from the selected EUDC file and the
    ''' mode radio buttons, then filters the view and scrolls the grid to the top.
    ''' </summary>
    Private Sub Page4_Ivent()
        ' Clearing the item list first means the list is rebuilt from scratch on every call, with
        ' no leftovers from the previous file.
        ComboBox_DescFont.SelectedItem = Nothing
        ComboBox_DescFont.Items.Clear()
        ' If this changes the check state, the CheckedChanged handler runs ReadUserDescriptionsALL
        ' and re-enters Page4_Ivent before this call goes on.
        RadioButton_Descriptions.Checked = True
        ' With no EUDC files there is no file to filter on, so the mode radios and the font combo
        ' are disabled and the file filter is cleared.
        If DGVEx_EUDCfiles.Rows.Count = 0 Then
            RadioButton_Descriptions.Enabled = False
            RadioButton_UnDescriptions.Enabled = False
            RowFilterA = ""

            ComboBox_DescFont.Refresh()
            ComboBox_DescFont.Enabled = False
        Else
            Dim FileNoExt As String
            Dim xCurrentRow As Integer = 0
            ' Falls back to row 0 when the files grid has no current cell.
            If DGVEx_EUDCfiles.CurrentCell IsNot Nothing Then xCurrentRow = DGVEx_EUDCfiles.CurrentCell.RowIndex
            FileNoExt = DGVEx_EUDCfiles.Item(1, xCurrentRow).Value
            ' While the grid is rebound, Mono raises the current-cell event on an emptied row: nothing to show yet.
            If FileNoExt Is Nothing Then Exit Sub
            ' Doubles apostrophes so the name stays one string literal in the RowFilter
            ' expression; for example a'b becomes 'a''b'.
            If FileNoExt.Contains("'") Then FileNoExt = FileNoExt.Replace("'", "''")
            ' In the all-files mode no file filter is applied and the font choice is disabled.
            If RadioButton_DescALL.Checked = True Then
                RadioButton_Descriptions.Enabled = False
                RadioButton_UnDescriptions.Enabled = False
                RowFilterA = ""

                ComboBox_DescFont.Refresh()
                ComboBox_DescFont.Enabled = False
            Else
                ' A "-" in column 2 marks a file for which the code offers neither
                ' described/undescribed switching nor a font choice, but the view is still
                ' filtered to that file.
                If DGVEx_EUDCfiles.Item(2, xCurrentRow).Value = "-" Then
                    RadioButton_Descriptions.Enabled = False
                    RadioButton_UnDescriptions.Enabled = False
                    If RadioButton_DescALL.Checked = True Then
                        RowFilterA = ""
                    Else
                        RowFilterA = "外字ファイル名 = '" & FileNoExt & "'"
                    End If

                    ComboBox_DescFont.Refresh()
                    ComboBox_DescFont.Enabled = False
                Else
                    ' The normal case: both modes are enabled, the view is filtered to the file,
                    ' and the font combo is filled.
                    RadioButton_Descriptions.Enabled = True
                    RadioButton_UnDescriptions.Enabled = True
                    RowFilterA = "外字ファイル名 = '" & FileNoExt & "'"

                    FileNoExt = DGVEx_EUDCfiles.Item(1, xCurrentRow).Value
                    ' For a "★" file, the combo lists installed families that have a Regular
                    ' style, appear in column 0 of DataGridViewEx1, and are not marked "●" in
                    ' column 2 there; names come in the order of the installed-font collection.
                    If DGVEx_EUDCfiles.Item(0, xCurrentRow).Value = "★" Then
                        Dim fonts As Drawing.FontFamily()
                        Dim tempFont As Drawing.FontFamily
                        Dim flc As New Drawing.Text.InstalledFontCollection
                        fonts = flc.Families
                        For Each tempFont In fonts '全てのフォント 
                            If tempFont.IsStyleAvailable(Drawing.FontStyle.Regular) = True Then
                                For durow = 0 To DataGridViewEx1.Rows.Count - 1
                                    If DataGridViewEx1.Item(2, durow).Value = "●" Then Continue For
                                    If DataGridViewEx1.Item(0, durow).Value = tempFont.Name Then
                                        ComboBox_DescFont.Items.Add(DataGridViewEx1.Item(0, durow).Value)
                                        Exit For
                                    End If
                                Next durow
                            End If
                        Next tempFont
                    Else
                        ' Otherwise the combo lists the fonts that EUDC_Link ties to this file
                        ' (entries marked "●"), grown one slot at a time and then sorted by name.
                        Dim LinkList() As String = {}
                        For dcRow = 0 To EUDC_Link.Length - 1
                            If System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(dcRow)(1)) = DGVEx_EUDCfiles.Item(1, xCurrentRow).Value Then
                                If EUDC_Link(dcRow)(2) = "●" Then
                                    ReDim Preserve LinkList(LinkList.Length)
                                    LinkList(LinkList.Length - 1) = EUDC_Link(dcRow)(0)
                                End If
                            End If
                        Next
                        Array.Sort(LinkList) '並び順ソート
                        For dcRow = 0 To LinkList.Length - 1
                            ComboBox_DescFont.Items.Add(LinkList(dcRow))
                        Next
                    End If
                    ComboBox_DescFont.Enabled = True
                    ' Selecting index 0 raises SelectedIndexChanged, which forces the described
                    ' mode and repaints with that font.
                    If ComboBox_DescFont.Items.Count > 0 Then ComboBox_DescFont.SelectedIndex = 0
                End If
            End If
        End If

        ' The filter is applied only after RowFilterA has been set by one of the branches above.
        dtView6_RowFilter()

        ' Moves to the first row so a new filter does not leave the grid scrolled past its data.
        If DGVEx_Description.Rows.Count > 0 Then
            DGVEx_Description.CurrentCell = DGVEx_Description(0, 0)
            DGVEx_Description.FirstDisplayedScrollingRowIndex = 0
        End If
        DGVEx_Description.ClearSelection()

        '再描画
        DGVEx_Description.Refresh()
    End Sub

    ''' <summary>
    ''' Owner-draw handler for a combo of font names: each item is drawn in the font it names, at
    ''' the combo's font size.
    ''' </summary>
    Private Sub ComboBoxFont_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs)

        '項目の背景を描画する
        e.DrawBackground()
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        Dim drawText As String = ""
        If e.Index > -1 Then
            drawText = cmb.Items(e.Index).ToString()
        Else
            drawText = cmb.Text
        End If
        '文字を描画するときのフォントを決定
        Dim drawFont As New Font(drawText, cmb.Font.Size, FontStyle.Regular)
        '文字を描画するときのブラシを決定
        Dim drawBrush As New SolidBrush(e.ForeColor)
        '描画する文字列の上下中央に描画するため
        'ちょうどいいように補正する値を計算
        Dim yRate As Single = _
            (e.Bounds.Height - e.Graphics.MeasureString(drawText, drawFont).Height) / 2
        '文字列を描画
        e.Graphics.DrawString(drawText, drawFont, drawBrush, _
            e.Bounds.X, e.Bounds.Y + yRate)

        '後始末
        drawFont.Dispose()
        drawBrush.Dispose()

        'フォーカスを示す四角を描画
        e.DrawFocusRectangle()
    End Sub
    ''' <summary>
    ''' Sets each item's height to the measured height of its text in its own font, so tall fonts
    ''' are not clipped; WinForms uses this only in variable-height owner-draw mode.
    ''' </summary>
    Private Sub ComboBoxFont_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs)
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        Dim drawText As String = ""
        If e.Index > -1 Then
            drawText = cmb.Items(e.Index).ToString()
        Else
            drawText = cmb.Text
        End If
        '文字を描画するときのフォントを決定
        Dim drawFont As New Font(drawText, cmb.Font.Size, FontStyle.Regular)
        '項目の高さを指定
        e.ItemHeight = _
            CInt(e.Graphics.MeasureString(drawText, drawFont).Height)
        '後始末
        drawFont.Dispose()
    End Sub

    ''' <summary>
    ''' Both buttons raise this event on a switch; only the newly checked one acts. The described
    ''' mode reloads descriptions and rebuilds the page, and the undescribed mode starts the
    ''' background scan.
    ''' </summary>
    Private Sub RadioButton_DescriptionS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton_UnDescriptions.CheckedChanged, RadioButton_Descriptions.CheckedChanged
        ' Skipped during start-up so no scan runs before the form is initialized.
        If Initialized = False Then Exit Sub
        Dim rdb As RadioButton = DirectCast(sender, RadioButton)
        If rdb.Checked Then
            If RadioButton_Descriptions.Checked = True Then
                ReadUserDescriptionsALL()
                Page4_Ivent()
            Else
                Background_WORK()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Prepares and starts the undescribed scan: it builds an empty "ForDesc" table, loads the
    ''' selected file's descriptions into BackgroundDescDic, stores the file and font in shared
    ''' fields for the worker, disables the form and shows the progress dialog.
    ''' </summary>
    Private Sub Background_WORK()
        If DGVEx_EUDCfiles.Rows.Count = 0 Then Exit Sub
        ' Dropping the columns lets the rebinding in RunWorkerCompleted recreate them from the new
        ' table.
        DGVEx_Description.Columns.Clear()

        Dim TextFile As String
        Dim TextPath As String
        Dim CodeBUFF As String
        Dim bln_FileView As Boolean
        Dim line As String
        Dim OLDStr As String
        Dim NEWStr As String
        Dim TextDescBUFF As String


        '現在選択されている外字ファイルを識別
        '現在選択されている外字ファイルを選択
        Dim cr As Integer = DGVEx_EUDCfiles.CurrentCell.RowIndex
        '選択されているのが★のはずだけど。確認
        If DGVEx_EUDCfiles.Item(2, cr).Value = "-" Then
            Exit Sub 'データ無ならExit Sub
        End If
        '選択された外字ファイル
        If ComboBox_DescFont.SelectedItem Is Nothing Then
            Exit Sub
        End If

        If dtSet6 Is Nothing = True Then
            '再検索時のクリア。それ以外
        Else
            ' A fresh DataSet is built on every run, so results from the previous file are
            ' discarded.
            dtSet6 = Nothing
        End If

        'DataSet,DataTable生成
        dtSet6 = New DataSet
        dtTbl6 = dtSet6.Tables.Add("ForDesc")
        dtTbl6.Rows.Clear()
        dtTbl6.Columns.Clear()
        '4，5，11が表示固定
        dtTbl6.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("UniHEX", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("Unicode", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("Shift_JIS", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("外字", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("説明", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("初期フォント名", GetType(String)))

        '//////////////////////////////////////////
        '外字ファイルに対して調査（説明あり）
        BackgroundFileName = DGVEx_EUDCfiles.Item(1, cr).Value
        BackgroundFontName = ComboBox_DescFont.SelectedItem.ToString()

        TextFile = BackgroundFileName & ".txt"
        TextPath = UserTextPath & "\" & TextFile
        '外字説明ファイルから取得
        bln_FileView = False 'Trueにした時点でデータが見つかっていることに注意
        Dim sr As New System.IO.StreamReader(TextPath, System.Text.Encoding.GetEncoding("UTF-8"))
        line = sr.ReadLine
        OLDStr = "" : NEWStr = ""
        TextDescBUFF = ""

        ' Every code left in this dictionary is skipped by DoWork, so only codes with no
        ' description reach the table.
        BackgroundDescDic.Clear()

        Do Until IsNothing(line)
            If line = "" Then
            Else
                If line.Substring(0, 1) = "#" Then
                Else
                    ' A data line must be at least seven characters long: a six-character code, a
                    ' semicolon at index 6, then the description. Lines starting with "#", empty
                    ' lines and shorter lines are skipped.
                    If line.Length > 6 AndAlso line.Substring(6, 1) = ";" Then
                        CodeBUFF = line.Substring(0, 6)
                        TextDescBUFF = line.Substring(7, line.Length - 7)
                        OLDStr = ""
                        bln_FileView = True

                        'テキスト説明がUの場合、定形外文字を考慮して調整する
                        If CodeBUFF.StartsWith("U+") Then
                            If "U+E000" <= CodeBUFF And CodeBUFF <= "U+F8FF" Then
                                CodeBUFF = CodeBUFF.Substring(2, 4)
                            Else
                                bln_FileView = False
                            End If
                        ElseIf CodeBUFF.StartsWith("0x") Then
                            ' 0x codes are treated as Shift_JIS from 0xF040 to 0xF9FC and turned
                            ' into a key by GetCodeSJIStoUCD; any other prefix or out-of-range
                            ' code is dropped.
                            If "0xF040" <= CodeBUFF And CodeBUFF <= "0xF9FC" Then
                                CodeBUFF = GetCodeSJIStoUCD(CodeBUFF)
                            Else
                                bln_FileView = False
                            End If
                        Else
                            bln_FileView = False
                        End If

                        '外字ファイル表に外字定義ファイルから結合
                        If bln_FileView = True AndAlso TextDescBUFF <> "" Then
                            If BackgroundDescDic.ContainsKey(CodeBUFF) Then
                                OLDStr = BackgroundDescDic.Item(CodeBUFF)
                                BackgroundDescDic.Remove(CodeBUFF)
                                BackgroundDescDic.Add(CodeBUFF, OLDStr & vbCrLf & TextDescBUFF)
                            Else
                                BackgroundDescDic.Add(CodeBUFF, TextDescBUFF)
                            End If
                        End If
                    End If
                End If
            End If
            line = sr.ReadLine
        Loop
        sr.Close()
        '//////////////////////////////////////////

        DialogWaiting.Text = "しばらくお待ちください"
        DialogWaiting.Label1.Text = "検索しています。。。"

        ' Centers the dialog over the form using the form's outer bounds.
        DialogWaiting.StartPosition = FormStartPosition.Manual
        '現在のフォームの位置オフセット(ウィンドウ枠）
        DialogWaiting.Location = New Point(Me.Location.X + (Me.Width / 2) - (DialogWaiting.Width / 2), _
                            Me.Location.Y + (Me.Height / 2) - (DialogWaiting.Height / 2))

        DialogWaiting.ProgressBar1.Maximum = 100
        DialogWaiting.ProgressBar1.Minimum = 0
        DialogWaiting.ProgressBar1.Value = 0

        ' The waiting dialog is modeless, so the form takes no input until the scan ends: a switch
        ' now would reset the table and dictionary that the worker is still filling.
        Me.Enabled = False
        '非同期時の進捗管理
        DialogWaiting.Show()

        'バックグラウンドで処理を開始
        BackgroundWorker1.RunWorkerAsync(100)

    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It draws U+F8FF in the chosen font at 16pt as a reference bitmap,
    ''' then draws each code from U+E000 to U+F8FF that has no description and adds a row unless
    ''' CompJpeg reports True for its bitmap against the reference.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim Max_Progress As Integer = CInt(e.Argument)
        Dim bw As System.ComponentModel.BackgroundWorker = DirectCast(sender, System.ComponentModel.BackgroundWorker)
        Dim tmpUniStr As String = ""
        MakeUniChar("F8FF", tmpUniStr, False)

        Dim scnSize As Size = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Size
        '開始スクリーンに合わせる
        Dim FontSize As Integer = 16
        Dim DescFont As New Font(BackgroundFontName, FontSize, FontStyle.Regular)
        Dim grpx6 As Graphics = Me.CreateGraphics() '文字をそのフォントで描画したと仮定する(描画はしない)
        Dim sf6 As New StringFormat() '文字列を中央に描画するためのStringFormatを作成
        sf6.Alignment = StringAlignment.Center
        sf6.LineAlignment = StringAlignment.Center
        ' The measured size is bounded by the primary screen's size, and the reference bitmap is
        ' sized to the measured glyph.
        Dim sDisplayCharSize As Size = System.Windows.Forms.TextRenderer.MeasureText(grpx6, tmpUniStr, DescFont, scnSize, _
                System.Windows.Forms.TextFormatFlags.HorizontalCenter)
        Dim charRectangle As New Rectangle(0, 0, sDisplayCharSize.Width, sDisplayCharSize.Height)
        Dim charRectangleF As New RectangleF(0, 0, sDisplayCharSize.Width, sDisplayCharSize.Height)
        Dim bmp6 As New Bitmap(sDisplayCharSize.Width, sDisplayCharSize.Height)
        Dim g6 As Graphics = Graphics.FromImage(bmp6) 'Graphicsオブジェクトの作成
        TextRenderer.DrawText(g6, tmpUniStr, DescFont, charRectangle, Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)

        'Waiting
        Dim currentCode1 As Integer
        currentCode1 = &HE000
        Dim currentGaiji6 As String
        Dim descBitmap6 As Bitmap
        Dim Rectangle6 As Rectangle
        Dim RectangleF6 As RectangleF
        Dim descDisplaySize6 As Size
        Dim grph6 As Graphics
        Dim WorkUniStr As String
        Do
            ' Builds the key in the same uppercase four-digit hex form as the dictionary keys; for
            ' example, &HE00A gives "E00A".
            currentGaiji6 = Convert.ToString(currentCode1, 16).ToUpper()
            If currentGaiji6.Length < 4 Then currentGaiji6 = currentGaiji6.PadLeft(4, "0"c)
            '説明を網羅調査
            If BackgroundDescDic.ContainsKey(currentGaiji6) Then
            Else
                '説明の可視化=画像ファイル作成
                WorkUniStr = ""
                MakeUniChar(currentGaiji6, WorkUniStr, False)
                descDisplaySize6 = System.Windows.Forms.TextRenderer.MeasureText(grpx6, WorkUniStr, DescFont, scnSize, _
                    System.Windows.Forms.TextFormatFlags.HorizontalCenter)
                Rectangle6 = New Rectangle(0, 0, descDisplaySize6.Width, descDisplaySize6.Height)
                RectangleF6 = New RectangleF(0, 0, descDisplaySize6.Width, descDisplaySize6.Height)
                descBitmap6 = New Bitmap(descDisplaySize6.Width, descDisplaySize6.Height)
                grph6 = Graphics.FromImage(descBitmap6) 'Graphicsオブジェクトの作成
                TextRenderer.DrawText(grph6, WorkUniStr, DescFont, Rectangle6, Color.Black, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
                '------------------------------
                'スクリーンサイズとの同一比較
                '------------------------------
                If CompJpeg(descBitmap6, bmp6) = True Then
                Else
                    '------------------------------
                    '外字ファイル表に結果追加
                    '------------------------------
                    dtRow6 = dtTbl6.NewRow()
                    dtRow6.Item(0) = BackgroundFileName
                    dtRow6.Item(1) = currentGaiji6
                    dtRow6.Item(2) = "U+" & currentGaiji6
                    dtRow6.Item(3) = GetCodeUCDtoSJIS(currentGaiji6)
                    dtRow6.Item(4) = WorkUniStr
                    dtRow6.Item(5) = ""
                    dtRow6.Item(6) = BackgroundFontName

                    dtTbl6.Rows.Add(dtRow6)
                End If

                '------------------------------
                '後始末
                '------------------------------
                grph6.Dispose()
            End If
            'バックグラウンドで処理が終わるまでの間に行う処理
            'UIが固まらないようにする

            '出力
            bw.ReportProgress(CInt((currentCode1 - &HE000 + 1) / &H40))

            currentCode1 += 1

        Loop Until currentCode1 > 63743

        g6.Dispose()
        DescFont.Dispose()
        grpx6.Dispose()

        e.Result = "検索終了"
    End Sub
    ''' <summary>
    ''' Raised on the UI thread, so the dialog's controls can be updated here.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        'ProgressBarのProgressを変更
        DialogWaiting.Label1.Text = e.ProgressPercentage & " ％ 完了"
        DialogWaiting.ProgressBar1.Value = e.ProgressPercentage
    End Sub
    ''' <summary>
    ''' Runs on the UI thread after DoWork ends. It binds the filled table through a new view sorted
    ''' by file name and code, sets up the columns, shows the result on the dialog and re-enables
    ''' the form.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        dtView6 = New DataView(dtSet6.Tables("ForDesc"), "", "外字ファイル名, UniHEX", DataViewRowState.CurrentRows)

        ' Keeps the cell mouse handlers from restyling rows while the binding recreates them.
        DgvMouseCursorPassing = True
        Try
            DGVEx_Description.DataSource = dtView6
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Threading.Thread.CurrentThread.Abort()
        End Try

        DGVEx_Description.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders

        '項目毎のキャプション/列幅
        DGVEx_Description.Columns(0).FillWeight = 42
        DGVEx_Description.Columns(1).Visible = False 'Uni
        DGVEx_Description.Columns(2).FillWeight = 18
        DGVEx_Description.Columns(3).FillWeight = 18
        DGVEx_Description.Columns(4).FillWeight = 28
        ' Hidden, but RowPrePaint still reads each row's font from this column.
        DGVEx_Description.Columns(6).Visible = False '初期フォント


        'PUA文字列スタイル
        '項目のテキスト表示位置(column)
        DGVEx_Description.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGVEx_Description.Columns("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGVEx_Description.Columns("Unicode").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_Description.Columns("Shift_JIS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_Description.Columns("外字").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_Description.Columns("説明").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        'DataGridViewの選択されたセルをクリップボードにコピーするか
        DGVEx_Description.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        ' Sorting is disabled so the row order stays the view's file and code order.
        For Each dgvc As DataGridViewColumn In DGVEx_Description.Columns
            'ヘッダのクリックによる並び替えを禁止にする
            dgvc.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        DGVEx_Description.ClearSelection()
        DgvMouseCursorPassing = False

        DialogWaiting.ProgressBar1.Value = DialogWaiting.ProgressBar1.Maximum
        DialogWaiting.ProgressBar1.Refresh()
        DialogWaiting.Text = e.Result.ToString
        ' An empty result means every scanned code either had a description or matched the
        ' reference.
        If DGVEx_Description.Rows.Count = 0 Then
            DialogWaiting.Label1.Text = "該当するものはありませんでした。"
        Else
            DialogWaiting.Label1.Text = "お待たせしました。"
        End If
        DialogWaiting.Refresh()
        System.Media.SystemSounds.Asterisk.Play()
        ' Holds the final message briefly before the dialog closes.
        System.Threading.Thread.Sleep(500)
        '非同期メソッド終了

        DialogWaiting.Close()
        ' Pairs with Me.Enabled = False in Background_WORK, ending the lock that kept the table
        ' and dictionary unchanged during the scan.
        Me.Enabled = True
        Me.Activate()
    End Sub
#End Region

End Class
