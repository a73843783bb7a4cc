' Lets the user edit a grid of collected color codes held in Form1.dtTblCC and shown in
' DataGridViewCC, where each column is named by its index as a string ("0", "1", ...). The row and
' column buttons change the table first and then, for copies, write through the grid's cells at
' the new index, so they depend on the grid showing the table's rows and columns in the same
' order. Saving and reading go through Form1 routines, with the last used path kept in
' Form1.settei(20). Cells are painted from their style back color, and the keyboard and
' drag-and-drop handlers put color text into cells, with pasted text normalized to #RRGGBB.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleared when the right mouse button is pressed during a drag; QueryContinueDrag cancels the
    ''' drag whenever this is False.
    ''' </summary>
    Private dragging As Boolean
    ''' <summary>
    ''' With dragR, compared against the drop target in DragDrop so a drop onto this cell is
    ''' ignored.
    ''' </summary>
    Private dragC As Integer
    Private dragR As Integer


    Private Sub ButtonAddRow_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddRow.Click

        ' The row is added before the column check, so on an empty table the first column "0" is
        ' added after the row exists. Together with the other handlers this keeps the table either
        ' fully empty or with at least one row and one column.
        Form1.dtRowCC = Form1.dtTblCC.NewRow()
        Form1.dtTblCC.Rows.Add(Form1.dtRowCC)

        If Form1.dtTblCC.Columns.Count = 0 Then

            Dim c As Integer = Form1.dtTblCC.Columns.Count

            Form1.dtTblCC.Columns.Add(New DataColumn(c.ToString(), GetType(String)))

        End If

    End Sub

    Private Sub ButtonCopyLastRow_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCopyLastRow.Click

        If Form1.dtTblCC.Rows.Count >= 1 Then

            ' Needs at least one existing row. After the add, grid index Rows.Count - 1 is the new
            ' row and Rows.Count - 2 the former last, e.g. with 3 rows row 3 receives row 2's
            ' values.
            Form1.dtRowCC = Form1.dtTblCC.NewRow()
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)

            With Me.DataGridViewCC
                For dataGridViewC As Integer = 0 To .Columns.Count - 1

                    .Item(dataGridViewC, .Rows.Count - 1).Value = .Item(dataGridViewC, .Rows.Count - 2).Value

                Next
            End With

        End If

    End Sub

    Private Sub ButtonCopyAllRows_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCopyAllRows.Click

        If Form1.dtTblCC.Rows.Count >= 1 Then

            With Me.DataGridViewCC
                ' The count is taken once before the loop so the loop does not follow the rows it
                ' adds. Row r is copied to r + count, e.g. with 2 rows, rows 2 and 3 receive rows
                ' 0 and 1.
                Dim dataGridViewRc As Integer = .Rows.Count

                For r As Integer = 0 To dataGridViewRc - 1

                    Form1.dtRowCC = Form1.dtTblCC.NewRow()
                    Form1.dtTblCC.Rows.Add(Form1.dtRowCC)

                    For dataGridViewC As Integer = 0 To .Columns.Count - 1

                        .Item(dataGridViewC, r + dataGridViewRc).Value = .Item(dataGridViewC, r).Value

                    Next

                Next

            End With
        End If

    End Sub

    Private Sub ButtonDeleteLastRow_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDeleteLastRow.Click

        If Form1.dtTblCC.Rows.Count > 0 Then

            Dim i As Integer = Form1.dtTblCC.Rows.Count - 1

            Form1.dtRowCC = Form1.dtTblCC.Rows(i)
            ' Removes the last row by position. If that empties the table, the columns are cleared
            ' as well, so an empty grid has neither rows nor columns.
            Form1.dtTblCC.Rows.Remove(Form1.dtRowCC)

        End If

        If Form1.dtTblCC.Rows.Count = 0 Then

            Form1.dtTblCC.Columns.Clear()

        End If

    End Sub

    Private Sub ButtonAddColumn_Click(sender As System.Object, e As System.EventArgs) Handles ButtonAddColumn.Click

        ' The new name is the current count, e.g. with columns "0", "1", "2" the new one is "3".
        ' Names equal positions only while columns are added and removed at the end, as all these
        ' handlers do.
        Dim c As Integer = Form1.dtTblCC.Columns.Count

        Form1.dtTblCC.Columns.Add(New DataColumn(c.ToString(), GetType(String)))

        If Form1.dtTblCC.Rows.Count = 0 Then

            ' A table that has columns but no rows gets one row, so the new column is visible and
            ' editable.
            Form1.dtRowCC = Form1.dtTblCC.NewRow()
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)

        End If

    End Sub

    Private Sub ButtonCopyAllColumns_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCopyAllColumns.Click

        If Form1.dtTblCC.Columns.Count >= 1 Then

            With Me.DataGridViewCC
                ' The count is fixed before the loop, and each new column is added before it is
                ' filled. With 2 columns, "2" receives column 0 and "3" receives column 1.
                Dim columnCount As Integer = .Columns.Count

                For dataGridViewC As Integer = 0 To columnCount - 1

                    Form1.dtTblCC.Columns.Add(New DataColumn((dataGridViewC + columnCount).ToString(), GetType(String)))

                    For r As Integer = 0 To .Rows.Count - 1

                        .Item(dataGridViewC + columnCount, r).Value = .Item(dataGridViewC, r).Value

                    Next

                Next

            End With

        End If

    End Sub

    Private Sub ButtonCopyLastColumn_Click(sender As System.Object, e As System.EventArgs) Handles ButtonCopyLastColumn.Click

        If Form1.dtTblCC.Columns.Count >= 1 Then

            Dim columnC As Integer = Form1.dtTblCC.Columns.Count

            Form1.dtTblCC.Columns.Add(New DataColumn(columnC.ToString(), GetType(String)))

            With Me.DataGridViewCC
                For r As Integer = 0 To .Rows.Count - 1

                    ' columnC is both the new column's name and its index, so each row copies from
                    ' index columnC - 1, the former last column.
                    .Item(columnC, r).Value = .Item(columnC - 1, r).Value

                Next

            End With

        End If

    End Sub

    Private Sub ButtonDeleteLastColumn_Click(sender As System.Object, e As System.EventArgs) Handles ButtonDeleteLastColumn.Click

        If Form1.dtTblCC.Columns.Count > 0 Then

            Dim i As Integer = Form1.dtTblCC.Columns.Count - 1

            ' Removes by name rather than position, which finds the last column because names are
            ' kept equal to their indexes.
            Form1.dtTblCC.Columns.Remove(i.ToString())

        End If

        If Form1.dtTblCC.Columns.Count = 0 Then

            ' When no columns remain the rows are dropped as well, matching the empty state that
            ' ButtonDeleteLastRow produces.
            Form1.dtTblCC.Rows.Clear()

        End If

    End Sub

    Private Sub ButtonSaveFile_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSaveFile.Click

        With Me.SaveFileDialog1
            .Title = "コレクション用・色データファイルの保存(Unicode)"
            .FileName = "MyColorCollection.txt"
            .CheckFileExists = False
            .Filter = "Unicodeテキスト(.txt)|*.txt"
        End With

        ' settei(20) holds the last used file path; it is split into the
        ' starting folder and file name for the dialog.
        If Form1.settei(20) <> "" Then
            Dim path As String
            Dim file As String

            Dim t As String = Form1.settei(20)
            path = IO.Path.GetDirectoryName(t)
            file = IO.Path.GetFileName(t)
            SaveFileDialog1.InitialDirectory = path
            SaveFileDialog1.FileName = file
        End If

        Dim r As DialogResult = SaveFileDialog1.ShowDialog()

        If r = Windows.Forms.DialogResult.OK Then

            ' The chosen path is remembered before writing, so the next save or read dialog opens
            ' at this file.
            Form1.settei(20) = SaveFileDialog1.FileName
            Form1.WriteCollectedColors(False, SaveFileDialog1.FileName)
            MessageBox.Show("保存は正常に終了しました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub ButtonReadFile_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReadFile.Click

        With Me.OpenFileDialog1
            .Title = "コレクション用・色データファイルの選択(Unicode)"
            .CheckFileExists = True
            .FileName = "MyColorCollection.txt"
            .Filter = "Unicodeテキスト(.txt)|*.txt"
        End With

        If Form1.settei(20) <> "" Then
            Dim path As String
            Dim file As String

            Dim t As String = Form1.settei(20)
            path = IO.Path.GetDirectoryName(t)
            file = IO.Path.GetFileName(t)
            OpenFileDialog1.InitialDirectory = path
            OpenFileDialog1.FileName = file
        End If

        Dim r As DialogResult = OpenFileDialog1.ShowDialog()

        If r = Windows.Forms.DialogResult.OK Then

            Dim b As Boolean = False
            ' b starts False and is tested after the check. When it is True, a warning is shown
            ' and reading stops before settei(20) changes, so the rejected file's path is not
            ' remembered.
            Form1.CheckCollectedColors(False, OpenFileDialog1.FileName, b)

            If b = True Then

                MessageBox.Show("エラーのため、読み込みはキャンセルされました。" & vbCrLf & vbCrLf & "※自作ファイルの場合は「メモ帳」の「ファイル名を付けて保存」で" & vbCrLf & "　最下段にある「文字コード」欄を" & vbCrLf & "　「Unicode」に指定しておいてください。", "読み込みエラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)

                Exit Sub

            End If

            Form1.settei(20) = OpenFileDialog1.FileName
            Form1.ReadCollectedColors(False, OpenFileDialog1.FileName)
            MessageBox.Show("読み込みは正常に終了しました。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If

    End Sub

    Private Sub ButtonInitCollections_Click(sender As System.Object, e As System.EventArgs) Handles ButtonInitCollections.Click

        Form1.CollectedColorMaintenance()

    End Sub

    Private Sub CheckBoxWAKU_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxWAKU.CheckedChanged

        ' The checkbox only affects CellPainting, so a repaint is enough to apply it.
        DataGridViewCC.Refresh()

    End Sub

    Private Sub CheckBoxCurrentCell_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxCurrentCell.CheckedChanged

        DataGridViewCC.Refresh()

    End Sub

    Private Sub DataGridViewCC_CellPainting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridViewCC.CellPainting

        With DataGridViewCC

            Dim selected As Boolean = False

            ' State is a bit mask, so the Selected flag is tested with And rather than equality.
            If (e.State And DataGridViewElementStates.Selected) = DataGridViewElementStates.Selected Then

                selected = True

            Else

                selected = False

            End If

            Dim s As String = ""

            ' DBNull and Nothing both leave s empty, which selects the default colors below.
            If IsDBNull(.Item(e.ColumnIndex, e.RowIndex).Value) Then

            ElseIf .Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
            Else

                s = CStr(.Item(e.ColumnIndex, e.RowIndex).Value)

            End If

            ' A cell with text is filled with its own style back color. An empty cell uses the
            ' grid's default back color, or the selection color when it is selected.
            Dim svC As Color = .Item(e.ColumnIndex, e.RowIndex).Style.BackColor

            If s = "" Then
                svC = .DefaultCellStyle.BackColor
                If selected Then
                    svC = .DefaultCellStyle.SelectionBackColor
                End If
            End If

            Dim rect As Rectangle = e.CellBounds
            Dim brush As Brush = New SolidBrush(svC)
            e.Graphics.FillRectangle(brush, rect)

            If CheckBoxCurrentCell.Checked And selected Then
                ' Inset by 2 pixels with a 2-pixel pen so the frame stays inside the cell bounds.
                Dim rect2 As Rectangle = New Rectangle(rect.X + 2, rect.Y + 2, rect.Width - 3, rect.Height - 3)

                Dim col As Color = Color.Black
                ' The frame contrasts with the fill: for #000080 the brightness is (128 + 0) / 2 /
                ' 255, about 0.25, so the frame is white.
                If svC.GetBrightness() < 0.5 Then
                    col = Color.White
                End If
                Dim brush2 As Brush = New SolidBrush(col)
                Dim p As Pen = New Pen(brush2, 2)
                e.Graphics.DrawRectangle(p, rect2)

                p.Dispose()
                brush2.Dispose()

            End If

            If CheckBoxWAKU.Checked Then
                Dim brush2 As Brush = New SolidBrush(Color.FromKnownColor(KnownColor.ControlDark))
                Dim p As Pen = New Pen(brush2, 1)

                ' Each cell draws only its top and left edges. The bottom edge is added only on
                ' the last row and the right edge only on the last column, so shared edges are
                ' drawn once.
                e.Graphics.DrawLine(p, New Point(rect.Left, rect.Top), New Point(rect.Right, rect.Top))
                e.Graphics.DrawLine(p, New Point(rect.Left, rect.Top), New Point(rect.Left, rect.Bottom))

                If e.RowIndex = .Rows.Count - 1 Then
                    e.Graphics.DrawLine(p, New Point(rect.Left, rect.Bottom), New Point(rect.Right, rect.Bottom))
                End If

                If e.ColumnIndex = .Columns.Count - 1 Then
                    e.Graphics.DrawLine(p, New Point(rect.Right, rect.Top), New Point(rect.Right, rect.Bottom))
                End If

                p.Dispose()
                brush2.Dispose()
            End If

            brush.Dispose()

        End With

    End Sub

    Private Sub DataGridViewCC_PreviewKeyDown(sender As System.Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles DataGridViewCC.PreviewKeyDown

        Dim dataGridView1 As DataGridView = DirectCast(sender, DataGridView)

        If dataGridView1.CurrentCell Is Nothing Then Exit Sub

        If (e.Modifiers And Keys.Control) = Keys.Control Then

            Select Case e.KeyCode

                Case Keys.C
                    ' Empty, Nothing and DBNull values leave the clipboard unchanged.
                    If dataGridView1.CurrentCell.Value Is Nothing Then
                    ElseIf IsDBNull(dataGridView1.CurrentCell.Value) Then
                    ElseIf dataGridView1.CurrentCell.Value <> "" Then
                        Clipboard.SetText(CStr(dataGridView1.CurrentCell.Value))
                    End If
                Case Keys.X
                    If IsDBNull(dataGridView1.CurrentCell.Value) Then
                    ElseIf dataGridView1.CurrentCell.Value Is Nothing Then
                    Else
                        If dataGridView1.CurrentCell.Value <> "" Then
                            Clipboard.SetText(CStr(dataGridView1.CurrentCell.Value))
                        End If
                    End If
                    ' Cut clears the cell even when nothing was copied.
                    dataGridView1.CurrentCell.Value = ""
                Case Keys.V

                    If Clipboard.ContainsText() Then

                        Dim s As String = ""
                        Dim ErrA As Boolean = False
                        Dim svC As Color = Color.Black

                        ' Reading the clipboard can throw, so a failure is turned into the same
                        ' error path as an invalid color.
                        Try
                            s = Clipboard.GetText()
                        Catch ex As Exception
                            ErrA = True
                        End Try

                        If ErrA = False Then

                            ' Checks the text as a color, setting ErrA on failure and svC to the
                            ' parsed color.
                            Form1.ColorCodeCheckMaker(s, ErrA, svC)

                        End If

                        If ErrA Then

                            Dim msg As String = "貼り付けに失敗しました。"
                            If IsDBNull(s) Then
                            ElseIf s Is Nothing Then
                            Else
                                msg = msg & vbCrLf & "[ " & s & " ]は色として認識できません。"
                            End If

                            MessageBox.Show(msg, "ColorCodeResearcher", MessageBoxButtons.OK, MessageBoxIcon.Error)

                            Exit Sub

                        End If

                        ' Stores the color as uppercase hex, e.g. R=255, G=128, B=0 gives
                        ' "#FF8000".
                        Dim s2 As String = String.Format("#{0:X2}{1:X2}{2:X2}", svC.R, svC.G, svC.B)
                        dataGridView1.CurrentCell.Value = s2

                    End If

            End Select

        Else

            Select Case e.KeyCode
                Case Keys.Delete, Keys.Back

                    dataGridView1.CurrentCell.Value = ""

            End Select

        End If

        ' Repaints so a changed value shows its new fill at once.
        dataGridView1.Refresh()

    End Sub

    Private Sub CheckBoxEditMode_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxEditMode.CheckedChanged

        Call CollectButtonsEnabler()

    End Sub

    Private Sub CollectButtonsEnabler()

        ' Checked switches the label and enables all eleven edit and file buttons together;
        ' unchecked disables the same eleven.
        If CheckBoxEditMode.Checked Then

            CheckBoxEditMode.Text = "編集"
            ButtonAddColumn.Enabled = True
            ButtonCopyLastColumn.Enabled = True
            ButtonCopyAllColumns.Enabled = True
            ButtonDeleteLastColumn.Enabled = True
            ButtonAddRow.Enabled = True
            ButtonCopyLastRow.Enabled = True
            ButtonCopyAllRows.Enabled = True
            ButtonDeleteLastRow.Enabled = True
            ButtonReadFile.Enabled = True
            ButtonSaveFile.Enabled = True
            ButtonInitCollections.Enabled = True

        Else

            CheckBoxEditMode.Text = "一般"
            ButtonAddColumn.Enabled = False
            ButtonCopyLastColumn.Enabled = False
            ButtonCopyAllColumns.Enabled = False
            ButtonDeleteLastColumn.Enabled = False
            ButtonAddRow.Enabled = False
            ButtonCopyLastRow.Enabled = False
            ButtonCopyAllRows.Enabled = False
            ButtonDeleteLastRow.Enabled = False
            ButtonReadFile.Enabled = False
            ButtonSaveFile.Enabled = False
            ButtonInitCollections.Enabled = False

        End If

    End Sub

    Private Sub DataGridViewCC_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewCC.MouseMove

        Dim DGV As DataGridView = DirectCast(sender, DataGridView)

        ' mouseDownPoint is cleared on the first move after it is set, so at most one drag starts
        ' per press.
        If Not mouseDownPoint.IsEmpty Then

            ' The box is DragSize centered on the press point, so a drag starts only after the
            ' pointer leaves it.
            Dim dragBox As Rectangle =
                    New Rectangle(CInt(mouseDownPoint.X - SystemInformation.DragSize.Width / 2),
                                  CInt(mouseDownPoint.Y - SystemInformation.DragSize.Height / 2),
                                  SystemInformation.DragSize.Width,
                                  SystemInformation.DragSize.Height)

            If Not dragBox.Contains(e.X, e.Y) Then

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    If IsDBNull(DGV.CurrentCell.Value) Then
                    ElseIf DGV.CurrentCell.Value Is Nothing Then
                    Else
                        ' Only a cell with non-empty text starts a drag; its value is the dragged
                        ' data.
                        If DGV.CurrentCell.Value <> "" Then
                            DGV.DoDragDrop(DGV.CurrentCell.Value, DragDropEffects.All)
                            dragging = True
                        End If
                    End If
                End If

            End If

            mouseDownPoint = Point.Empty

        End If

    End Sub

    Private Sub DataGridViewCC_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridViewCC.DragDrop

        Dim DGV As DataGridView = DirectCast(sender, DataGridView)

        If e.Data.GetDataPresent(GetType(String)) Then

            If e.Effect <> DragDropEffects.None Then

                Dim s As String = CStr(e.Data.GetData(GetType(String)))

                e.Effect = DragDropEffects.None

                Dim pt As Point = DGV.PointToClient(New Point(e.X, e.Y))
                Dim columnIx As Integer = DGV.HitTest(pt.X, pt.Y).ColumnIndex
                Dim rowIx As Integer = DGV.HitTest(pt.X, pt.Y).RowIndex

                ' A drop on the source cell, or outside any cell where HitTest gives -1, leaves
                ' the grid unchanged.
                If dragC = columnIx And dragR = rowIx Then Exit Sub

                If columnIx < 0 Or rowIx < 0 Then Exit Sub

                DGV(columnIx, rowIx).Value = s
                ' Moves the current cell to the target so it shows as selected after the drop.
                DGV.CurrentCell = DGV(columnIx, rowIx)

            End If

        End If

    End Sub

    Private Sub DataGridViewCC_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridViewCC.DragEnter

        If e.Data.GetDataPresent(DataFormats.StringFormat) Then
            ' String data is offered as a copy on entry, while DragOver then reports it as a move.
            e.Effect = DragDropEffects.Copy
        End If

    End Sub

    Private Sub DataGridViewCC_QueryContinueDrag(sender As System.Object, e As System.Windows.Forms.QueryContinueDragEventArgs) Handles DataGridViewCC.QueryContinueDrag

        ' Bit 2 of KeyState is the right mouse button; pressing it cancels the drag.
        If ((e.KeyState And 2) = 2) Then
            dragging = False
        End If

        If dragging = False Then
            e.Action = DragAction.Cancel
            Exit Sub
        End If

    End Sub

    Private Sub DataGridViewCC_DragOver(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridViewCC.DragOver

        If e.Data.GetDataPresent(GetType(String)) Then
            ' Only string data shows a drop effect; anything else is refused.
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

    End Sub
End Class
