' Handles the editing menu of the DataGridViewCC collection grid, the color-swatch behaviour of
' DataGridView4, tab switching, and merged-looking borders on DataGridView3 and DataGridView4. Row
' and column insertions, deletions and duplications change Form1.dtTblCC first and then move
' values cell by cell through the grid, so they depend on the grid reflecting the table's new
' shape before their loops read its counts. The paste commands share PasteColorGet, which turns
' clipboard text into a color and an #RRGGBB string through Form1.ColorCodeCheckMaker. On
' DataGridView4, RowPrePaint paints each cell in the color its hex text names, and the mouse
' handlers read that BackColor back to drive Form1's picking preview, copy step and tooltip. Table
' columns are named by their index as text, and the column deletion relies on that when it removes
' the last one.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind TabControl1.SelectedIndexChanged
    ''' and DataGridView3's formatting and painting events.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView


#Region "ContextMenuStrip2"

    ''' <summary>
    ''' Opens an empty row above the current one. A table row is appended, then every value from the
    ''' current row down is copied one row lower, working from the bottom so nothing is overwritten
    ''' before it is read. Example: rows A,B,C with row 1 current become A,B,C,blank, then A,A,B,C,
    ''' and blanking row 1 gives A,blank,B,C.
    ''' </summary>
    Private Sub ToolStripMenuItemInsertRow_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemInsertRow.Click

        Dim dgv As DataGridView = DataGridViewCC

        Dim rows As Integer
        Dim columns As Integer

        Dim rowstart As Integer

        rowstart = dgv.CurrentCell.RowIndex
        Form1.dtRowCC = Form1.dtTblCC.NewRow
        Form1.dtTblCC.Rows.Add(Form1.dtRowCC)


        For rows = dgv.Rows.Count - 1 To rowstart Step -1
            ' Stops before row 0, which has no row above to copy from; when the current row is 0
            ' the loop ends here and row 0 is simply blanked below.
            If rows = 0 Then
                Exit For
            End If
            For columns = 0 To dgv.Columns.Count - 1 Step 1
                dgv(columns, rows).Value = dgv(columns, rows - 1).Value
            Next columns
        Next rows
        For columns = 0 To dgv.Columns.Count - 1 Step 1
            dgv(columns, rowstart).Value = ""
        Next columns
        ' Re-selects the opened row, keeping the current column.
        dgv.CurrentCell = dgv(dgv.CurrentCell.ColumnIndex, rowstart)
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Removes the current cell from its row by moving every cell to its right one place left and
    ''' blanking the last column; the table's shape does not change. Example: A,B,C,D with column 1
    ''' current becomes A,C,D,blank.
    ''' </summary>
    Private Sub ToolStripMenuItemDeleteCellLeft_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDeleteCellLeft.Click

        Dim dgv As DataGridView = DataGridViewCC

        Dim columns As Integer
        Dim rows As Integer

        rows = dgv.CurrentCell.RowIndex

        ' When the current cell is already in the last column the shift is skipped and only that
        ' cell is blanked.
        If dgv.CurrentCell.ColumnIndex < dgv.Columns.Count - 1 Then
            For columns = dgv.CurrentCell.ColumnIndex To dgv.Columns.Count - 2 Step 1
                dgv(columns, rows).Value = dgv(columns + 1, rows).Value
            Next columns
        End If
        dgv(dgv.Columns.Count - 1, rows).Value = ""
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Column counterpart of the left shift: cells below the current one move up one row and the
    ''' bottom cell of that column is blanked.
    ''' </summary>
    Private Sub ToolStripMenuItemDeleteCellUp_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDeleteCellUp.Click

        Dim dgv As DataGridView = DataGridViewCC

        Dim columnindex As Integer

        Dim rows As Integer

        columnindex = dgv.CurrentCell.ColumnIndex

        If dgv.CurrentCell.RowIndex < dgv.Rows.Count - 1 Then
            For rows = dgv.CurrentCell.RowIndex To dgv.Rows.Count - 2 Step 1
                dgv(columnindex, rows).Value = dgv(columnindex, rows + 1).Value
            Next rows
        End If
        dgv(columnindex, dgv.Rows.Count - 1).Value = ""
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Drops the current column by shifting all columns to its right one place left in every row,
    ''' then removing the table's last column, so the values that disappear are the current column's
    ''' while the table loses its column at the end.
    ''' </summary>
    Private Sub ToolStripMenuItemDeleteColumn_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDeleteColumn.Click

        Dim dgv As DataGridView = DataGridViewCC

        Dim ColumnIndex As Integer

        Dim lastcolumn As Integer

        Dim columns As Integer
        Dim rows As Integer

        ColumnIndex = dgv.CurrentCell.ColumnIndex
        For columns = dgv.CurrentCell.ColumnIndex To dgv.Columns.Count - 2 Step 1
            For rows = 0 To dgv.Rows.Count - 1 Step 1
                dgv(columns, rows).Value = dgv(columns + 1, rows).Value
            Next rows
        Next columns

        ' Table columns are named by their index as text, as the duplicate commands create them,
        ' so the last one is removed by the name Count - 1.
        lastcolumn = Form1.dtTblCC.Columns.Count - 1
        Form1.dtTblCC.Columns.Remove(lastcolumn.ToString)
        ' A table with no columns keeps no rows, so both are emptied together.
        If Form1.dtTblCC.Columns.Count = 0 Then
            Form1.dtTblCC.Rows.Clear()
        End If

        ' After removal the old index may lie past the end; it is pulled back to the new last
        ' column, and when no column remains (index -1) the selection is left alone.
        If ColumnIndex > dgv.Columns.Count - 1 Then
            ColumnIndex = dgv.Columns.Count - 1
        End If
        If ColumnIndex >= 0 Then
            dgv.CurrentCell = dgv(ColumnIndex, dgv.CurrentCell.RowIndex)
            dgv.Refresh()
        End If
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Row counterpart of the column deletion: rows below move up one, then the table's last row is
    ''' removed; when no rows are left its columns are cleared too, and the current row is clamped
    ''' the same way as the column index.
    ''' </summary>
    Private Sub ToolStripMenuItemDeleteRow_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDeleteRow.Click

        Dim dgv As DataGridView = DataGridViewCC

        Dim rows As Integer
        Dim columns As Integer

        Dim rowstart As Integer
        Dim lastrow As Integer

        rowstart = dgv.CurrentCell.RowIndex
        For rows = dgv.CurrentCell.RowIndex To dgv.Rows.Count - 2 Step 1
            For columns = 0 To dgv.Columns.Count - 1 Step 1
                dgv(columns, rows).Value = dgv(columns, rows + 1).Value
            Next columns
        Next rows

        lastrow = Form1.dtTblCC.Rows.Count - 1
        Form1.dtRowCC = Form1.dtTblCC.Rows(lastrow)
        Form1.dtTblCC.Rows.Remove(Form1.dtRowCC)
        If Form1.dtTblCC.Rows.Count = 0 Then
            Form1.dtTblCC.Columns.Clear()
        End If

        If rowstart > dgv.Rows.Count - 1 Then
            rowstart = dgv.Rows.Count - 1
        End If
        If rowstart >= 0 Then
            dgv.CurrentCell = dgv(dgv.CurrentCell.ColumnIndex, rowstart)
            dgv.Refresh()
        End If
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Asks first, with Cancel as the default button; vbCancel equals DialogResult.Cancel, so
    ''' choosing it leaves the collection untouched. Otherwise the table loses every row and column.
    ''' </summary>
    Private Sub ToolStripMenuItemDeleteAll_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDeleteAll.Click

        Dim Temporary As DialogResult = MessageBox.Show( _
            "コレクションの内容がすべて削除されようとしています。" & vbCrLf & vbCrLf & "本当に削除してよろしいですか？", _
            "全体削除の確認", _
            MessageBoxButtons.OKCancel, _
            MessageBoxIcon.Exclamation, _
            MessageBoxDefaultButton.Button2 _
            )
        If Temporary = vbCancel Then
            Exit Sub
        End If
        Form1.dtTblCC.Rows.Clear()
        Form1.dtTblCC.Columns.Clear()
        ContextMenuStrip2.Close()
    End Sub


    ''' <summary>
    ''' Shared by two menu items. The clear commands only blank values; they leave the table's shape
    ''' and any cell styles as they are.
    ''' </summary>
    Private Sub ToolStripMenuItemClearCell_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemClear.Click, ToolStripMenuItemClearCell.Click

        Dim dgv As DataGridView = DataGridViewCC

        dgv.CurrentCell.Value = ""
        ContextMenuStrip2.Close()
    End Sub

    Private Sub ToolStripMenuItemClearColumn_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemClearColumn.Click
        Dim dgv As DataGridView = DataGridViewCC

        Dim RowIndex As Integer

        For RowIndex = 0 To dgv.Rows.Count - 1 Step 1
            dgv(dgv.CurrentCell.ColumnIndex, RowIndex).Value = ""
        Next RowIndex
        ContextMenuStrip2.Close()
    End Sub

    Private Sub ToolStripMenuItemClearRow_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemClearRow.Click
        Dim dgv As DataGridView = DataGridViewCC

        Dim ColumnIndex As Integer

        For ColumnIndex = 0 To dgv.Columns.Count - 1 Step 1
            dgv(ColumnIndex, dgv.CurrentCell.RowIndex).Value = ""
        Next ColumnIndex
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Blanks every cell after confirmation but, unlike the delete-all command, keeps all rows and
    ''' columns.
    ''' </summary>
    Private Sub ToolStripMenuItemClearAll_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemClearAll.Click
        Dim Temporary As DialogResult = MessageBox.Show( _
            "コレクションの内容をすべて消去しようとしています。" & vbCrLf & vbCrLf & "本当に消去してよろしいですか？", _
            "全体消去の確認", _
            MessageBoxButtons.OKCancel, _
            MessageBoxIcon.Exclamation, _
            MessageBoxDefaultButton.Button2 _
            )
        If Temporary = vbCancel Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim columns As Integer
        Dim rows As Integer

        For columns = 0 To dgv.Columns.Count - 1 Step 1
            For rows = 0 To dgv.Rows.Count - 1 Step 1
                dgv(columns, rows).Value = ""
            Next rows
        Next columns
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Inserts a copy of the current column just to its right: a column named by the old count is
    ''' appended, then columns from the end down to the one after the current are each filled from
    ''' their left neighbour. Example: A,B,C with column 1 current becomes A,B,C,blank, then
    ''' A,B,B,C.
    ''' </summary>
    Private Sub ToolStripMenuItemDupColumn_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDupColumn.Click
        Dim dgv As DataGridView = DataGridViewCC

        Dim ColumnIndex As Integer

        Dim LastColumn As Integer

        Dim columns As Integer
        Dim rows As Integer

        ColumnIndex = dgv.CurrentCell.ColumnIndex

        LastColumn = Form1.dtTblCC.Columns.Count
        Form1.dtTblCC.Columns.Add(New DataColumn(LastColumn.ToString, GetType(String)))

        For columns = dgv.Columns.Count - 1 To ColumnIndex + 1 Step -1
            If columns = 0 Then
                Exit For
            End If
            For rows = 0 To dgv.Rows.Count - 1 Step 1
                dgv(columns, rows).Value = dgv(columns - 1, rows).Value
            Next rows
        Next columns
        ' Keeps the original column current rather than the new copy.
        dgv.CurrentCell = dgv(ColumnIndex, dgv.CurrentCell.RowIndex)
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Row counterpart: appends a table row, shifts the rows below the current one down starting
    ''' from the bottom, and leaves an identical copy of the current row directly beneath it.
    ''' </summary>
    Private Sub ToolStripMenuItemDupRow_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDupRow.Click
        Dim dgv As DataGridView = DataGridViewCC

        Dim rows As Integer
        Dim columns As Integer

        Dim rowstart As Integer

        rowstart = dgv.CurrentCell.RowIndex
        Form1.dtRowCC = Form1.dtTblCC.NewRow
        Form1.dtTblCC.Rows.Add(Form1.dtRowCC)

        For rows = dgv.Rows.Count - 1 To rowstart + 1 Step -1
            If rows = 0 Then
                Exit For
            End If
            For columns = 0 To dgv.Columns.Count - 1 Step 1
                dgv(columns, rows).Value = dgv(columns, rows - 1).Value
            Next columns
        Next rows
        dgv.CurrentCell = dgv(dgv.CurrentCell.ColumnIndex, rowstart)
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Appends a copy of the whole grid to its right. Limit is read once because each added column
    ''' raises the grid's count; column c is copied to c + Limit and named by that index, so with
    ''' three columns the new ones are "3", "4" and "5" holding copies of 0, 1 and 2. An empty table
    ''' does nothing.
    ''' </summary>
    Private Sub ToolStripMenuItemDuplicateColumns_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDuplicateColumns.Click
        If Form1.dtTblCC.Columns.Count < 1 Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim columns As Integer
        Dim rows As Integer

        Dim Limit As Integer
        Limit = dgv.Columns.Count
        For columns = 0 To Limit - 1
            Form1.dtTblCC.Columns.Add(New DataColumn((columns + Limit).ToString, GetType(String)))
            For rows = 0 To dgv.Rows.Count - 1 Step 1
                dgv(columns + Limit, rows).Value = dgv(columns, rows).Value
            Next rows
        Next columns
    End Sub

    ''' <summary>
    ''' Appends a copy of all rows below the existing ones: with Limit rows, row r is copied into
    ''' new row r + Limit, Limit being fixed before the loop since each added row grows the grid.
    ''' </summary>
    Private Sub ToolStripMenuItemDuplicateRows_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemDuplicateRows.Click
        If Form1.dtTblCC.Rows.Count < 1 Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim columns As Integer
        Dim rows As Integer

        Dim Limit As Integer

        Limit = dgv.Rows.Count
        For rows = 0 To Limit - 1
            Form1.dtRowCC = Form1.dtTblCC.NewRow
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)
            For columns = 0 To dgv.Columns.Count - 1 Step 1
                dgv(columns, rows + Limit).Value = dgv(columns, rows).Value
            Next columns
        Next rows
    End Sub


    ''' <summary>
    ''' Shared by the paste and paste-cell items; it writes only the #RRGGBB text into the current
    ''' cell, while the column, row and all variants also set BackColor. Nothing happens before
    ''' Initialized is set, and a failed read leaves the cell unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItemPaste_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemPaste.Click, ToolStripMenuItemPasteCell.Click
        If Initialized = False Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim ERRSW As Boolean = False
        Dim colorget As Color = Color.Black
        Dim htmlColor As String = ""
        PasteColorGet(ERRSW, colorget, htmlColor)
        If ERRSW = False Then
            dgv(dgv.CurrentCell.ColumnIndex, dgv.CurrentCell.RowIndex).Value = htmlColor
        End If
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Writes the clipboard color into every row of the current column, both as text and as
    ''' background.
    ''' </summary>
    Private Sub ToolStripMenuItemPasteColumn_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemPasteColumn.Click
        If Initialized = False Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim ERRSW As Boolean = False
        Dim colorget As Color = Color.Black
        Dim htmlColor As String = ""
        PasteColorGet(ERRSW, colorget, htmlColor)
        If ERRSW = False Then
            Dim RowIndex As Integer
            For RowIndex = 0 To dgv.Rows.Count - 1 Step 1
                dgv(dgv.CurrentCell.ColumnIndex, RowIndex).Value = htmlColor
                dgv(dgv.CurrentCell.ColumnIndex, RowIndex).Style.BackColor = colorget
            Next RowIndex
        End If
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Row counterpart of the column paste: every cell of the current row gets the color as text
    ''' and background.
    ''' </summary>
    Private Sub ToolStripMenuItemPasteRow_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemPasteRow.Click
        If Initialized = False Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim ERRSW As Boolean = False
        Dim colorget As Color = Color.Black
        Dim htmlColor As String = ""
        PasteColorGet(ERRSW, colorget, htmlColor)
        If ERRSW = False Then
            Dim ColumnIndex As Integer

            For ColumnIndex = 0 To dgv.Columns.Count - 1 Step 1
                dgv(ColumnIndex, dgv.CurrentCell.RowIndex).Value = htmlColor
                dgv(ColumnIndex, dgv.CurrentCell.RowIndex).Style.BackColor = colorget
            Next ColumnIndex
        End If
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Fills every cell of the grid with the clipboard color; unlike clear-all there is no
    ''' confirmation.
    ''' </summary>
    Private Sub ToolStripMenuItemPasteAll_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ToolStripMenuItemPasteAll.Click
        If Initialized = False Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DataGridViewCC

        Dim ERRSW As Boolean = False
        Dim colorget As Color = Color.Black
        Dim htmlColor As String = ""
        PasteColorGet(ERRSW, colorget, htmlColor)
        If ERRSW = False Then
            Dim RowIndex As Integer
            Dim ColumnIndex As Integer

            For RowIndex = 0 To dgv.Rows.Count - 1 Step 1
                For ColumnIndex = 0 To dgv.Columns.Count - 1 Step 1
                    dgv(ColumnIndex, RowIndex).Value = htmlColor
                    dgv(ColumnIndex, RowIndex).Style.BackColor = colorget
                Next ColumnIndex
            Next RowIndex
        End If
        ContextMenuStrip2.Close()
    End Sub

    ''' <summary>
    ''' Reads the clipboard text and has Form1.ColorCodeCheckMaker check it and produce the color;
    ''' callers pass ERRSW as False and test it afterwards. A clipboard failure or an unrecognised
    ''' code sets ERRSW, shows one error message and returns with htmlColor unchanged, so callers
    ''' never write a partial result.
    ''' </summary>
    Private Sub PasteColorGet( _
        ByRef ERRSW As Boolean, ByRef c As Color, ByRef htmlColor As String _
        )
        Dim clipText As String = ""
        Try
            clipText = Clipboard.GetText()
        Catch ex As Exception
            ERRSW = True
        End Try
        If ERRSW = False Then
            Form1.ColorCodeCheckMaker(clipText, ERRSW, c)
        End If

        If ERRSW = True Then
            Dim msg As String = "貼り付けに失敗しました。"
            If IsDBNull(clipText) = False Then
                If clipText Is Nothing = False Then
                    ' The rejected text is quoted in the message so the user sees what was on the
                    ' clipboard.
                    msg = msg & vbCrLf & "[ " & clipText & " ]は色として認識できません。"
                End If
            End If
            MessageBox.Show( _
                msg, _
                "ColorCodeResearcher", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Error _
                )
            Exit Sub
        End If

        ' Formats each channel as two uppercase hex digits with alpha dropped; for example R 255,
        ' G 128, B 0 gives #FF8000.
        htmlColor = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
    End Sub


