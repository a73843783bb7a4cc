' Shows a user word list of number-name units and their Braille in an editable grid, and writes it
' back to a tab-separated UTF-16 file. Load reads the file into a DataTable and binds it to
' DataGridViewBM through a DataView. The grid's event handlers then enforce which rows and columns
' may change, validate Braille input, and handle highlighting, copy, paste and drag-and-drop. The
' current cell's column, row and pre-edit value are kept in OK_Button.Tag, Button1.Tag and
' Label1.Tag, and the edit checks compare against them. OK saves the table and then asks Form1 to
' reread the file; Cancel closes without saving.
Option Explicit On
Public Class DialogBrailleMan

    ''' <summary>
    ''' The table is added under the name "BrailleMan", and ReadUserBraille1 looks it up by that
    ''' name when building the view.
    ''' </summary>
    Private dtSetBM As New DataSet
    Private dtTblBM As DataTable = dtSetBM.Tables.Add("BrailleMan")
    Private dtRowBM As DataRow

    ''' <summary>
    ''' The grid's data source; SaveUserBraille1 sorts it by the sequence column before writing.
    ''' </summary>
    Private dtViewBM As DataView
    ''' <summary>
    ''' Stays False until the first load has bound the grid, so the handlers that check it ignore
    ''' the events raised during binding and styling.
    ''' </summary>
    Private Initialized As Boolean = False
    Private fa As Font
    Private fb As Font
    Private fc As Font

    ''' <summary>
    ''' Point.Empty means no button press is pending; CellMouseUp and MouseMove reset it to Empty.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    Private firstdrag As Boolean = True
    ''' <summary>
    ''' Set when a drag starts; QueryContinueDrag cancels the drag while this is False.
    ''' </summary>
    Private dragging As Boolean = False
    ''' <summary>
    ''' Column and row of the drag source; DragDrop accepts a drop only in the same column as dragC.
    ''' </summary>
    Private dragC As Integer = 0
    Private dragR As Integer = 0

    Public Sub New()
        InitializeComponent()
        ' CellMouseDown is attached here by AddHandler rather than with a Handles clause.
        AddHandler DataGridViewBM.CellMouseDown, AddressOf DataGridViewBM_CellMouseDown
    End Sub

    Private Sub DialogBrailleMan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadUserBraille1("UserBrailleManJP.txt")
        Initialized = True
    End Sub

    ''' <summary>
    ''' Rebuilds the six-column table from scratch each time, so a reload after Initialize replaces
    ''' every row and column. It also re-binds and re-styles the grid, and stashes the first current
    ''' cell's value and address for the edit checks.
    ''' </summary>
    Private Sub ReadUserBraille1(ByVal csvNameT As String)
        'CSVを読んで、取出し

        Dim selectedR As Integer = 0
        Dim selectedC As Integer = 0
        Dim csvName As String
        Dim fileReader As System.IO.StreamReader
        Dim stBufferT As String
        Dim fileOK As Boolean
        Dim lineCountT As Integer = 0
        Dim arrayT() As String
        Dim i As Integer

        ' Grid columns and table rows and columns are all cleared first, because the columns are
        ' added again below and would otherwise be duplicated.
        DataGridViewBM.Columns.Clear()
        dtTblBM.Clear()
        dtTblBM.Rows.Clear()
        dtTblBM.Columns.Clear()

        dtTblBM.Columns.Add(New DataColumn("連番", GetType(Int32)))
        dtTblBM.Columns.Add(New DataColumn("10の乗数", GetType(String)))
        dtTblBM.Columns.Add(New DataColumn("漢字", GetType(String)))
        dtTblBM.Columns.Add(New DataColumn("かな", GetType(String)))
        dtTblBM.Columns.Add(New DataColumn("点字用かな文字", GetType(String)))
        dtTblBM.Columns.Add(New DataColumn("点字", GetType(String)))

        lineCountT = 0

        i = 0
        csvName = (Form1.AppRoamPath & "\FILES\" & csvNameT)
        fileOK = False

        If System.IO.File.Exists(csvName) Then
        Else
            ' With no file, the method returns before binding, and the grid stays without columns.
            MessageBox.Show("単語帳'" & csvNameT & "'が存在しません。単語帳は今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If

        ' Probes whether the file can be opened. fileOK True here means retry, so the loop repeats
        ' after each message until an open succeeds.
        Do
            Try
                fileReader = New System.IO.StreamReader(csvName, System.Text.Encoding.GetEncoding("UTF-16"))
                fileOK = False
                fileReader.Close()
                fileReader.Dispose()
            Catch ex As Exception
                MessageBox.Show("単語帳'" & csvNameT & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                fileOK = True
            End Try
        Loop While fileOK

        fileReader = New System.IO.StreamReader(csvName, System.Text.Encoding.GetEncoding("UTF-16"))

        stBufferT = fileReader.ReadLine

        lineCountT = 0

        While Not IsNothing(stBufferT)
            ' Fields are tab-separated and filled into columns by position, so a line's first
            ' field becomes the sequence column, and so on.
            arrayT = stBufferT.Split(Chr(9))

            dtRowBM = dtTblBM.NewRow()

            For i = 0 To arrayT.Length - 1
                ' A field that the save wrapped in quotes is unwrapped and its doubled quotes
                ' undone. An empty field stays DBNull in the new row.
                If arrayT(i).Length >= 2 AndAlso arrayT(i).StartsWith("""") AndAlso arrayT(i).EndsWith("""") Then
                    arrayT(i) = arrayT(i).Substring(1, arrayT(i).Length - 2).Replace("""""", """")
                End If
                If arrayT(i) = "" Then
                Else
                    ' The DataTable converts the text to the column's type, so the first field
                    ' must parse as an Int32.
                    dtRowBM(i) = arrayT(i)
                End If
            Next
            dtTblBM.Rows.Add(dtRowBM)

            lineCountT += 1
            stBufferT = fileReader.ReadLine
        End While

        fileReader.Close()
        fileReader.Dispose()

        Try

            ' No filter and no sort, so the view shows the current rows in file order.
            dtViewBM = New DataView(dtSetBM.Tables("BrailleMan"), "", "", DataViewRowState.CurrentRows)
            DataGridViewBM.DataSource = dtViewBM

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The remaining setup indexes columns 0 to 5 and row 0, so it depends on the binding
            ' having created the six columns and at least one row.
            Threading.Thread.CurrentThread.Abort()
        End Try
        DataGridViewBM.ClearSelection()
        DataGridViewBM.Columns(0).ReadOnly = True
        ' Column 0 holds the sequence number, which is used only to restore file order on save, so
        ' it is hidden and read-only.
        DataGridViewBM.Columns(0).Visible = False
        DataGridViewBM.Columns(1).ReadOnly = True
        DataGridViewBM.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewBM.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewBM.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        DataGridViewBM.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridViewBM.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

        fa = New Font(DataGridViewBM.DefaultCellStyle.Font.FontFamily, 16)
        fb = New Font(DataGridViewBM.DefaultCellStyle.Font.FontFamily, 18)
        ' The Braille column borrows its font family from a label on Dialog2, at 22 points, so the
        ' Braille glyphs render larger than the 18-point text columns.
        fc = New Font(Dialog2.LBbri.Font.FontFamily, 22)
        For Each C As DataGridViewColumn In DataGridViewBM.Columns
            Select Case C.Index
                Case 0, 1
                    C.DefaultCellStyle.Font = fa
                    C.DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Control)
                    C.DefaultCellStyle.ForeColor = Color.Black
                Case 2, 3
                    C.DefaultCellStyle.Font = fb
                    C.DefaultCellStyle.BackColor = Color.LightCyan
                    C.DefaultCellStyle.ForeColor = Color.Black
                Case 4
                    C.DefaultCellStyle.Font = fb
                    C.DefaultCellStyle.BackColor = Color.RoyalBlue
                    C.DefaultCellStyle.ForeColor = Color.White
                Case 5
                    C.DefaultCellStyle.Font = fc
                    C.DefaultCellStyle.BackColor = Color.RoyalBlue
                    C.DefaultCellStyle.ForeColor = Color.White
            End Select
            C.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Sorting is turned off so the row order, and with it the row-index limits used by the
            ' edit checks, always matches the file.
            C.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Starts on column 4 of the first row, so the red selection colour and the Tag stash below
        ' refer to that cell.
        DataGridViewBM.CurrentCell = DataGridViewBM.Item(4, 0)

        selectedC = DataGridViewBM.CurrentCellAddress.X
        selectedR = DataGridViewBM.CurrentCellAddress.Y

        If selectedC >= 0 And selectedR >= 0 Then
            DataGridViewBM.Item(selectedC, selectedR).Style.SelectionBackColor = Color.Red
            DataGridViewBM.Item(selectedC, selectedR).Style.SelectionForeColor = Color.Black
        End If

        DataGridViewBM.Select()

        ' Label1.Tag keeps the pre-edit value for restoring, and OK_Button.Tag and Button1.Tag
        ' keep the column and row. CurrentCellChanged later stores these as strings, and readers
        ' use CInt(Tag.ToString) so either form works.
        Label1.Tag = DataGridViewBM.Item(selectedC, selectedR).Value.ToString
        OK_Button.Tag = selectedC
        Button1.Tag = selectedR

    End Sub

    ''' <summary>
    ''' Writes the table back in the format ReadUserBraille1 reads: one line per row, fields
    ''' separated by tabs, CRLF line ends, UTF-16. A field holding a quote, comma, CR or LF, or
    ''' starting or ending with a space or tab, is wrapped in quotes with inner quotes doubled.
    ''' </summary>
    Private Sub SaveUserBraille1()

        Dim AlphabetBrail As String
        Dim PathName As String
        Dim fileOK As Boolean
        Dim lineCountT As Integer = 0
        Dim i As Integer
        Dim ColumnsT As Integer
        Dim LastColumnsT As Integer

        AlphabetBrail = "UserBrailleManJP.txt"
        PathName = (Form1.AppRoamPath & "\FILES\" & AlphabetBrail)

        fileOK = False

        Do
            Try
                Dim fileReaderZ As System.IO.StreamReader

                fileReaderZ = New System.IO.StreamReader(PathName, System.Text.Encoding.GetEncoding("UTF-16"))
                fileOK = False
                fileReaderZ.Close()
                fileReaderZ.Dispose()
            Catch ex As Exception
                ' A missing file makes the open throw, and this check then ends the save without
                ' writing.
                If Not System.IO.File.Exists(PathName) Then Exit Sub
                MessageBox.Show("単語帳'" & AlphabetBrail & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                fileOK = True
            End Try
        Loop While fileOK

        dtViewBM.Sort = "連番 ASC"
        ' ToTable copies the rows in the view's new order, so the file is written in
        ' sequence-number order whatever order the view held.
        dtTblBM = dtViewBM.ToTable


        Dim utf16 As System.Text.Encoding = System.Text.Encoding.GetEncoding("UTF-16")

        Dim sw As New System.IO.StreamWriter(PathName, False, utf16)
        '書き込む
        ColumnsT = dtTblBM.Columns.Count
        LastColumnsT = ColumnsT - 1

        '各行毎の処理
        For Each dr As DataRow In dtTblBM.Rows
            Dim csvLine As String

            '各列毎の処理
            For colT As Integer = 0 To ColumnsT - 1
                csvLine = dr(colT).ToString()

                If csvLine.IndexOf("""") > -1 OrElse _
                    csvLine.IndexOf(",") > -1 OrElse _
                    csvLine.IndexOf(vbCr) > -1 OrElse _
                    csvLine.IndexOf(vbLf) > -1 OrElse _
                    csvLine.StartsWith(" ") OrElse _
                    csvLine.StartsWith(vbTab) OrElse _
                    csvLine.EndsWith(" ") OrElse _
                    csvLine.EndsWith(vbTab) Then

                    If csvLine.IndexOf("""") > -1 Then
                        ' Example: a"b becomes a""b and then "a""b" below; on reading, the outer
                        ' quotes are removed and the doubled quote is collapsed, giving a"b again.
                        csvLine = csvLine.Replace("""", """""")

                    End If

                    csvLine = """" & csvLine & """"
                End If

                sw.Write(csvLine)

                ' No tab after the last column, so each line has exactly ColumnsT - 1 separators.
                If LastColumnsT > colT Then
                    sw.Write(vbTab)

                End If

            Next

            sw.Write(vbCrLf)
        Next

        sw.Close()
        sw.Dispose()

    End Sub

    ''' <summary>
    ''' Commits each keystroke at once so the cell's Value holds the new text. It then scans every
    ''' cell but acts only on the one matching the stashed column (OK_Button.Tag) and row
    ''' (Button1.Tag), restoring Label1.Tag's value when a rule fails.
    ''' </summary>
    Private Sub DataGridViewBM_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewBM.CurrentCellDirtyStateChanged
        Dim InputError As Boolean
        Dim InS As String
        Dim dgv As DataGridView

        dgv = DirectCast(sender, DataGridView)

        InputError = False

        If dgv.IsCurrentCellDirty Then
            'コミットする
            dgv.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

        InS = ""
        Dim iT As Integer
        Dim jT As Integer
        For iT = 0 To dgv.RowCount - 1
            For jT = 0 To dgv.ColumnCount - 1
                If dgv.Item(jT, iT).Value Is DBNull.Value Then

                    ' Rows 0 to 16 may not be left empty; rows 17 and later may.
                    If iT < 17 Then
                        If jT = CInt(OK_Button.Tag.ToString) And iT = CInt(Button1.Tag.ToString) Then

                            MessageBox.Show("最終行以外では、欄の内容を空白にはできません。" & vbCrLf & _
                                            "元の値に戻します。", "入力値の制限")

                            dgv.Item(jT, iT).Value = Label1.Tag.ToString
                            dgv.EndEdit()

                        End If

                    End If
                Else
                    InS = dgv.Item(jT, iT).Value

                    ' Columns 0, 1 and 4 accept any non-empty text. Columns 2 and 3 may change
                    ' only from row 16 on. Column 5 must be all Braille.
                    If jT = CInt(OK_Button.Tag.ToString) And iT = CInt(Button1.Tag.ToString) And InS <> "" Then

                        Select Case jT
                            Case 0, 1, 4
                            Case 2, 3

                                ' A value equal to the stashed original passes, so recommitting an
                                ' unchanged cell raises no message.
                                If iT < 16 And dgv.Item(jT, iT).Value.ToString <> Label1.Tag.ToString Then
                                    MessageBox.Show("この欄は、最後の２行以外は変更できません。" & vbCrLf & _
                                        "元の値に戻します。", "入力値の制限")

                                    dgv.Item(jT, iT).Value = Label1.Tag.ToString
                                    dgv.EndEdit()
                                End If
                            Case 5

                                ' Example: entering ⠁a in column 5 of row 3 fails on the a, which
                                ' is outside the Braille range, and Label1.Tag's value is put
                                ' back.
                                BrilleChecker(InS, InputError)
                                If InputError Then
                                    MessageBox.Show("点字の欄には、６点式の点字以外は入力できません。" & vbCrLf & _
                                        "元の値に戻します。", "入力値の制限")

                                    dgv.Item(jT, iT).Value = Label1.Tag.ToString
                                    dgv.EndEdit()

                                End If
                        End Select

                    End If

                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' Clears any yellow hover highlight by repainting every cell in its column's base colours. It
    ''' then makes the clicked cell current, which updates the Tag stash, and opens the editor with
    ''' its text selected. Clicks on headers give a negative index and start no edit.
    ''' </summary>
    Private Sub DataGridViewBM_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBM.CellClick
        If Not Initialized Then Exit Sub

        Dim selectedC As Integer
        Dim selectedR As Integer
        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)

        Dim iT As Integer
        Dim jT As Integer
        For iT = 0 To dgv.RowCount - 1
            For jT = 0 To dgv.ColumnCount - 1
                Select Case jT
                    Case 0, 1
                        dgv.Item(jT, iT).Style.BackColor = Color.FromKnownColor(KnownColor.Control)
                        dgv.Item(jT, iT).Style.ForeColor = Color.Black
                    Case 2, 3
                        dgv.Item(jT, iT).Style.BackColor = Color.LightCyan
                        dgv.Item(jT, iT).Style.ForeColor = Color.Black
                    Case Else
                        dgv.Item(jT, iT).Style.BackColor = Color.RoyalBlue
                        dgv.Item(jT, iT).Style.ForeColor = Color.White
                End Select
            Next

        Next


        selectedC = e.ColumnIndex
        selectedR = e.RowIndex

        If selectedC >= 0 And selectedR >= 0 Then
            dgv.CurrentCell = dgv.Item(selectedC, selectedR)
        End If

        If e.ColumnIndex < 0 OrElse Not TypeOf dgv.Columns.Item(e.ColumnIndex) Is DataGridViewTextBoxColumn Then Exit Sub

        dgv.BeginEdit(True)

    End Sub

    ''' <summary>
    ''' Marks a hovered cell yellow in columns 2 to 5 unless it is the current cell. It enables the
    ''' context menu only there, so the read-only columns 0 and 1 get no Copy or Paste menu.
    ''' </summary>
    Private Sub DataGridViewBM_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBM.CellMouseEnter

        If Not Initialized Then Exit Sub
        Dim selectedC As Integer
        Dim selectedR As Integer

        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)

        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dgv.Select()

            selectedC = e.ColumnIndex
            selectedR = e.RowIndex

            ' The current cell keeps its red selection colour instead of turning yellow.
            If selectedC = dgv.CurrentCell.ColumnIndex And _
                selectedR = dgv.CurrentCell.RowIndex Then Exit Sub

            If selectedC > 1 Then

                dgv.Item(selectedC, selectedR).Style.BackColor = Color.Yellow
                dgv.Item(selectedC, selectedR).Style.ForeColor = Color.Black

                ContextMenuStrip1.Enabled = True

            Else
                ContextMenuStrip1.Enabled = False

            End If
        End If

    End Sub

    ''' <summary>
    ''' Restores the leaving cell's base colours, undoing the yellow from CellMouseEnter, and ends
    ''' any edit so the change is committed.
    ''' </summary>
    Private Sub DataGridViewBM_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBM.CellMouseLeave
        If Not Initialized Then Exit Sub
        Dim selectedC As Integer
        Dim selectedR As Integer

        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)

        If dgv.CurrentCellAddress.X < 0 Or dgv.CurrentCellAddress.Y < 0 Then Exit Sub
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            selectedC = e.ColumnIndex
            selectedR = e.RowIndex

            Select Case selectedC
                Case 0, 1
                    dgv.Item(selectedC, selectedR).Style.BackColor = Color.FromKnownColor(KnownColor.Control)
                    dgv.Item(selectedC, selectedR).Style.ForeColor = Color.Black
                Case 2, 3
                    dgv.Item(selectedC, selectedR).Style.BackColor = Color.LightCyan
                    dgv.Item(selectedC, selectedR).Style.ForeColor = Color.Black
                Case Else
                    dgv.Item(selectedC, selectedR).Style.BackColor = Color.RoyalBlue
                    dgv.Item(selectedC, selectedR).Style.ForeColor = Color.White
            End Select
        End If
        dgv.EndEdit()

    End Sub

    Private Sub DataGridViewBM_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewBM.KeyDown
        If Not Initialized Then Exit Sub
        Dim colIndexT As Integer
        Dim rowIndexT As Integer
        Dim dgv As DataGridView
        Dim InputError As Boolean

        dgv = DirectCast(sender, DataGridView)
        InputError = False

        colIndexT = dgv.CurrentCellAddress.X
        rowIndexT = dgv.CurrentCellAddress.Y

        Select Case e.KeyCode
            ' Enter repaints all cells to their base colours, clearing any leftover hover
            ' highlight.
            Case Keys.Enter
                Dim selectedC As Integer
                Dim selectedR As Integer
                For selectedR = 0 To dgv.RowCount - 1
                    For selectedC = 0 To dgv.ColumnCount - 1

                        Select Case selectedC
                            Case 0, 1
                                dgv.Item(selectedC, selectedR).Style.BackColor = Color.FromKnownColor(KnownColor.Control)
                                dgv.Item(selectedC, selectedR).Style.ForeColor = Color.Black
                            Case 2, 3
                                dgv.Item(selectedC, selectedR).Style.BackColor = Color.LightCyan
                                dgv.Item(selectedC, selectedR).Style.ForeColor = Color.Black
                            Case Else
                                dgv.Item(selectedC, selectedR).Style.BackColor = Color.RoyalBlue
                                dgv.Item(selectedC, selectedR).Style.ForeColor = Color.White
                        End Select
                    Next
                Next

            Case Keys.C
                ' Control.ModifierKeys reads the live keyboard state, so these act only while Ctrl
                ' is held.
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Proc_Copy()
                End If
            Case Keys.V
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Proc_Paste()
                End If
            Case Keys.Delete
                ' Delete affects only columns 2 to 5. Rows 0 to 16 refuse it, with a message
                ' unless the cell is already empty; from row 17 on it clears the cell to DBNull.
                If colIndexT > 1 Then

                    If rowIndexT < 17 Then
                        If dgv.Item(colIndexT, rowIndexT).Value Is DBNull.Value Then Exit Sub

                        MessageBox.Show("最終行以外では、欄の内容を空白にはできません。", "入力値の制限")
                    Else
                        dgv.Item(colIndexT, rowIndexT).Value = DBNull.Value
                    End If

                End If
        End Select

    End Sub
    ''' <summary>
    ''' Sets b to True if any character of t lies outside U+2800 to U+283F, the block of six-dot
    ''' Braille patterns from blank to all six dots. An empty t leaves b False.
    ''' </summary>
    Private Sub BrilleChecker(ByVal t As String, ByRef b As Boolean)

        b = False
        Dim i As Integer

        For i = 0 To t.Length - 1
            If "⠀" <= t.Substring(i, 1) And t.Substring(i, 1) <= "⠿" Then
            Else
                b = True
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each time the current cell moves, it records the new cell's value, column and row in the
    ''' Tags used by the edit checks. Columns above 0 also get a red selection colour.
    ''' </summary>
    Private Sub DataGridViewBM_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewBM.CurrentCellChanged
        If Not Initialized Then Exit Sub
        Dim selectedC As Integer
        Dim selectedR As Integer

        Dim dgv As DataGridView
        dgv = DirectCast(sender, DataGridView)

        selectedC = dgv.CurrentCellAddress.X
        selectedR = dgv.CurrentCellAddress.Y

        If selectedC >= 0 And selectedR >= 0 Then
            If selectedC > 0 Then
                dgv.Item(selectedC, selectedR).Style.SelectionBackColor = Color.Red
                dgv.Item(selectedC, selectedR).Style.SelectionForeColor = Color.Black
            End If
            ' The stash is refreshed before any edit begins, so Label1.Tag holds the value the
            ' edit checks restore.
            Label1.Tag = dgv.Item(selectedC, selectedR).Value.ToString()
            OK_Button.Tag = selectedC.ToString
            Button1.Tag = selectedR.ToString
        End If

    End Sub

    Private Sub DataGridViewBM_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridViewBM.EditingControlShowing
        Dim txt As DataGridViewTextBoxEditingControl = TryCast(e.Control, DataGridViewTextBoxEditingControl)

        If txt Is Nothing Then
            Return
        End If

        'その列のスタイルでなく、現在のセルのスタイルに設定
        e.CellStyle.BackColor = Color.Tomato
    End Sub

    ''' <summary>
    ''' Only reloads the grid from the initial-state file. The user's file is overwritten only if OK
    ''' is pressed afterwards, so Cancel still discards the reset.
    ''' </summary>
    Private Sub ButtonBMInitialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBMInitialize.Click

        Dim doneT As DialogResult

        doneT = MessageBox.Show("万進法の命数を、インストール直後の状態に戻します。" & vbCrLf & vbCrLf & _
                                  "これまでの変更はすべて無効となります。" & vbCrLf & _
                                  "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        If doneT = DialogResult.OK Then
            ReadUserBraille1("UserBrailleManJPI.txt")
            MessageBox.Show("初期化が完了しました。", "RosettaCalc")

        End If

    End Sub
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        DialogResult = Windows.Forms.DialogResult.OK

        ' The save must come before Form1 rereads the file, or the main form would load the old
        ' contents.
        SaveUserBraille1()
        Form1.ReadUserBrailleManJP()
        Me.Close()
        Dispose()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
        Dispose()
    End Sub

    Private Sub DialogBrailleMan_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dispose()
    End Sub

    ''' <summary>
    ''' Right-clicking a cell makes it current first, so Copy and Paste act on the cell under the
    ''' pointer. Copy is enabled only for a non-empty cell, and Paste only when the clipboard holds
    ''' text; a clipboard failure disables Paste.
    ''' </summary>
    Private Sub DataGridViewBM_CellContextMenuStripNeeded(ByVal sender As Object, _
                                                  ByVal e As System.Windows.Forms.DataGridViewCellContextMenuStripNeededEventArgs) Handles DataGridViewBM.CellContextMenuStripNeeded
        Dim dgv As DataGridView
        Dim selectedC As Integer
        Dim selectedR As Integer
        Dim copyPasteS As String

        dgv = DirectCast(sender, DataGridView)

        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            selectedC = e.ColumnIndex
            selectedR = e.RowIndex
            dgv.CurrentCell = dgv.Item(selectedC, selectedR)
        Else
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If

        If dgv.CurrentCell.Value Is DBNull.Value Then
            ToolStripMenuItemCopy.Enabled = False
        ElseIf dgv.CurrentCell.Value = "" Then
            ToolStripMenuItemCopy.Enabled = False
        Else
            ToolStripMenuItemCopy.Enabled = True
        End If

        copyPasteS = ""

        Try
            copyPasteS = Clipboard.GetText
        Catch ex As Exception
            MessageBox.Show("クリップボードの異常を検出しました。" & vbCrLf & _
                            "貼り付け機能は利用できません。", "RosettaCalc", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ToolStripMenuItemPaste.Enabled = False
            Exit Sub
        End Try

        If copyPasteS = "" Then
            ToolStripMenuItemPaste.Enabled = False
        Else
            ToolStripMenuItemPaste.Enabled = True
        End If
    End Sub

    Private Sub ToolStripMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy.Click

        Proc_Copy()

    End Sub
    Private Sub ToolStripMenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPaste.Click

        Proc_Paste()

    End Sub
    ''' <summary>
    ''' Copies the current cell's text to the clipboard. An empty or DBNull cell leaves the
    ''' clipboard unchanged.
    ''' </summary>
    Private Sub Proc_Copy()
        Dim selectedC As Integer
        Dim selectedR As Integer
        Dim S As String
        Dim dgv As DataGridView
        dgv = DataGridViewBM

        selectedC = dgv.CurrentCellAddress.X
        selectedR = dgv.CurrentCellAddress.Y

        If dgv.Item(selectedC, selectedR).Value Is DBNull.Value Then
            Exit Sub
        End If

        S = dgv.Item(selectedC, selectedR).Value.ToString
        If S = "" Then
            Exit Sub
        End If

        Clipboard.SetText(S)
    End Sub

    ''' <summary>
    ''' Applies clipboard text to the current cell under the same limits as typing: columns 0 and 1
    ''' ignore it, columns 2 and 3 accept it only from row 16 on, column 4 always, and column 5 only
    ''' if it is all Braille.
    ''' </summary>
    Private Sub Proc_Paste()
        Dim selectedC As Integer
        Dim selectedR As Integer
        Dim InputError As Boolean

        Dim S As String
        Dim dgv As DataGridView
        dgv = DataGridViewBM
        InputError = False

        selectedC = dgv.CurrentCellAddress.X
        selectedR = dgv.CurrentCellAddress.Y
        S = ""

        Try
            S = Clipboard.GetText
        Catch ex As Exception
            MessageBox.Show("クリップボードの異常を検出しました。" & vbCrLf & _
                            "貼り付け機能は利用できません。", "RosettaCalc", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Line breaks and tabs are removed, so a multi-line or multi-column clipboard selection
        ' becomes one cell value without the tab that separates fields in the saved file. Example:
        ' ⠁⠃ followed by CRLF becomes ⠁⠃, which column 5 accepts.
        S = S.Replace(vbCrLf, "")
        S = S.Replace(vbCr, "")
        S = S.Replace(vbLf, "")
        S = S.Replace(vbTab, "")

        ' Pasting nothing leaves rows 0 to 16 unchanged; from row 17 on it writes an empty string.
        If S = "" And selectedR < 17 Then Exit Sub

        Select Case selectedC
            Case 0, 1

            Case 2, 3

                If selectedR < 16 Then
                    MessageBox.Show("この欄は、最後の２行以外は変更できません。", "入力値の制限")
                Else
                    dgv.Item(selectedC, selectedR).Value = S
                End If
            Case 4
                dgv.Item(selectedC, selectedR).Value = S
            Case 5
                BrilleChecker(S, InputError)
                If InputError Then
                    MessageBox.Show("点字の欄には、６点式の点字以外は入力できません。", "入力値の制限")
                Else
                    dgv.Item(selectedC, selectedR).Value = S
                End If
        End Select

    End Sub

    Private Sub DataGridViewBM_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewBM.CellMouseUp


        mouseDownPoint = Point.Empty

    End Sub

    ''' <summary>
    ''' A drag starts only once the left button has moved outside the system drag rectangle centred
    ''' on the press point. Example: if DragSize were 4 by 4 and the press was at (100, 50), the
    ''' rectangle covers x 98 to 101 and y 48 to 51, so moving to (103, 50) starts the drag.
    ''' </summary>
    Private Sub DataGridViewBM_MouseMove(ByVal sender As Object, _
                           ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewBM.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            'マウスの移動距離がわずかならば、まだドラッグでないと判断する
            'ドラッグ開始の判定
            Dim dragSize As Rectangle = New Rectangle( _
                mouseDownPoint.X - (SystemInformation.DragSize.Width / 2), _
                mouseDownPoint.Y - (SystemInformation.DragSize.Height / 2), _
                SystemInformation.DragSize.Width, _
                SystemInformation.DragSize.Height)
            If Not dragSize.Contains(e.X, e.Y) AndAlso e.Button = Windows.Forms.MouseButtons.Left Then
                'ドラッグ開始
                dragging = True
                DataGridViewBM.DoDragDrop(DataGridViewBM.CurrentCell.Value, DragDropEffects.All)
            End If
            ' Cleared whether or not a drag started, so one press can start at most one drag.
            mouseDownPoint = Point.Empty
        End If
    End Sub
    Private Sub DataGridViewBM_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridViewBM.DragEnter
        ' Only string data is offered as a copy; other data leaves the effect at None, and the
        ' drop is refused.
        If e.Data.GetDataPresent(DataFormats.StringFormat) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub DataGridViewBM_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridViewBM.DragDrop

        'ドロップされたデータ型を調べる
        If e.Data.GetDataPresent(GetType(System.String)) Then
            If e.Effect <> DragDropEffects.None Then
                Dim s As String = e.Data.GetData(GetType(System.String))

                e.Effect = DragDropEffects.None

                If s Is DBNull.Value Then Exit Sub
                If s = "" Then Exit Sub

                Dim p As Point = DataGridViewBM.PointToClient(New Point(e.X, e.Y))

                Dim c As Integer = DataGridViewBM.HitTest(p.X, p.Y).ColumnIndex
                Dim r As Integer = DataGridViewBM.HitTest(p.X, p.Y).RowIndex

                ' A drop is accepted only in the drag's own column, only if that column is above
                ' 1, and only onto a different cell that is empty (DBNull or an empty string). A
                ' filled target is left unchanged.
                If dragC > 1 And dragC = c Then

                    If dragC = c And dragR = r Then Exit Sub
                    If DataGridViewBM.Item(c, r).Value Is DBNull.Value Then

                        DataGridViewBM.Item(c, r).Value = s
                        ' Making the target current updates the Tag stash to the dropped value.
                        DataGridViewBM.CurrentCell = DataGridViewBM.Item(c, r)

                    ElseIf DataGridViewBM.Item(c, r).Value = "" Then

                        DataGridViewBM.Item(c, r).Value = s
                        DataGridViewBM.CurrentCell = DataGridViewBM.Item(c, r)

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub DataGridViewBM_QueryContinueDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.QueryContinueDragEventArgs) Handles DataGridViewBM.QueryContinueDrag
        'Escキーが押された時はドラッグを中止
        If (e.KeyState And 2) = 2 Then
            dragging = False
        End If

        'ドラッグ中でないならば終了
        If Not dragging Then
            e.Action = DragAction.Cancel
        End If
    End Sub

End Class
