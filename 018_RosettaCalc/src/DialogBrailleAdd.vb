' Lets the user edit a table of 点字 entries in a dialog. It loads the tab-separated UTF-16 file
' UserBrailleModJP.txt into a DataTable, shows it in DataGridViewBA through a DataView, and on OK
' writes it back sorted by かな文字. Each row has four text fields and fifteen integer marks; the
' marks are edited through combo-box columns that are bound to hidden integer columns and offer
' the values 0, 1 and 2. The current cell's column, row and original value are kept in the Tags of
' OK_Button, Button1 and Label1, so the dirty-state handler can undo a 点字 entry that is not
' six-dot braille. Add-row, delete-row, clear-all and reset only change the in-memory table until
' OK saves it.
Imports System.IO

Public Class DialogBrailleAdd
    ''' <summary>
    ''' Holds the single table "BrailleAdd"; the DataView built in ReadUserBraille2 finds the table
    ''' again by that name.
    ''' </summary>
    Private dtSetBA As New DataSet()
    Private dtTblBA As DataTable = dtSetBA.Tables.Add("BrailleAdd")
    Private dtRowBA As DataRow
    ''' <summary>
    ''' Acts as the grid's DataSource; SaveUserBraille2 sorts through it, and new rows are created
    ''' with AddNew on it.
    ''' </summary>
    Private dtViewBA As DataView
    ''' <summary>
    ''' Stays False while the load builds and binds the grid, so the cell and mouse handlers that
    ''' check it return early during that setup.
    ''' </summary>
    Private Initialized As Boolean = False
    Private fa As Font
    Private fb As Font
    ''' <summary>
    ''' Holds the combo editor that is open at the moment, and Nothing otherwise; CellEnter only
    ''' sends F4 while it is Nothing.
    ''' </summary>
    Private dgvcbx As DataGridViewComboBoxEditingControl = Nothing
    ''' <summary>
    ''' Point.Empty means no press is pending; MouseMove only considers starting a drag while this
    ''' holds a position.
    ''' </summary>
    Private mouseDownPoint As Point = Point.Empty
    Private firstdrag As Boolean = True
    ''' <summary>
    ''' Checked by QueryContinueDrag: while False, the running drag is cancelled.
    ''' </summary>
    Private dragging As Boolean = False
    ''' <summary>
    ''' Remember the source cell of a drag; DragDrop only accepts a drop into the same column, below
    ''' index 4, at a different row.
    ''' </summary>
    Private dragC As Integer = 0
    Private dragR As Integer = 0
    Public Sub New()
        InitializeComponent()
        ' CellMouseDown is wired here with AddHandler rather than through a Handles clause like
        ' the other grid events.
        AddHandler DataGridViewBA.CellMouseDown, AddressOf DataGridViewBA_CellMouseDown
    End Sub
    Private Sub DialogBrailleAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the user file first and only then sets Initialized, so events raised while columns
        ' and the current cell are set up are ignored.
        ReadUserBraille2("UserBrailleModJP.txt")
        Initialized = True
        If DialogWaiting.Visible Then
            DialogWaiting.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the named file under Form1.AppRoamPath\FILES. It recreates the lookup
    ''' table, the table schema and the combo columns, parses each line into a row, binds the view,
    ''' styles the columns and makes cell (0,0) current. Both the form load and the reset button
    ''' call it. Because columns and rows are cleared before the file check, a missing file leaves
    ''' the grid with no columns and the table with no rows.
    ''' </summary>
    Private Sub ReadUserBraille2(ByVal csvNameT As String)
        Dim a As Integer = 0
        Dim up0, up01, up1, up2, up3, up4, up5, up6, up7, up8, up9 As System.Windows.Forms.DataGridViewComboBoxColumn
        Dim up10, up100, up1000, up10000 As System.Windows.Forms.DataGridViewComboBoxColumn
        ' Lookup shared by all fifteen combo columns: the stored Integer (Val1) is shown as the
        ' matching Disp1 text, so only the values 0, 1 and 2 can be picked.
        Dim FugouTable As DataTable = New DataTable("FugouTable")
        Dim pathT As String
        Dim inError As Boolean
        FugouTable.Columns.Add("Disp1", GetType(String))
        FugouTable.Columns.Add("Val1", GetType(Integer))
        FugouTable.Rows.Add("　", 0)
        FugouTable.Rows.Add("▲", 1)
        FugouTable.Rows.Add("○", 2)
        up0 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up01 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up3 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up4 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up5 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up6 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up7 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up8 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up9 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up10 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up100 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up1000 = New System.Windows.Forms.DataGridViewComboBoxColumn
        up10000 = New System.Windows.Forms.DataGridViewComboBoxColumn
        ' DataPropertyName pairs each combo with the integer table column of the same name. The
        ' variable names are offset from the values they bind: up01 binds "1", up1 binds "2", up9
        ' binds "10", and up10000 binds "1億～".
        up0.DataPropertyName = "0"
        up01.DataPropertyName = "1"
        up1.DataPropertyName = "2"
        up2.DataPropertyName = "3"
        up3.DataPropertyName = "4"
        up4.DataPropertyName = "5"
        up5.DataPropertyName = "6"
        up6.DataPropertyName = "7"
        up7.DataPropertyName = "8"
        up8.DataPropertyName = "9"
        up9.DataPropertyName = "10"
        up10.DataPropertyName = "100"
        up100.DataPropertyName = "1000"
        up1000.DataPropertyName = "10000"
        up10000.DataPropertyName = "1億～"
        For Each x In {up0, up01, up1, up2, up3, up4, up5, up6, up7, up8, up9, up10, up100, up1000, up10000}
            x.DataSource = FugouTable
            x.ValueMember = "Val1"
            x.DisplayMember = "Disp1"
            ' The drop-down button is drawn only on the current cell; other mark cells show just
            ' the display text.
            x.DisplayStyleForCurrentCellOnly = True
        Next
        DataGridViewBA.Columns.Clear()

        ' The table is emptied of both rows and columns so that a second call, from the reset
        ' button, rebuilds the schema instead of adding columns twice.
        dtTblBA.Clear()
        dtTblBA.Rows.Clear()
        dtTblBA.Columns.Clear()
        dtTblBA.Columns.Add(New DataColumn("代表的な漢字", GetType(String)))
        dtTblBA.Columns.Add(New DataColumn("かな文字", GetType(String)))
        dtTblBA.Columns.Add(New DataColumn("点字", GetType(String)))
        dtTblBA.Columns.Add(New DataColumn("備考", GetType(String)))
        ' Integer columns "0" to "1億～" occupy table indices 4 to 18, right after the four text
        ' columns. The load, the save and the hidden-column loop all rely on this order.
        dtTblBA.Columns.Add(New DataColumn("0", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("1", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("2", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("3", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("4", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("5", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("6", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("7", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("8", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("9", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("10", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("100", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("1000", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("10000", GetType(Integer)))
        dtTblBA.Columns.Add(New DataColumn("1億～", GetType(Integer)))

        Dim RowsDisp, ColDisp As Integer
        RowsDisp = 0
        ColDisp = 0
        ' The same folder and name are written by SaveUserBraille2, so the reset file is read from
        ' here but never overwritten.
        pathT = Form1.AppRoamPath & "\FILES\" & csvNameT
        inError = False
        If File.Exists(pathT) Then
        Else
            MessageBox.Show("単語帳'" & csvNameT & "'が存在しません。単語帳は今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If
' Retry loop: while the file cannot be opened, a message is shown and control jumps back to try
' again. Nothing else ends the loop.
DoExit:     '（再チェック用ジャンプ先）
        Try
            ' Opening and closing the reader only tests whether the file can be opened; the real
            ' read follows. GetEncoding("UTF-16") is little-endian UTF-16, the same encoding the
            ' save writes.
            Dim fs As StreamReader = New StreamReader(pathT, System.Text.Encoding.GetEncoding("UTF-16"))
            inError = False
            fs.Close()
            fs.Dispose()
        Catch ex As Exception
            MessageBox.Show("単語帳'" & csvNameT & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
            inError = True
        End Try
        If inError = True Then GoTo DoExit

        '再チェックが全てクリアしたら続行して列を作成する

        Dim fs1 As StreamReader = New StreamReader(pathT, System.Text.Encoding.GetEncoding("UTF-16"))
        ' The first line is read before the loop, so an empty file adds no rows at all.
        Dim strLine3 As String = fs1.ReadLine()
        Dim pieces2 As String()
        Dim n3 As Integer = 0
        Dim charsT As Char() = Nothing
        ' The only separator is a tab; a comma has no special meaning when reading.
        ReDim charsT(0)
        charsT(0) = vbTab
        n3 = 0
        Dim strb As Integer = 0
        While Not IsNothing(strLine3)
            ' Field n of the line goes into table column n. For example, a line "A<TAB>B<TAB>C"
            ' fills the first three text columns and leaves the rest DBNull.
            pieces2 = strLine3.Split(charsT)
            dtRowBA = dtTblBA.NewRow()
            For strb = 0 To pieces2.Length - 1
                ' A field that the save wrapped in quotes is unwrapped and its doubled quotes
                ' undone, and an empty field leaves the cell DBNull. Missing trailing fields also
                ' stay DBNull. A line with more than 19 fields makes the assignment throw, and so
                ' does non-numeric text in the mark fields, which cannot convert to Integer.
                If pieces2(strb).Length >= 2 AndAlso pieces2(strb).StartsWith("""") AndAlso pieces2(strb).EndsWith("""") Then
                    ' For example, the saved field "a""b" loses its outer quotes and becomes a"b.
                    pieces2(strb) = pieces2(strb).Substring(1, pieces2(strb).Length - 2).Replace("""""", """")
                End If
                If Not pieces2(strb) = "" Then
                    dtRowBA(strb) = pieces2(strb)
                End If
            Next
            dtTblBA.Rows.Add(dtRowBA)
            n3 = n3 + 1
            strLine3 = fs1.ReadLine()
        End While
        fs1.Close()
        fs1.Dispose()


        Try
            ' The view has no filter and no sort, so the grid shows the rows in file order until
            ' the next save sorts them.
            dtViewBA = New DataView(dtSetBA.Tables("BrailleAdd"), _
                "", _
                "", _
                DataViewRowState.CurrentRows)
            ' With AutoGenerateColumns at its default of True, binding creates one grid column per
            ' table column (19 in all), named after the table columns. The later lookups such as
            ' Columns("代表的な漢字") depend on those generated names.
            DataGridViewBA.DataSource = dtViewBA
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, _
                MessageBoxIcon.Exclamation)
            Threading.Thread.CurrentThread.Abort()
        End Try

        DataGridViewBA.ClearSelection()
        With up0
            ' The combo columns are named with full-width digits and kanji, which differ from the
            ' hidden integer columns' names "0" to "1億～". Name lookups such as Columns("０")
            ' therefore reach the combo rather than the hidden column.
            .Name = "０"
        End With
        With up01
            .Name = "１"
        End With
        With up1
            .Name = "２"
        End With
        With up2
            .Name = "３"
        End With
        With up3
            .Name = "４"
        End With
        With up4
            .Name = "５"
        End With
        With up5
            .Name = "６"
        End With
        With up6
            .Name = "７"
        End With
        With up7
            .Name = "８"
        End With
        With up8
            .Name = "９"
        End With

        With up9
            .Name = "十"
        End With
        With up10
            .Name = "百"
        End With
        With up100
            .Name = "千"
        End With
        With up1000
            .Name = "万"
        End With
        With up10000
            .Name = "億～"
        End With
        With DataGridViewBA
            ' The combos are added after the 19 generated columns, so they take grid indices 19 to
            ' 33. Code that tests cn < 4 treats all of them, like the hidden columns, as mark
            ' columns.
            .Columns.Add(up0)
            .Columns.Add(up01)
            .Columns.Add(up1)
            .Columns.Add(up2)
            .Columns.Add(up3)
            .Columns.Add(up4)
            .Columns.Add(up5)
            .Columns.Add(up6)
            .Columns.Add(up7)
            .Columns.Add(up8)
            .Columns.Add(up9)
            .Columns.Add(up10)
            .Columns.Add(up100)
            .Columns.Add(up1000)
            .Columns.Add(up10000)
            ' Only the four generated text columns get a wrapping style. The 点字 column is
            ' left-aligned and the other three are centered.
            .Columns("代表的な漢字").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("代表的な漢字").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("代表的な漢字").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns("かな文字").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("かな文字").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("かな文字").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns("点字").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("点字").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("点字").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns("備考").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("備考").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("備考").DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .Columns("０").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("１").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("２").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("３").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("４").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("５").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("６").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("７").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("８").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("９").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("十").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("百").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("千").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("万").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("億～").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("０").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("１").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("２").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("３").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("４").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("５").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("６").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("７").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("８").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("９").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("十").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("百").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("千").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("万").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("億～").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        End With
        ' Hides generated columns 4 to 18, which hold the raw integers; the combo columns bound to
        ' the same fields show those values instead.
        For c = 4 To 18
            DataGridViewBA.Columns(c).Visible = False
        Next
        ' fa is an 18-point font in the grid's own family. fb is a 22-point font in the family of
        ' Dialog2.LBbri's font and is used only for column index 2, the 点字 column.
        fa = New Font(DataGridViewBA.DefaultCellStyle.Font.FontFamily, 18)
        fb = New Font(Dialog2.LBbri.Font.FontFamily, 22)
        For Each cl As DataGridViewColumn In DataGridViewBA.Columns
            ' Sorting is turned off on every column so that row indices stay in view order.
            cl.SortMode = DataGridViewColumnSortMode.NotSortable
            If cl.Index = 2 Then
                cl.DefaultCellStyle.Font = fb
            Else
                cl.DefaultCellStyle.Font = fa
            End If
            If cl.Index < 4 Then
                ' This light-cyan/black for indices below 4 and royal-blue/white for the rest is
                ' the same scheme the click, key and mouse-leave handlers restore.
                cl.DefaultCellStyle.BackColor = Color.LightCyan
                cl.DefaultCellStyle.ForeColor = Color.Black
            Else
                cl.DefaultCellStyle.BackColor = Color.RoyalBlue
                cl.DefaultCellStyle.ForeColor = Color.White
            End If
        Next
        ' Making (1,0) current before (0,0) ensures the second assignment is a real change even if
        ' (0,0) was already current. Both lines need at least one row in the grid.
        DataGridViewBA.CurrentCell = DataGridViewBA.Item(1, 0)
        DataGridViewBA.CurrentCell = DataGridViewBA.Item(0, 0)

        a = DataGridViewBA.CurrentCellAddress.X
        Dim b As Integer
        b = DataGridViewBA.CurrentCellAddress.Y
        If a >= 0 And b >= 0 Then
            ' A red selection background marks the current cell; the delete-row message refers to
            ' it as the red cursor.
            DataGridViewBA.Item(a, b).Style.SelectionBackColor = Color.Red
            DataGridViewBA.Item(a, b).Style.SelectionForeColor = Color.Black
        End If
        DataGridViewBA.Select()
        ' Seeds the Tags before the first edit: Label1.Tag holds the cell's text (DBNull gives
        ' ""), OK_Button.Tag the column and Button1.Tag the row. CurrentCellChanged keeps them up
        ' to date later.
        Label1.Tag = DataGridViewBA.Item(a, b).Value.ToString
        OK_Button.Tag = a
        Button1.Tag = b

    End Sub
    ''' <summary>
    ''' Writes the whole table back to UserBrailleModJP.txt in UTF-16 as tab-separated lines. The
    ''' same open-test retry loop runs first. If the file is missing when the open fails, the method
    ''' returns without writing, so it never creates the file.
    ''' </summary>
    Private Sub SaveUserBraille2()
        Dim listBrailleTxt As String = "UserBrailleModJP.txt"
        Dim pathT As String = Form1.AppRoamPath & "\FILES\" & listBrailleTxt
        Dim inError As Boolean = False
        '既存の中身を書き換える（空にする）
        '---------------------------------
        '既存チェック
DoExit:     '（再チェック用ジャンプ先）
        Try
            Dim fs As StreamReader = New StreamReader(pathT, System.Text.Encoding.GetEncoding("UTF-16"))
            inError = False
            fs.Close()
            fs.Dispose()
        Catch ex As Exception
            If Not File.Exists(pathT) Then Exit Sub
            MessageBox.Show("単語帳'" & listBrailleTxt & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
            inError = True
        End Try
        If inError = True Then GoTo DoExit
        ' Sorting the view by かな文字 ascending and copying it with ToTable gives a table in kana
        ' order. That order is what the next load shows. Afterwards dtTblBA refers to this copy,
        ' not to the table inside dtSetBA.
        dtViewBA.Sort = "かな文字 ASC"
        dtTblBA = dtViewBA.ToTable
        Dim sw As New StreamWriter(pathT, False, System.Text.Encoding.GetEncoding("UTF-16"))
        ' フィールド数
        Dim fieldCount As Integer = dtTblBA.Columns.Count
        ' 最後のフィールドかどうかの判断に使用する
        Dim lastFieldIndex As Integer = fieldCount - 1
        ' Each row becomes one line of 19 fields. DBNull turns into an empty field, which the
        ' loader reads back as DBNull, and a mark is written as its number, for example 0.
        For Each dltTemp As DataRow In dtTblBA.Rows
            For i As Integer = 0 To fieldCount - 1
                Dim field As String = dltTemp(i).ToString

                ' A field containing a quote, comma, CR or LF, or starting or ending with a space
                ' or tab, is wrapped in quotes. For example, ' abc' is written as '" abc"' and a"b
                ' as '"a""b"', which the loader turns back.
                If field.IndexOf(""""c) > -1 OrElse _
                    field.IndexOf(","c) > -1 OrElse _
                    field.IndexOf(ControlChars.Cr) > -1 OrElse _
                    field.IndexOf(ControlChars.Lf) > -1 OrElse _
                    field.StartsWith(" ") OrElse _
                    field.StartsWith(ControlChars.Tab) OrElse _
                    field.EndsWith(" ") OrElse _
                    field.EndsWith(ControlChars.Tab) Then
                    'フィールドが「"」や「,」や「改行文字」や「空白文字」や「タブ」で始まるか終わる場合、
                    'フィールド全体を「"」で囲む必要がある
                    '「"」は「""」とエスケープする
                    If field.IndexOf(""""c) > -1 Then
                        '置換が発生する時だけ、Replace関数を呼び出す
                        field = field.Replace("""", """""")
                    End If
                    field = """" & field & """"
                End If
                sw.Write(field)

                ' The tab is written only between fields, so no line ends with a trailing tab.
                If lastFieldIndex > i Then
                    'フィールドの区切り文字を書き込む
                    sw.Write(ControlChars.Tab)
                End If
            Next
            '改行
            sw.Write(ControlChars.CrLf)
        Next
        sw.Close()
        sw.Dispose()
    End Sub
    ''' <summary>
    ''' Commits every change at once, so even a single combo pick reaches the data. It then walks
    ''' columns 0 to 3 of every row, but acts only on the cell at the column and row saved in the
    ''' button Tags. If that cell is in the 点字 column, is not empty and fails BrilleChecker, the
    ''' text saved in Label1.Tag is put back.
    ''' </summary>
    Private Sub DataGridViewBA_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewBA.CurrentCellDirtyStateChanged
        Dim c As DataGridView = CType(sender, DataGridView)
        Dim rclick As Boolean = False
        If c.IsCurrentCellDirty Then
            c.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
        ', , 列割り当ての再チェック, ,
        Dim okStr As String = ""
        For rn = 0 To c.RowCount - 1
            For cn = 0 To 3
                If c.Item(cn, rn).Value Is DBNull.Value Then
                Else
                    okStr = c.Item(cn, rn).Value
                    ' OK_Button.Tag holds an Integer after the load but a String after
                    ' CurrentCellChanged; CInt of its ToString works for both.
                    If cn = CInt(OK_Button.Tag.ToString) And rn = CInt(Button1.Tag.ToString) And Not okStr = "" Then
                        Select Case cn
                            Case Is = 2
                                BrilleChecker(okStr, rclick)
                                If rclick Then
                                    MessageBox.Show("点字の欄には、６点式の点字以外は入力できません。" & vbCrLf & "元の値に戻します。", "入力値の制限")
                                    c.Item(cn, rn).Value = Label1.Tag.ToString
                                    c.EndEdit()
                                End If
                        End Select
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Restores the base colors of every cell, erasing hover yellow, and makes the clicked cell
    ''' current. On a text-box column it then starts editing with the whole text selected.
    ''' </summary>
    Private Sub DataGridViewBA_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBA.CellClick
        If Not Initialized Then Return
        Dim c As DataGridView = CType(sender, DataGridView)
        For rn As Integer = 0 To c.RowCount - 1
            For cn As Integer = 0 To c.ColumnCount - 1
                If cn < 4 Then
                    c.Item(cn, rn).Style.BackColor = Color.LightCyan
                    c.Item(cn, rn).Style.ForeColor = Color.Black
                Else
                    c.Item(cn, rn).Style.BackColor = Color.RoyalBlue
                    c.Item(cn, rn).Style.ForeColor = Color.White
                End If
            Next
        Next
        Dim ncc, nrc As Integer
        ' nrc holds the column index and ncc the row index, the same as in the other handlers.
        nrc = e.ColumnIndex
        ncc = e.RowIndex
        If nrc >= 0 And ncc >= 0 Then
            c.CurrentCell = c.Item(nrc, ncc)
        End If
        If TypeOf c.Columns.Item(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
            c.BeginEdit(True)
        End If
    End Sub
    ''' <summary>
    ''' Paints a hovered cell yellow unless it is the current cell, which keeps its red selection.
    ''' It enables the context menu only over the four text columns. It does nothing until there is
    ''' a current cell.
    ''' </summary>
    Private Sub DataGridViewBA_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBA.CellMouseEnter
        If Not Initialized Then Return
        Dim c As DataGridView = CType(sender, DataGridView)
        If c.CurrentCellAddress.X < 0 Or c.CurrentCellAddress.Y < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            c.Select()
            Dim ncc, nrc As Integer
            nrc = e.ColumnIndex
            ncc = e.RowIndex
            If nrc = c.CurrentCell.ColumnIndex And ncc = c.CurrentCell.RowIndex Then
            Else
                c.Item(nrc, ncc).Style.BackColor = Color.Yellow
                c.Item(nrc, ncc).Style.ForeColor = Color.Black
            End If
            If nrc < 4 Then
                ContextMenuStrip1.Enabled = True
            Else
                ContextMenuStrip1.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Commits an open text editor when the pointer leaves a cell; an open combo editor is not
    ''' committed and only has its SelectedIndex reassigned to its current value. The left cell then
    ''' goes back to its base color.
    ''' </summary>
    Private Sub DataGridViewBA_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBA.CellMouseLeave
        If Not Initialized Then Return
        Dim c As DataGridView = CType(sender, DataGridView)
        If c.EditingControl Is Nothing Then
        Else
            If c.EditingControl.Enabled Then
                If c.EditingControl Is dgvcbx Then
                    dgvcbx.SelectedIndex = dgvcbx.SelectedIndex
                Else
                    c.EndEdit()
                End If
            End If
        End If
        If c.CurrentCellAddress.X < 0 Or c.CurrentCellAddress.Y < 0 Then
            Exit Sub
        End If
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Dim ncc, nrc As Integer
            nrc = e.ColumnIndex
            ncc = e.RowIndex
            If nrc < 4 Then
                c.Item(nrc, ncc).Style.BackColor = Color.LightCyan
                c.Item(nrc, ncc).Style.ForeColor = Color.Black
            Else
                c.Item(nrc, ncc).Style.BackColor = Color.RoyalBlue
                c.Item(nrc, ncc).Style.ForeColor = Color.White
            End If
        End If
    End Sub
    ''' <summary>
    ''' Enter restores the base colors of every cell. Ctrl+C and Ctrl+V copy and paste the current
    ''' cell, reading the Ctrl state at the moment of the key. Delete empties the current cell: a
    ''' text column (0 to 3) becomes DBNull and any mark column becomes 0.
    ''' </summary>
    Private Sub DataGridViewBA_Keydown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridViewBA.KeyDown
        If Not Initialized Then Return
        Dim nrc, ncc As Integer
        Dim c As DataGridView = CType(sender, DataGridView)
        Dim rn, cn As Integer
        nrc = c.CurrentCellAddress.X
        ncc = c.CurrentCellAddress.Y
        Select Case e.KeyCode
            Case Is = Keys.Enter
                For rn = 0 To c.RowCount - 1
                    For cn = 0 To c.ColumnCount - 1
                        If cn < 4 Then
                            c.Item(cn, rn).Style.BackColor = Color.LightCyan
                            c.Item(cn, rn).Style.ForeColor = Color.Black
                        Else
                            c.Item(cn, rn).Style.BackColor = Color.RoyalBlue
                            c.Item(cn, rn).Style.ForeColor = Color.White
                        End If
                    Next
                Next
            Case Is = Keys.C
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Proc_Copy()
                End If
            Case Is = Keys.V
                If (Control.ModifierKeys And Keys.Control) = Keys.Control Then
                    Proc_Paste()
                End If
            Case Is = Keys.Delete
                Select Case nrc
                    Case Is = 0, 1, 2, 3
                        c.Item(nrc, ncc).Value = DBNull.Value
                    Case Else
                        c.Item(nrc, ncc).Value = 0
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Sets b to True at the first character outside the range from U+2800 to U+283F, the blank and
    ''' six-dot patterns of the Unicode Braille Patterns block. Otherwise b stays False. An empty
    ''' string passes. For example, "⠁⠃" passes, while any character from U+2840 on, an eight-dot
    ''' pattern, fails.
    ''' </summary>
    Private Sub BrilleChecker(ByVal t As String, ByRef b As Boolean)
        b = False
        For n = 0 To t.Length - 1
            If "⠀" <= t.Substring(n, 1) And t.Substring(n, 1) <= "⠿" Then
            Else
                b = True
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs each time the current cell moves. It colors the new current cell's selection red and
    ''' saves its text, column and row in the Tags that the dirty-state handler uses to check and
    ''' undo a 点字 entry.
    ''' </summary>
    Private Sub DataGridViewBA_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles DataGridViewBA.CurrentCellChanged
        If Not Initialized Then Return
        Dim c As DataGridView = CType(sender, DataGridView)
        Dim n1, n2 As Integer
        n1 = c.CurrentCellAddress.X
        n2 = c.CurrentCellAddress.Y
        If n1 >= 0 And n2 >= 0 Then
            c.Item(n1, n2).Style.SelectionBackColor = Color.Red
            c.Item(n1, n2).Style.SelectionForeColor = Color.Black

            Label1.Tag = c.Item(n1, n2).Value.ToString
            OK_Button.Tag = n1.ToString
            Button1.Tag = n2.ToString
        End If
    End Sub
    ''' <summary>
    ''' While no combo editor is open, entering any of the fifteen named mark columns sends F4,
    ''' which opens that cell's drop-down. The Initialized flag is not checked here.
    ''' </summary>
    Private Sub DataGridViewBA_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewBA.CellEnter
        Dim d As DataGridView = CType(sender, DataGridView)
        If dgvcbx Is Nothing Then
            If d.Columns(e.ColumnIndex).Name = "０" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "１" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "２" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "３" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "４" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "５" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "６" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "７" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "８" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "９" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "十" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "百" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "千" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "万" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
            If d.Columns(e.ColumnIndex).Name = "億～" Then
                If TypeOf d.Columns.Item(e.ColumnIndex) Is DataGridViewComboBoxColumn Then
                    SendKeys.Send("{F4}")
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Text editors get a tomato background while editing. A combo editor is stored in dgvcbx and
    ''' has its DropDownClosed, PreviewKeyDown and KeyDown handlers attached, and dgvcbx is reset to
    ''' Nothing for any other editor.
    ''' </summary>
    Private Sub DataGridViewBA_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridViewBA.EditingControlShowing
        '文字入力の編集モードへの切り替わりを制御
        Dim d As DataGridView = Me.DataGridViewBA
        Dim tBox As DataGridViewTextBoxEditingControl = TryCast(e.Control, DataGridViewTextBoxEditingControl)
        If tBox Is Nothing Then
        Else
            e.CellStyle.BackColor = Color.Tomato
        End If
        Dim comboBox As DataGridViewComboBoxEditingControl = TryCast(e.Control, DataGridViewComboBoxEditingControl)
        If comboBox Is Nothing Then
            dgvcbx = Nothing
        Else
            dgvcbx = comboBox
            '古いイベントを登録解除してから追加
            RemoveHandler comboBox.DropDownClosed, New EventHandler(AddressOf dataGridViewComboBox_DropDownClosed)
            AddHandler comboBox.DropDownClosed, New EventHandler(AddressOf dataGridViewComboBox_DropDownClosed)
            RemoveHandler comboBox.PreviewKeyDown, New PreviewKeyDownEventHandler(AddressOf dataGridViewComboBox_PreviewKeyDown)
            AddHandler comboBox.PreviewKeyDown, New PreviewKeyDownEventHandler(AddressOf dataGridViewComboBox_PreviewKeyDown)
            RemoveHandler comboBox.KeyDown, New KeyEventHandler(AddressOf dataGridViewComboBox_KeyDown)
            AddHandler comboBox.KeyDown, New KeyEventHandler(AddressOf dataGridViewComboBox_KeyDown)
        End If
    End Sub
    ''' <summary>
    ''' Marks the cell dirty so the dirty-state handler commits the pick, then ends the edit. It
    ''' clears dgvcbx so the next CellEnter on a mark column opens a drop-down again, and gives
    ''' focus back to the grid.
    ''' </summary>
    Private Sub dataGridViewComboBox_DropDownClosed(sender As Object, e As EventArgs)
        Dim cbx As DataGridViewComboBoxEditingControl = CType(sender, DataGridViewComboBoxEditingControl)
        cbx.EditingControlDataGridView.NotifyCurrentCellDirty(True)
        cbx.EditingControlDataGridView.EndEdit()
        dgvcbx = Nothing
        DataGridViewBA.EndEdit()
        DataGridViewBA.Select()
    End Sub
    ''' <summary>
    ''' Left or Right closes the open list before the key is handled, so the arrow keys move between
    ''' cells instead of acting inside the list.
    ''' </summary>
    Private Sub dataGridViewComboBox_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs)
        Dim cbx As DataGridViewComboBoxEditingControl = CType(sender, DataGridViewComboBoxEditingControl)
        Select Case e.KeyCode
            Case Is = Keys.Left, Keys.Right
                dgvcbx.DroppedDown = False
        End Select
    End Sub
    Private Sub dataGridViewComboBox_KeyDown(sender As Object, e As KeyEventArgs)
        'カーソルキーを押した時の選択候補の変更処理をキャンセルする
        Dim cbx As DataGridViewComboBoxEditingControl = CType(sender, DataGridViewComboBoxEditingControl)
        Select Case e.KeyCode
            Case Is = Keys.Left, Keys.Right
                ' Marking Left and Right as handled keeps them from changing the combo's selected
                ' value.
                e.Handled = True
        End Select
    End Sub
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' The table is saved before Form1.ReadUserBrailleModJP runs, so that call comes after the
        ' file has been written. Cancel skips the save, so all edits made in the dialog are
        ' dropped.
        SaveUserBraille2()
        Form1.ReadUserBrailleModJP()
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub DialogBrailleAdd_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Looks for the first row whose かな文字 or 点字 is DBNull or empty. If one exists, it asks before
    ''' adding another row, and on Cancel it jumps to that row. Otherwise, or on OK, it appends a
    ''' row through the view and scrolls to it.
    ''' </summary>
    Private Sub ButtonRowAddDGV_Click(sender As Object, e As System.EventArgs) Handles ButtonRowAddDGV.Click
        Dim c As DataGridView = Me.DataGridViewBA
        Dim inEmpty As Boolean = False
        Dim nEmp As Integer = 0
        For n = 0 To c.Rows.Count - 1
            If c.Item(1, n).Value Is DBNull.Value Or c.Item(2, n).Value Is DBNull.Value Then
                inEmpty = True
                nEmp = n
                Exit For
            Else
                If c.Item(1, n).Value = "" Or c.Item(2, n).Value = "" Then
                    inEmpty = True
                    nEmp = n
                    Exit For
                End If
            End If
        Next
        If inEmpty Then
            Dim rb As DialogResult = MessageBox.Show( _
                    "かな文字や点字が未入力の行があります。" & vbCrLf & _
                    "さらに追加してもよろしいですか？", "RosettaCalc 行追加", _
                    MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

            If rb = Windows.Forms.DialogResult.Cancel Then
                MessageBox.Show( _
                    "行追加はキャンセルされました。" & vbCrLf & vbCrLf & _
                    "未入力の行へ移動します。", "RosettaCalc 行追加", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                c.CurrentCell = c.Item(0, nEmp)
                Exit Sub
            End If
        End If
        dtViewBA.AddNew()
        c.FirstDisplayedScrollingRowIndex = c.Rows.Count - 1
        c.CurrentCell = c.Item(0, c.Rows.Count - 1)

        Dim n1 As Integer
        n1 = c.CurrentCellAddress.X
        Dim n2 As Integer
        n2 = c.CurrentCellAddress.Y
        ' The new row gets "" in its text fields and 0 in its hidden mark fields, so its combos
        ' show the entry for 0. When saved, "" is written as an empty field and comes back as
        ' DBNull.
        c.Item(0, n2).Value = ""
        c.Item(1, n2).Value = ""
        c.Item(2, n2).Value = ""
        c.Item(3, n2).Value = ""
        For cx = 4 To 18
            c.Item(cx, n2).Value = 0
        Next
        MessageBox.Show( _
            "末尾に空白を１行追加しました。" & vbCrLf & vbCrLf & _
            "入力して下で[OK]を押すと内容が確定します。" & vbCrLf & _
            "次回はかな文字の順に並びます。", "RosettaCalc 行追加", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
    Private Sub ButtonRowDeleteDGV_Click(sender As Object, e As EventArgs) Handles ButtonRowDeleteDGV.Click
        Dim c As DataGridView = Me.DataGridViewBA
        Dim rb As DialogResult = MessageBox.Show( _
            "現在赤いカーソルのある行を１行削除します。" & vbCrLf & _
            "よろしいですか？", "RosettaCalc 行削除", _
            MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        If rb = Windows.Forms.DialogResult.OK Then
            Dim nCol, nRow As Integer
            nCol = c.CurrentCellAddress.X
            nRow = c.CurrentCellAddress.Y
            ' The row is removed from the grid only. The file changes only when OK calls the save,
            ' and a negative row index (no current cell) removes nothing.
            If nRow >= 0 Then c.Rows.RemoveAt(nRow)
            MessageBox.Show( _
                "指定の１行を削除しました。" & vbCrLf & vbCrLf & _
                "最後に下で[OK]を押すと削除が確定します。", "RosettaCalc 行削除", _
                MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' After a cancel, a row with empty or DBNull かな文字 moves the current cell to (0,0);
            ' otherwise only a message is shown.
            Dim inEmpty As Boolean = False
            For nRow = 0 To c.Rows.Count - 1
                If c.Item(1, nRow).Value Is DBNull.Value Then
                    inEmpty = True
                    Exit For
                Else
                    If c.Item(1, nRow).Value = "" Then
                        inEmpty = True
                        Exit For
                    End If
                End If
            Next
            If inEmpty Then
                MessageBox.Show( _
                    "行削除はキャンセルされました。" & vbCrLf & vbCrLf & _
                    "行の並び順を確認してください。" & vbCrLf & _
                    "空白行のある先頭へ移動します。", "RosettaCalc 行削除", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                c.CurrentCell = c.Item(0, 0)
            Else
                MessageBox.Show( _
                    "行削除はキャンセルされました。", "RosettaCalc 行削除", _
                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If


    End Sub
    ''' <summary>
    ''' After confirmation, clears every row and adds one blank row filled the same way as the
    ''' add-row button. The file is not touched until OK.
    ''' </summary>
    Private Sub ButtonBADeleteAll_Click(sender As Object, e As EventArgs) Handles ButtonBADeleteAll.Click

        Dim rb As DialogResult = MessageBox.Show( _
            "音節変化の対応表をすべて消去します。" & vbCrLf & _
            "よろしいですか？", "操作確認", _
            MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

        If rb = Windows.Forms.DialogResult.OK Then
            Dim c As DataGridView = Me.DataGridViewBA
            dtTblBA.Rows.Clear()
            dtViewBA.AddNew()
            c.FirstDisplayedScrollingRowIndex = c.Rows.Count - 1
            c.CurrentCell = c.Item(0, c.Rows.Count - 1)

            Dim n1 As Integer
            n1 = c.CurrentCellAddress.X
            Dim n2 As Integer
            n2 = c.CurrentCellAddress.Y
            c.Item(0, n2).Value = ""
            c.Item(1, n2).Value = ""
            c.Item(2, n2).Value = ""
            c.Item(3, n2).Value = ""
            For cx = 4 To 18
                c.Item(cx, n2).Value = 0
            Next
        Else
        End If
    End Sub
    ''' <summary>
    ''' Reloads the grid from UserBrailleModJPI.txt through ReadUserBraille2. UserBrailleModJP.txt
    ''' is overwritten with this content only if OK is pressed later.
    ''' </summary>
    Private Sub ButtonBAInitialize_Click(sender As Object, e As EventArgs) Handles ButtonBAInitialize.Click
        Dim rb As DialogResult = MessageBox.Show( _
            "音節変化の対応表を、インストール直後の状態に戻します。" & vbCrLf & vbCrLf & _
            "これまでの変更はすべて無効となります。" & vbCrLf & _
            "よろしいですか？", "操作確認", _
            MessageBoxButtons.OKCancel, MessageBoxIcon.Information)

        If rb = Windows.Forms.DialogResult.OK Then
            DialogWaiting.Label1.Text = "初期化しています。。。"
            DialogWaiting.Label2.Text = "しばらくお待ちください。"
            Dim p As New Point(0, 0)
            ' Centers the waiting dialog over this form. For example, a form at X 100 with width
            ' 800 and a waiting dialog 300 wide gives 100 + 400 - 150 = 350.
            p.X = Me.Location.X + Me.Width / 2 - DialogWaiting.Width / 2
            p.Y = Me.Location.Y + Me.Height / 2 - DialogWaiting.Height / 2
            DialogWaiting.Location = p
            DialogWaiting.Show()
            ' DoEvents lets the waiting dialog paint before the reload blocks the UI thread.
            Application.DoEvents()

            'インストール直後の内容で初期化する
            ReadUserBraille2("UserBrailleModJPI.txt")
            DialogWaiting.Visible = False
            MessageBox.Show( _
                "初期化が完了しました。", "RosettaCalc")
        Else
        End If
    End Sub
    ''' <summary>
    ''' A right-click makes the clicked cell current first, so the copy and paste items act on that
    ''' cell. Copy is enabled only for a non-empty value, and Paste only when the clipboard holds
    ''' text. A click outside the cells disables the whole menu.
    ''' </summary>
    Private Sub DataGridViewBA_CellContextMenuStripNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellContextMenuStripNeededEventArgs) Handles DataGridViewBA.CellContextMenuStripNeeded
        Dim c As DataGridView = CType(sender, DataGridView)
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            'セルを右クリックしたときは、そのセルをCurrentCellにする
            Dim ncc, nrc As Integer
            nrc = e.ColumnIndex
            ncc = e.RowIndex
            c.CurrentCell = c.Item(nrc, ncc)
        Else
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If

        'データグリッドのコピー活性状態の処理
        '項目があるセルかどうかを調べ、Enabledを変更する
        If c.CurrentCell.Value Is DBNull.Value Then
            ToolStripMenuItemCopy.Enabled = False
        Else
            If c.CurrentCell.Value = "" Then
                ToolStripMenuItemCopy.Enabled = False
            Else
                ToolStripMenuItemCopy.Enabled = True
            End If
        End If

        'クリップボードに文字列がない場合は、ToolStripMenuItemPasteを使用不可にする
        Dim str As String 'クリップボードのテキスト

        str = ""
        Try
            str = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show( _
                "クリップボードの異常を検出しました。" & vbCrLf & _
                "貼り付け機能は利用できません。", "RosettaCalc", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' If reading the clipboard throws, Paste is disabled and the Copy state set above is
            ' kept.
            ToolStripMenuItemPaste.Enabled = False
            Exit Sub
        End Try

        If str = "" Then
            ToolStripMenuItemPaste.Enabled = False
        Else
            ToolStripMenuItemPaste.Enabled = True
        End If


    End Sub
    Private Sub ToolStripMenuItemCopy_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopy.Click
        Proc_Copy()
    End Sub
    Private Sub ToolStripMenuItemPaste_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemPaste.Click
        Proc_Paste()
    End Sub
    ''' <summary>
    ''' Puts the current cell's text on the clipboard. DBNull and empty values are skipped, so the
    ''' clipboard keeps its earlier content.
    ''' </summary>
    Private Sub Proc_Copy()
        Dim c As DataGridView = DataGridViewBA
        Dim nCol, nRow As Integer
        nCol = c.CurrentCellAddress.X
        nRow = c.CurrentCellAddress.Y
        Dim clip2 As String
        If c.Item(nCol, nRow).Value Is DBNull.Value Then
        Else
            clip2 = c.Item(nCol, nRow).Value.ToString
            If clip2 = "" Then
            Else
                Clipboard.SetText(clip2)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Pastes clipboard text into the current cell after removing CR, LF and tab characters. The
    ''' file uses tabs between fields and line breaks between rows, so a pasted value stays one
    ''' field. For example, "⠁⠃" followed by CRLF is pasted as "⠁⠃". For the 点字 column the cleaned
    ''' text must pass BrilleChecker; otherwise the cell is left unchanged.
    ''' </summary>
    Private Sub Proc_Paste()
        Dim c As DataGridView = DataGridViewBA
        Dim rclick As Boolean = False
        Dim nCol, nRow As Integer
        nCol = c.CurrentCellAddress.X
        nRow = c.CurrentCellAddress.Y
        Dim str As String = ""

        Try
            str = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show( _
                "クリップボードの異常を検出しました。" & vbCrLf & _
                "貼り付け機能は利用できません。", "RosettaCalc", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Select Case nCol
            Case Is = 2
                'クリップボードの内容に改行がある場合は、削除
                str = str.Replace(vbCrLf, "")
                str = str.Replace(vbCr, "")
                str = str.Replace(vbLf, "")
                str = str.Replace(ControlChars.Tab, "")
                BrilleChecker(str, rclick)
                If rclick Then
                    MessageBox.Show("点字の欄には、６点式の点字以外は入力できません。", "入力値の制限")
                Else
                    c.Item(nCol, nRow).Value = str
                End If
            Case Else
                'クリップボードの内容に改行がある場合は、削除
                str = str.Replace(vbCrLf, "")
                str = str.Replace(vbCr, "")
                str = str.Replace(vbLf, "")
                str = str.Replace(ControlChars.Tab, "")
                c.Item(nCol, nRow).Value = str
        End Select
    End Sub
    Private Sub DataGridViewBA_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewBA.CellMouseUp
        ' Releasing the button clears the press point, so later movement does not start a drag.
        mouseDownPoint = Point.Empty
    End Sub
    Private Sub DataGridViewBA_MouseMove(sender As Object, e As MouseEventArgs) Handles DataGridViewBA.MouseMove
        If Not mouseDownPoint.IsEmpty Then
            ' The rectangle is centered on the press point and sized by
            ' SystemInformation.DragSize. For example, with a 4x4 size and a press at (100,50), it
            ' spans (98,48) to (102,54) exclusive on the far edges, and a move to (103,50) starts
            ' the drag.
            Dim dragSize As Rectangle = New Rectangle(mouseDownPoint.X - SystemInformation.DragSize.Width / 2,
                                                      mouseDownPoint.Y - SystemInformation.DragSize.Height / 2,
                                                      SystemInformation.DragSize.Width,
                                                      SystemInformation.DragSize.Height)
            If (Not dragSize.Contains(e.X, e.Y)) Then
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ' DoDragDrop returns only when the drag has ended; the current cell's value is
                    ' the data carried.
                    DataGridViewBA.DoDragDrop(DataGridViewBA.CurrentCell.Value, DragDropEffects.All)
                    dragging = True
                End If
                ' The press point is cleared whether or not the left button was down, so one press
                ' can start a drag at most once.
                mouseDownPoint = Point.Empty
            End If
        End If
    End Sub
    Private Sub DataGridViewBA_DragEnter(sender As Object, e As DragEventArgs) Handles DataGridViewBA.DragEnter
        ' Only string data is accepted, as a copy; otherwise the effect stays None and the drop is
        ' refused.
        If e.Data.GetDataPresent(DataFormats.StringFormat) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub
    ''' <summary>
    ''' Drops text only into an empty or DBNull cell that is in the drag's source column, is one of
    ''' the four text columns and is not the source cell itself. It never overwrites existing text,
    ''' and the target becomes the current cell.
    ''' </summary>
    Private Sub DataGridViewBA_DragDrop(sender As Object, e As DragEventArgs) Handles DataGridViewBA.DragDrop
        If e.Data.GetDataPresent(GetType(System.String)) Then
            If e.Effect <> DragDropEffects.None Then
                Dim str As String = e.Data.GetData(GetType(System.String))
                ' The effect is reset to None before the checks, so none of the exits below report
                ' a completed copy.
                e.Effect = DragDropEffects.None
                If str Is DBNull.Value Then
                    Exit Sub
                Else
                    If str = "" Then
                        Exit Sub
                    End If
                End If
                Dim dragC2, dragR2 As Integer
                With DataGridViewBA
                    Dim p As Point = .PointToClient(New Point(e.X, e.Y))
                    dragC2 = .HitTest(p.X, p.Y).ColumnIndex
                    dragR2 = .HitTest(p.X, p.Y).RowIndex
                    If dragC < 4 And dragC = dragC2 Then
                        If dragC = dragC2 And dragR = dragR2 Then
                            Exit Sub
                        End If
                        If DataGridViewBA.Item(dragC2, dragR2).Value Is DBNull.Value Then
                            DataGridViewBA.Item(dragC2, dragR2).Value = str
                            DataGridViewBA.CurrentCell = DataGridViewBA.Item(dragC2, dragR2)
                        Else
                            If DataGridViewBA.Item(dragC2, dragR2).Value = "" Then
                                DataGridViewBA.Item(dragC2, dragR2).Value = str
                                DataGridViewBA.CurrentCell = DataGridViewBA.Item(dragC2, dragR2)
                            End If
                        End If
                    End If
                End With
            End If
        End If
    End Sub
    Private Sub DataGridViewBA_QueryContinueDrag(sender As Object, e As QueryContinueDragEventArgs) Handles DataGridViewBA.QueryContinueDrag
        ' Bit 2 of KeyState is the right mouse button; pressing it during a drag clears dragging,
        ' and the check below then cancels the drag.
        If (e.KeyState And 2) = 2 Then
            dragging = False
        End If

        If Not dragging Then
            e.Action = DragAction.Cancel
        End If
    End Sub
End Class