#End Region


#Region "DGVs_"

    ''' <summary>
    ''' Colors DataGridView4 from its own text. On each row's pre-paint it walks all displayed rows
    ''' from the first visible one, stopping at the first row not displayed, and sets every cell
    ''' from column 1 on, leaving column 0 as it is. The BackColor set here is what the mouse
    ''' handlers later read as the cell's color.
    ''' </summary>
    Private Sub DGVs_RowPrePaint( _
        ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs _
        ) Handles DataGridView4.RowPrePaint

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        Dim h As Integer = dgv.FirstDisplayedScrollingRowIndex

        Dim rows As Integer
        Dim columns As Integer

        Dim buf2 As String
        Dim dcolor As Color
        Dim str(2) As String
        Dim inname(2) As Integer
        Dim i As Integer

        For rows = h To dgv.Rows.Count - 1
            If dgv.Rows(rows).Displayed = False Then
                Exit Sub
            End If

            For columns = 1 To dgv.Columns.Count - 1 Step 1
                buf2 = dgv(columns, rows).Value.ToString
                buf2 = buf2.Trim
                ' Blank cells get ControlDark for all four colors, so they show as plain gray with
                ' no text and no selection highlight.
                If buf2 = "" Then
                    dgv(columns, rows).Style.BackColor = Color.FromKnownColor(KnownColor.ControlDark)
                    dgv(columns, rows).Style.ForeColor = Color.FromKnownColor(KnownColor.ControlDark)
                    dgv(columns, rows).Style.SelectionBackColor = Color.FromKnownColor(KnownColor.ControlDark)
                    dgv(columns, rows).Style.SelectionForeColor = Color.FromKnownColor(KnownColor.ControlDark)
                    Continue For
                End If

                ' A leading # is optional. The first six remaining characters are read as three
                ' hex pairs and anything after them is ignored, so each non-blank value must hold
                ' at least six hex digits. Example: "#1A2B3C" gives 26, 43, 60.
                If buf2.Substring(0, 1) = "#" Then
                    buf2 = buf2.Substring(1, buf2.Length - 1)
                End If

                str(0) = buf2.Substring(0, 2)
                str(1) = buf2.Substring(2, 2)
                str(2) = buf2.Substring(4, 2)

                For i = 0 To 2
                    inname(i) = Convert.ToInt32(str(i), 16)
                Next i

                dcolor = Color.FromArgb(inname(0), inname(1), inname(2))
                ' Fore and selection colors match the back color so the code text stays invisible
                ' and selecting a cell does not change how the swatch looks.
                dgv(columns, rows).Style.BackColor = dcolor
                dgv(columns, rows).Style.ForeColor = dcolor
                dgv(columns, rows).Style.SelectionBackColor = dcolor
                dgv(columns, rows).Style.SelectionForeColor = dcolor

            Next columns
        Next rows
    End Sub


    ''' <summary>
    ''' Any mouse button on a data cell makes it current, so a right click selects the cell before
    ''' the context menu acts on it. Other buttons on a cell with a value switch Form1 out of
    ''' picking mode, send the cell's BackColor to Form1 as the chosen color, fix it there when
    ''' CheckBoxFeedBack is checked, and then run Form1.CopyProc.
    ''' </summary>
    Private Sub DGVs_CellMouseDown( _
        ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs _
        ) Handles DataGridView4.CellMouseDown

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgv.CurrentCell = dgv(e.ColumnIndex, e.RowIndex)
            If e.Button = MouseButtons.Right Then
                Exit Sub
            End If
            If dgv(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                Exit Sub
            End If
            If IsDBNull(dgv(e.ColumnIndex, e.RowIndex).Value) = True Then
                Exit Sub
            End If

            Form1.Picking = False

            Dim clipstr As String = dgv(e.ColumnIndex, e.RowIndex).Value

            Form1.PickingColorChange(dgv(e.ColumnIndex, e.RowIndex).Style.BackColor)
            If CheckBoxFeedBack.Checked = True Then
                Form1.PickingColorFixing(dgv(e.ColumnIndex, e.RowIndex).Style.BackColor)
            End If
            Form1.CopyProc()
        End If
    End Sub

    ''' <summary>
    ''' Hover preview: once the form has been shown, entering a data cell puts Form1 in picking mode
    ''' with that cell's BackColor and builds the tooltip text; the tooltip is shown only while
    ''' Form1.CheckBoxHint is checked and is cleared otherwise.
    ''' </summary>
    Private Sub DGVs_CellMouseEnter( _
        ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs _
        ) Handles DataGridView4.CellMouseEnter

        If ShownCompleted = False Then
            Exit Sub
        End If
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
            Exit Sub
        End If

        Form1.Picking = True

        Dim newcolor As Color = dgv(e.ColumnIndex, e.RowIndex).Style.BackColor
        Form1.PickingColorChange(newcolor)

        tooltiptext = ToolTipTextEditer(newcolor)
        If Form1.CheckBoxHint.Checked Then
            ToolTip1.SetToolTip(dgv, tooltiptext)
        Else
            ToolTip1.SetToolTip(dgv, "")
        End If
    End Sub

    ''' <summary>
    ''' On a right click, records in DGVrowsOut whether the point lies inside the area covered by
    ''' the displayed rows, measured from the top of the display rectangle with a height equal to
    ''' those rows' total height; a click below the last row gives False. Other buttons leave the
    ''' flag as it was.
    ''' </summary>
    Private Sub DGVs_MouseDown( _
        ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs _
        ) Handles DataGridView4.MouseDown

        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        Dim flag As Boolean
        If e.Button = MouseButtons.Right Then
            Dim p As New Drawing.Point(e.X, e.Y)
            Dim header As Rectangle = dgv.DisplayRectangle
            Dim fixedrect As New Rectangle( _
                header.X, _
                dgv.DisplayRectangle.Y, _
                dgv.DisplayRectangle.Width, _
                dgv.Rows.GetRowsHeight(DataGridViewElementStates.Displayed) _
                )
            flag = fixedrect.Contains(p)
            If flag = True Then
                DGVrowsOut = True
            Else
                DGVrowsOut = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hovering over the grid activates this form and gives the grid focus without a click, and
    ''' clears any tooltip left from a previous cell.
    ''' </summary>
    Private Sub DGVs_MouseEnter( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles DataGridView4.MouseEnter

        Activate()
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        ToolTip1.SetToolTip(dgv, "")
        dgv.Select()
    End Sub

    ''' <summary>
    ''' Ends the hover preview started in CellMouseEnter by resetting Form1's picking color, once
    ''' the form has been shown.
    ''' </summary>
    Private Sub DGVs_MouseLeave( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles DataGridView4.MouseLeave

        If ShownCompleted = False Then
            Exit Sub
        End If
        Form1.PickingColorReset()
    End Sub

#End Region

    ''' <summary>
    ''' Focuses the grid of the newly selected tab and stores its index as text in Form1.settei(19).
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles TabControl1.SelectedIndexChanged
        TabsSelect()
        Form1.settei(19) = TabControl1.SelectedIndex.ToString
    End Sub

    ''' <summary>
    ''' Tabs 0, 1 and 6 have their own grids; any other index is mapped to the DGVs array and
    ''' CXXselect by subtracting 2, so tab 2 uses element 0 and tab 5 element 3. Those grids are
    ''' refreshed before they get focus.
    ''' </summary>
    Private Sub TabsSelect()
        Select Case TabControl1.SelectedIndex
            Case 0
                DataGridViewCL.Select()
            Case 1
                DataGridViewCN.Select()
            Case 6
                DataGridViewCC.Select()
            Case Else
                CXXselect(TabControl1.SelectedIndex - 2)
                DGVs(TabControl1.SelectedIndex - 2).Refresh()
                DGVs(TabControl1.SelectedIndex - 2).Select()
        End Select
    End Sub

    Private Sub Form4_MouseEnter( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles Me.MouseEnter
        Activate()
    End Sub

    ''' <summary>
    ''' Shared by the four list boxes: whichever one the mouse enters takes focus.
    ''' </summary>
    Private Sub ListBoxS_MouseEnter( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles ListBox1.MouseEnter, ListBox2.MouseEnter, ListBox3.MouseEnter, ListBox4.MouseEnter

        Dim targetlistbox As ListBox
        targetlistbox = DirectCast(sender, ListBox)
        targetlistbox.Select()
    End Sub

    ''' <summary>
    ''' Builds the six-line tooltip: decimal R, G, B; the #RRGGBB code; the Name of the color
    ''' ColorTranslator.FromHtml makes from that code written with a 0x prefix; then HSV, HSL and
    ''' HSI, each with hue to two decimals and the other two parts as percentages, so 0.5 shows as
    ''' 50.00 with a percent sign.
    ''' </summary>
    Private Function ToolTipTextEditer(ByVal c As Color) As String
        Dim r As Single = c.R
        Dim g As Single = c.G
        Dim b As Single = c.B
        Dim htmlcolor As String = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
        Dim colorname As Color = System.Drawing.ColorTranslator.FromHtml(htmlcolor.Replace("#", "0x"))
        Dim strhsv As String
        strhsv = "HSV: " _
            & HsvColor.FromRgb(c).H.ToString("F2") & " | " _
            & HsvColor.FromRgb(c).S.ToString("P2") & " | " _
            & HsvColor.FromRgb(c).V.ToString("p2")
        Dim strhsl As String
        strhsl = "HSL: " _
            & HslColor.FromRgb(c).H.ToString("F2") & " | " _
            & HslColor.FromRgb(c).S.ToString("P2") & " | " _
            & HslColor.FromRgb(c).L.ToString("p2")
        Dim strhsi As String
        strhsi = "HSI: " _
            & HsiColor.FromRgb(c).H.ToString("F2") & " | " _
            & HsiColor.FromRgb(c).S.ToString("P2") & " | " _
            & HsiColor.FromRgb(c).I.ToString("p2")
        Dim result As String
        result = c.R.ToString & ", " & c.G.ToString & ", " & c.B.ToString & vbCrLf _
            & htmlcolor & vbCrLf _
            & colorname.Name & vbCrLf _
            & strhsv & vbCrLf _
            & strhsl & vbCrLf _
            & strhsi
        Return result
    End Function

#Region "DataGridView3, 4"

    ''' <summary>
    ''' An empty handler keeps DataGridView4 from showing its default dialog when a cell value fails
    ''' to convert or format.
    ''' </summary>
    Private Sub DataGridViewS_DataError( _
        ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs _
        ) Handles DataGridView4.DataError
    End Sub


    ''' <summary>
    ''' Tells whether a DataGridView3 cell has the same text as the cell to its left; column 0 has
    ''' no left neighbour, and a missing value on either side counts as different. Used to draw runs
    ''' of equal values in a row as one merged cell.
    ''' </summary>
    Public Function IsTheSameCellValueH(ByVal column As Integer, ByVal row As Integer) As Boolean
        If column < 1 Then
            Return False
        End If
        Dim dgv As DataGridView = DataGridView3
        Dim cell1 As DataGridViewCell = dgv(column, row)
        Dim cell2 As DataGridViewCell = dgv(column - 1, row)
        If IsDBNull(cell1) Or IsDBNull(cell2) Then
            Return False
        End If
        If cell1 Is Nothing Or cell2 Is Nothing Then
            Return False
        End If
        If cell1.Value Is Nothing Or cell2.Value Is Nothing Then
            Return False
        End If
        If cell1.Value.ToString = cell2.Value.ToString Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub DataGridView3_CellFormatting( _
            ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs _
            ) Handles DataGridView3.CellFormatting
        If e.ColumnIndex < 1 Then
            Exit Sub
        End If
        ' Marks the value as already formatted so the grid uses it as given.
        If IsTheSameCellValueH(e.ColumnIndex, e.RowIndex) Then
            e.FormattingApplied = True
        End If
    End Sub

    ''' <summary>
    ''' Horizontal merge look: right borders are dropped on all but the last column, and a cell's
    ''' left border is dropped when it repeats its left neighbour, otherwise the grid's usual left
    ''' border is restored. Headers and column 0 keep their default borders.
    ''' </summary>
    Private Sub DataGridView3_CellPainting( _
        ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs _
        ) Handles DataGridView3.CellPainting
        Dim dgv As DataGridView = DataGridView3

        If e.RowIndex < 0 Or e.ColumnIndex <= 0 Then
            Exit Sub
        End If

        If e.ColumnIndex < dgv.ColumnCount - 1 Then
            e.AdvancedBorderStyle.Right = DataGridViewAdvancedCellBorderStyle.None
        End If

        If IsTheSameCellValueH(e.ColumnIndex, e.RowIndex) Then
            e.AdvancedBorderStyle.Left = DataGridViewAdvancedCellBorderStyle.None
        Else
            e.AdvancedBorderStyle.Left = dgv.AdvancedCellBorderStyle.Left
        End If

    End Sub

    ''' <summary>
    ''' Vertical counterpart for DataGridView4, comparing a cell with the one above; it has no guard
    ''' of its own for row 0, so callers skip that row before calling.
    ''' </summary>
    Public Function IsTheSameCellValueV(ByVal column As Integer, ByVal row As Integer) As Boolean
        Dim dgv As DataGridView = DataGridView4
        Dim cell1 As DataGridViewCell = dgv(column, row)
        Dim cell2 As DataGridViewCell = dgv(column, row - 1)
        If IsDBNull(cell1) Or IsDBNull(cell2) Then
            Return False
        End If
        If cell1 Is Nothing Or cell2 Is Nothing Then
            Return False
        End If
        If cell1.Value Is Nothing Or cell2.Value Is Nothing Then
            Return False
        End If
        If cell1.Value.ToString = cell2.Value.ToString Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub DataGridView4_CellFormatting( _
            ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs _
            ) Handles DataGridView4.CellFormatting
        If e.RowIndex = 0 Then
            Exit Sub
        End If
        If IsTheSameCellValueV(e.ColumnIndex, e.RowIndex) Then
            e.FormattingApplied = True
        End If
    End Sub

    ''' <summary>
    ''' Bottom borders are removed for every cell, headers included, because this runs before the
    ''' guard; from row 1 on, the top border is dropped when the cell repeats the one above, so
    ''' equal values stacked in a column look like one cell, and it is restored otherwise.
    ''' </summary>
    Private Sub DataGridView4_CellPainting( _
        ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs _
        ) Handles DataGridView4.CellPainting
        Dim dgv As DataGridView = DataGridView4

        e.AdvancedBorderStyle.Bottom = DataGridViewAdvancedCellBorderStyle.None

        If e.RowIndex < 1 Or e.ColumnIndex < 0 Then
            Exit Sub
        End If

        If IsTheSameCellValueV(e.ColumnIndex, e.RowIndex) Then
            e.AdvancedBorderStyle.Top = DataGridViewAdvancedCellBorderStyle.None
        Else
            e.AdvancedBorderStyle.Top = dgv.AdvancedCellBorderStyle.Top
        End If
    End Sub

#End Region

End Class
