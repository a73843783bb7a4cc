' Builds Unicode character tables as DataTable rows of sixteen characters each, and drives the two
' code-chart grids that show them. One builder fills dtTblUni with a whole four-digit range or one
' supplementary plane. A second fills dtTblUnx with only the rows between Uni_cdA and Uni_cdZ,
' which unicodeSetXX binds to DataGridViewExUnx through a view sorted on the integer column.
' Shared paint and mouse handlers label each row "U+" plus its code, shade rows outside the
' current range, keep a red highlight on the hovered cell through mvCR, and call UDGV_Zoom. When
' the current cell leaves the range, the matching row of DataGridViewEx5 supplies the new Uni_cdA
' and Uni_cdZ.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form




    ''' <summary>
    ''' Uses only the length of UniCD, and for five characters its first character. Four characters
    ''' give 16×16×16 = 4096 rows; any other length gives one supplementary plane, also 4096 rows,
    ''' of surrogate pairs. Every row holds the code string in column 0, sixteen characters in
    ''' columns 1 to 16 and the code as an integer in column 17.
    ''' </summary>
    Private Sub Unicode_Internal(UniCD As String)

        ' Rows are appended to dtTblUni without clearing it, so a caller that rebuilds the table
        ' must empty it first, and the table must already have the 18 columns written below.
        Dim UniRow As DataRow = dtRowUni
        Dim UniTable As DataTable = dtTblUni
        Dim str0 As String
        Dim uni2, uni3, uni5 As Integer
        Dim cde0, cde1, cde2, cde3, cde4, cde5, uni4 As Char
        Dim uniS As String
        Dim CDC As String
        Dim uni, uni10 As Int32

        'ユニコードテーブル作成ルーチン
        Select Case UniCD.Length
            ' The innermost L loop fills the sixteen cells of one row, so a new row starts at each
            ' k.
            Case 4
                uniS = ""
                For i As Integer = 0 To 15
                    dh(i, cde0)
                    For j As Integer = 0 To 15
                        dh(j, cde1)
                        For k As Integer = 0 To 15
                            dh(k, cde2)
                            UniRow = UniTable.NewRow
                            For L As Integer = 0 To 15
                                dh(L, cde3)
                                ' ChrW receives this "&H…" string, which VB's implicit
                                ' string-to-number conversion reads as hexadecimal, so "&H0041"
                                ' gives "A".
                                uniS = "&H" & cde0 & cde1 & cde2 & cde3
                                If L = 0 Then
                                    ' The code column takes the digits present at L = 0, so it
                                    ' names the first character of the row.
                                    str0 = cde0 & cde1 & cde2 & cde3
                                    UniRow(0) = str0
                                End If
                                UniRow(L + 1) = ChrW(uniS)
                            Next
                            ' Column 17 is the numeric sort key: CInt("&H" + "1F60") is 8032, so a
                            ' view sorted on it orders rows by value rather than as text.
                            UniRow(17) = CInt("&H" + UniRow(0))
                            UniTable.Rows.Add(UniRow)
                        Next
                    Next
                Next
            ' Any length other than 4 builds one supplementary plane from UTF-16 pairs; the plane
            ' comes from the first character when UniCD has five characters.
            Case Else

                uni = 0
                uni10 = 0
                CDC = ""
                str0 = ""
                uniS = ""
                ' Each first character sets the digit CDC placed after "D" and the quarter that i
                ' runs over: "1" to "4" use CDC "8" with i in 0–3, 4–7, 8–11 and 12–15, "5" to "8"
                ' use "9", "9" to "C" use "A", and "D" to "F" use "B". A first character outside
                ' "1"–"F" matches no case, leaving CDC empty and i running from 0 to 0 only.
                If UniCD.Length = 5 Then
                    str0 = UniCD.Substring(0, 1)
                    Select Case str0
                        Case "1"
                            uni = 0
                            uni10 = 3
                            CDC = "8"
                            uniS = "1"
                        Case "2"
                            uni = 4
                            uni10 = 7
                            CDC = "8"
                            uniS = "2"
                        Case "3"
                            uni = 8
                            uni10 = 11
                            CDC = "8"
                            uniS = "3"
                        Case "4"
                            uni = 12
                            uni10 = 15
                            CDC = "8"
                            uniS = "4"
                        Case "5"
                            uni = 0
                            uni10 = 3
                            CDC = "9"
                            uniS = "5"
                        Case "6"
                            uni = 4
                            uni10 = 7
                            CDC = "9"
                            uniS = "6"
                        Case "7"
                            uni = 8
                            uni10 = 11
                            CDC = "9"
                            uniS = "7"
                        Case "8"
                            uni = 12
                            uni10 = 15
                            CDC = "9"
                            uniS = "8"
                        Case "9"
                            uni = 0
                            uni10 = 3
                            CDC = "A"
                            uniS = "9"
                        Case "A"
                            uni = 4
                            uni10 = 7
                            CDC = "A"
                            uniS = "10"
                        Case "B"
                            uni = 8
                            uni10 = 11
                            CDC = "A"
                            uniS = "11"
                        Case "C"
                            uni = 12
                            uni10 = 15
                            CDC = "A"
                            uniS = "12"
                        Case "D"
                            uni = 0
                            uni10 = 3
                            CDC = "B"
                            uniS = "13"
                        Case "E"
                            uni = 4
                            uni10 = 7
                            CDC = "B"
                            uniS = "14"
                        Case "F"
                            uni = 8
                            uni10 = 11
                            CDC = "B"
                            uniS = "15"
                    End Select
                Else
                    ' Lengths other than 4 and 5 take the last quarter, CDC "B" with i from 12 to
                    ' 15, and the code prefix "10".
                    uni = 12
                    uni10 = 15
                    CDC = "B"
                    uniS = "16"
                    str0 = "10"
                End If
                ' uni2 and uni3 form a two-digit block counter, low and high digit, that names
                ' each block of 256 characters in the code column.
                uni2 = 0
                uni3 = 0
                cde0 = "0"
                cde1 = "0"
                ' 4 values of i × 16 of j × 4 of k make 256 passes, one per block, and each pass
                ' emits 16 rows.
                For i As Integer = uni To uni10
                    dh(i, cde2)
                    For j As Integer = 0 To 15
                        dh(j, cde3)
                        For k As Integer = 12 To 15
                            dh(k, cde4)
                            dh(uni2, cde0)
                            ' On reaching 16, uni2 wraps to 0 and carries into uni3, so the
                            ' seventeenth pass is numbered 10 and the counter runs 00 to FF; uni3
                            ' reaches 15 at most within the 256 passes.
                            If uni2 = 16 Then
                                uni2 = 0
                                cde0 = "0"
                                uni3 += 1
                                dh(uni3, cde1)
                                If uni3 = 16 Then
                                    uni3 = 0
                                    cde1 = "0"
                                End If
                            End If
                            ' L picks the row inside the block and uni5 the column, so a row's
                            ' code is the prefix, the block counter, the digit from L, then "0".
                            For L As Integer = 0 To 15
                                dh(L, uni4)
                                UniRow = UniTable.NewRow

                                For uni5 = 0 To 15
                                    dh(uni5, cde5)

                                    ' u0 starts "&HD" followed by CDC 8 to B and stays fixed for
                                    ' the whole pass; u1 varies with k, L and uni5, and the two
                                    ' ChrW results joined form one supplementary character per
                                    ' cell.
                                    Dim u0 As String = "&HD" & CDC & cde2 & cde3
                                    Dim u1 As String = "&HD" & cde4 & uni4 & cde5

                                    ' The code column is written once per row, at the first cell.
                                    If uni5 = 0 Then UniRow(0) = str0 & cde1 & cde0 & uni4 & "0"


                                    UniRow(uni5 + 1) = ChrW(u0) & ChrW(u1)
                                Next
                                ' Code "1F600" gives 128512 and a plane-16 code "100000" gives
                                ' 1048576.
                                UniRow(17) = CInt("&H" + UniRow(0))
                                UniTable.Rows.Add(UniRow)
                            Next
                            ' Advanced once per k pass, after its 16 rows, so the next pass
                            ' carries the next block number.
                            uni2 += 1
                        Next
                    Next
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Sets up DataGridViewExUnx and its table on the first call, then on every call refills the
    ''' table with the rows between Uni_cdA and Uni_cdZ and rebinds the grid to a fresh view sorted
    ''' by the integer column.
    ''' </summary>
    Public Sub unicodeSetXX()

        Dim UniRow As DataRow = dtRowUnx
        Dim UniTable As DataTable = dtTblUnx

        With DataGridViewExUnx
            ' The grid has no columns until it is bound, so this block runs only before the first
            ' binding and defines the table's 18 columns once.
            If .Columns.Count = 0 Then
                .AllowUserToAddRows = False
                .AllowUserToResizeRows = False
                ' RowsDefaultCellStyle, set to FntExp further down, takes precedence over
                ' DefaultCellStyle in the data cells, so sysFont remains for the headers and
                ' FntExp draws the characters.
                .DefaultCellStyle.Font = sysFont
                With .RowsDefaultCellStyle
                    .BackColor = PanelExample1.BackColor
                    .ForeColor = PanelExample1.ForeColor
                    .SelectionBackColor = Color.FromKnownColor(KnownColor.Highlight)
                    .SelectionForeColor = Color.FromKnownColor(KnownColor.HighlightText)
                End With
                .RowTemplate.HeaderCell = New dgvRowHeaderCell
                .Columns.Clear()
                .AllowDrop = False

                .ShowCellToolTips = False

                ' The layout must match what UnX_Internal writes: the code string at index 0, the
                ' sixteen characters at 1 to 16 named by their last hex digit, and the integer key
                ' at 17.
                UniTable.Clear()
                UniTable.Columns.Clear()
                UniTable.Columns.Add(New DataColumn("ｺｰﾄﾞ", GetType(String)))
                UniTable.Columns.Add(New DataColumn("0", GetType(String)))
                UniTable.Columns.Add(New DataColumn("1", GetType(String)))
                UniTable.Columns.Add(New DataColumn("2", GetType(String)))
                UniTable.Columns.Add(New DataColumn("3", GetType(String)))
                UniTable.Columns.Add(New DataColumn("4", GetType(String)))
                UniTable.Columns.Add(New DataColumn("5", GetType(String)))
                UniTable.Columns.Add(New DataColumn("6", GetType(String)))
                UniTable.Columns.Add(New DataColumn("7", GetType(String)))
                UniTable.Columns.Add(New DataColumn("8", GetType(String)))
                UniTable.Columns.Add(New DataColumn("9", GetType(String)))
                UniTable.Columns.Add(New DataColumn("A", GetType(String)))
                UniTable.Columns.Add(New DataColumn("B", GetType(String)))
                UniTable.Columns.Add(New DataColumn("C", GetType(String)))
                UniTable.Columns.Add(New DataColumn("D", GetType(String)))
                UniTable.Columns.Add(New DataColumn("E", GetType(String)))
                UniTable.Columns.Add(New DataColumn("F", GetType(String)))
                UniTable.Columns.Add(New DataColumn("十進", GetType(Integer)))
            End If
            ' Emptied on each call because UnX_Internal only appends.
            UniTable.Rows.Clear()
            UnX_Internal()
            ' Sorting on the integer column keeps numeric order, which plain text order would
            ' break across code lengths: as text, "FFF0" sorts after "10000".
            dtViewUnx = New DataView(dtSetUnx.Tables("ユニコード"), "", "十進", DataViewRowState.CurrentRows)
            ' The grid is still hidden on the first switch. Mono's DataGridView binds anew when its
            ' window is made, which would undo the column settings below, so the window is made first.
            If Not .IsHandleCreated Then Dim hWnd As IntPtr = .Handle
            .DataSource = dtViewUnx '<<この場所の順番が整理済みの+17が示すコラムとソートのためのカラム十進の参照順番に注意

            .TopLeftHeaderCell.Value = "CODE"
            .TopLeftHeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            .AllowUserToResizeColumns = True
            .RowsDefaultCellStyle.Font = FntExp
            .RowsDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
            .RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            ' Column 0 is hidden because dgvUni_RowPrePaint shows its code as "U+…" in the row
            ' header; column 17 only serves the sort.
            .Columns(0).Visible = False
            .Columns(17).Visible = False 'HiddenColumn　17番目＝リストの[十進]

            ' With sorting disabled, a header click cannot move rows away from the view's numeric
            ' order.
            For Each dgc As DataGridViewColumn In .Columns
                dgc.SortMode = DataGridViewColumnSortMode.NotSortable
                dgc.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
                dgc.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        End With

    End Sub

    ''' <summary>
    ''' Fills dtTblUnx like Unicode_Internal, but only with rows whose code lies between Uni_cdA and
    ''' Uni_cdZ. The length of Uni_cdA chooses a four-digit table or a supplementary plane. The
    ''' bounds are compared as text, which follows numeric order only when both bounds have that
    ''' length.
    ''' </summary>
    Private Sub UnX_Internal()

        Dim UniRow As DataRow = dtRowUnx
        Dim UniTable As DataTable = dtTblUnx
        Dim strV As String = ""
        Select Case Uni_cdA.Length
            Case 4
                Dim uniS As String = ""
                Dim cdA As Integer = CInt("&H" + Uni_cdA.Substring(0, 1))
                Dim cdZ As Integer = CInt("&H" + Uni_cdZ.Substring(0, 1))
                For i As Integer = 0 To 15
                    Dim cde0 As Char : dh(i, cde0)
                    For j As Integer = 0 To 15
                        Dim cde1 As Char : dh(j, cde1)
                        For k As Integer = 0 To 15
                            Dim cde2 As Char : dh(k, cde2)
                            ' strV is the row's code with its last digit "0", built before any row
                            ' exists so that rows outside the range are never created.
                            strV = cde0 & cde1 & cde2 & "0"
                            ' With Uni_cdA "0370" and Uni_cdZ "03FF", rows "0370" through "03F0"
                            ' pass, nine rows in all.
                            If Uni_cdA <= strV And strV <= Uni_cdZ Then
                                UniRow = UniTable.NewRow
                                For L As Integer = 0 To 15
                                    Dim cde3 As Char : dh(L, cde3)
                                    uniS = "&H" & cde0 & cde1 & cde2 & cde3
                                    If L = 0 Then
                                        strV = cde0 & cde1 & cde2 & cde3
                                        UniRow(0) = strV
                                    End If
                                    UniRow(L + 1) = ChrW(uniS)

                                Next
                                UniRow(17) = CInt("&H" + UniRow(0))
                                UniTable.Rows.Add(UniRow)
                            End If
                        Next
                    Next
                Next
            ' The plane comes from the first character of Uni_cdA with the same mapping as
            ' Unicode_Internal, and lengths other than 4 or 5 take the plane prefixed "10".
            Case Else

                Dim uni As Integer = 0
                Dim uni10 As Integer = 0
                Dim CDC As String = ""
                Dim str0 As String = ""
                Dim uniS As String = ""
                If Uni_cdA.Length = 5 Then
                    str0 = Uni_cdA.Substring(0, 1)
                    Select Case str0
                        Case "1"
                            uni = 0
                            uni10 = 3
                            CDC = "8"
                            uniS = "1"
                        Case "2"
                            uni = 4
                            uni10 = 7
                            CDC = "8"
                            uniS = "2"
                        Case "3"
                            uni = 8
                            uni10 = 11
                            CDC = "8"
                            uniS = "3"
                        Case "4"
                            uni = 12
                            uni10 = 15
                            CDC = "8"
                            uniS = "4"
                        Case "5"
                            uni = 0
                            uni10 = 3
                            CDC = "9"
                            uniS = "5"
                        Case "6"
                            uni = 4
                            uni10 = 7
                            CDC = "9"
                            uniS = "6"
                        Case "7"
                            uni = 8
                            uni10 = 11
                            CDC = "9"
                            uniS = "7"
                        Case "8"
                            uni = 12
                            uni10 = 15
                            CDC = "9"
                            uniS = "8"
                        Case "9"
                            uni = 0
                            uni10 = 3
                            CDC = "A"
                            uniS = "9"
                        Case "A"
                            uni = 4
                            uni10 = 7
                            CDC = "A"
                            uniS = "10"
                        Case "B"
                            uni = 8
                            uni10 = 11
                            CDC = "A"
                            uniS = "11"
                        Case "C"
                            uni = 12
                            uni10 = 15
                            CDC = "A"
                            uniS = "12"
                        Case "D"
                            uni = 0
                            uni10 = 3
                            CDC = "B"
                            uniS = "13"
                        Case "E"
                            uni = 4
                            uni10 = 7
                            CDC = "B"
                            uniS = "14"
                        Case "F"
                            uni = 8
                            uni10 = 11
                            CDC = "B"
                            uniS = "15"
                    End Select
                Else
                    uni = 12
                    uni10 = 15
                    CDC = "B"
                    uniS = "16"
                    str0 = "10"
                End If
                ' The block counter advances on every pass, skipped ones included, so block
                ' numbers stay in step with the surrogate digits even when few rows are kept.
                Dim uni2 As Integer = 0
                Dim uni3 As Integer = 0
                Dim cde0 As Char = "0"
                Dim cde1 As Char = "0"
                For i As Integer = uni To uni10
                    Dim cde2 As Char : dh(i, cde2)
                    For j As Integer = 0 To 15
                        Dim cde3 As Char : dh(j, cde3)
                        For k As Integer = 12 To 15
                            Dim cde4 As Char : dh(k, cde4)
                            dh(uni2, cde0)
                            If uni2 = 16 Then
                                uni2 = 0
                                cde0 = "0"
                                uni3 += 1
                                dh(uni3, cde1)
                                If uni3 = 16 Then
                                    uni3 = 0
                                    cde1 = "0"
                                End If
                            End If
                            For L As Integer = 0 To 15
                                Dim uni4 As Char : dh(L, uni4)
                                ' The range test runs per row of 16 characters, so a range can
                                ' start or end inside a block: Uni_cdA "1F600" with Uni_cdZ
                                ' "1F64F" keeps five rows.
                                strV = str0 & cde1 & cde0 & uni4 & "0"

                                If Uni_cdA <= strV And strV <= Uni_cdZ Then
                                    UniRow = UniTable.NewRow

                                    For uni5 As Integer = 0 To 15
                                        Dim cde5 As Char : dh(uni5, cde5)
                                        Dim u0 As String = "&HD" & CDC & cde2 & cde3
                                        Dim u1 As String = "&HD" & cde4 & uni4 & cde5

                                        If uni5 = 0 Then
                                            ' Built from the same parts as strV, so the code
                                            ' column equals the value just tested.
                                            UniRow(0) = str0 & cde1 & cde0 & uni4 & "0"
                                        End If

                                        UniRow(uni5 + 1) = ChrW(u0) & ChrW(u1)
                                    Next


                                    UniRow(17) = CInt("&H" + UniRow(0))
                                    UniTable.Rows.Add(UniRow)
                                End If
                            Next
                            uni2 += 1
                        Next
                    Next
                Next
        End Select


    End Sub
    ''' <summary>
    ''' Marks this grid as the origin of the next current-cell change; any value other than "5" lets
    ''' CurrentCellChanged move the DataGridViewEx5 selection.
    ''' </summary>
    Private Sub DataGridViewExUni_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridViewExUni.MouseDown
        dgvU5clicked = "U"
    End Sub
    ''' <summary>
    ''' Both grids share one row pre-paint path, so labelling and shading are the same in each.
    ''' </summary>
    Private Sub DataGridViewExUni_RowPrePaint(sender As Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewExUni.RowPrePaint, DataGridViewExUnx.RowPrePaint
        Dim DGV As DataGridView = CType(sender, DataGridView)
        Dim R As Integer = e.RowIndex

        dgvUni_RowPrePaint(DGV, R)

    End Sub
    ''' <summary>
    ''' Mono draws a cell's text only when its line fits in the row less 4 px, and it does not size the rows
    ''' to the font (AutoSizeRowsMode): under Mono the characters are drawn here, centred in the cell.
    ''' </summary>
    Private Sub DataGridViewExUni_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridViewExUni.CellPainting, DataGridViewExUnx.CellPainting
        ' Type.GetType("Mono.Runtime") returns Nothing outside Mono, so the default painting stays
        ' there; header cells, with index −1, are also left to the default.
        If Type.GetType("Mono.Runtime") Is Nothing Or e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        ' The grid first paints everything but the text (background, borders, selection). The text
        ' is then drawn centred in the full cell bounds, in the selection colour when selected.
        ' Handled stops the grid from drawing over it.
        e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
        TextRenderer.DrawText(e.Graphics, CStr(e.FormattedValue), e.CellStyle.Font, e.CellBounds, If((e.State And DataGridViewElementStates.Selected) <> 0, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Sets a row's header once, chooses the row colours from the range and rbUnicodeBW, and copies
    ''' them onto every cell except the hovered one. RowPrePaint calls it, and CurrentCellChanged
    ''' calls it directly to refresh the visible rows after a range change.
    ''' </summary>
    Private Sub dgvUni_RowPrePaint(UDGV As DataGridView, R As Integer)
        If UDGV.Visible = False Then Exit Sub

        ' Written only while empty, so each row is labelled once; CurrentCellChanged reads a row's
        ' code back from this header.
        If UDGV.Rows(R).HeaderCell.Value = Nothing Then UDGV.Rows(R).HeaderCell.Value = "U+" & UDGV(0, R).Value

        'ちゃんと色をつけるよう修正

        If rbUnicodeBW.Checked = False Then
            UDGV.Rows(R).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Window)
            UDGV.Rows(R).DefaultCellStyle.ForeColor = Color.FromKnownColor(KnownColor.ControlText)
        Else
            ' The length test keeps text comparison from mixing code lengths: as text, "10000"
            ' lies between "1000" and "10FF", but its length 5 keeps it outside.
            If Uni_cdA <= UDGV(0, R).Value And UDGV(0, R).Value <= Uni_cdZ And UDGV(0, R).Value.Length = Uni_cdA.Length Then
                UDGV.Rows(R).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Window)
                UDGV.Rows(R).DefaultCellStyle.ForeColor = Color.FromKnownColor(KnownColor.ControlText)
            Else
                UDGV.Rows(R).DefaultCellStyle.BackColor = Color.WhiteSmoke
                UDGV.Rows(R).DefaultCellStyle.ForeColor = Color.Gray
            End If
        End If

        'マウスカーソルが当たっているセルで、色を付け直す
        Dim C1 As Integer = mvCR(0)
        ' mvCR holds {column, row} of the hovered cell, or {-1, -1} after leaving. Every cell of
        ' other rows, and every cell of its row but the hovered one, takes the row colours. Cell
        ' styles override the row's, so they must be rewritten whenever the row colours change.
        Dim R1 As Integer = mvCR(1)
        For C As Integer = 0 To UDGV.Columns.Count - 1
            If R1 <> R Then
                UDGV(C, R).Style.BackColor = UDGV.Rows(R).DefaultCellStyle.BackColor
                UDGV(C, R).Style.ForeColor = UDGV.Rows(R).DefaultCellStyle.ForeColor
            Else
                If C1 <> C Then
                    UDGV(C, R).Style.BackColor = UDGV.Rows(R).DefaultCellStyle.BackColor
                    UDGV(C, R).Style.ForeColor = UDGV.Rows(R).DefaultCellStyle.ForeColor
                End If
            End If
        Next

        ' Reassigned at every row paint, so a changed FntExp reaches the grid on the next repaint.
        UDGV.RowsDefaultCellStyle.Font = FntExp

    End Sub
    ''' <summary>
    ''' Records the hovered cell, paints it red and zooms it; over a header it zooms the current
    ''' cell instead.
    ''' </summary>
    Private Sub DataGridViewExUni_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewExUni.CellMouseEnter, DataGridViewExUnx.CellMouseEnter
        Dim DGV As DataGridView = CType(sender, DataGridView)
        If DGV.Visible = False Then Exit Sub

        Dim R As Integer = e.RowIndex
        Dim C As Integer = e.ColumnIndex


        ' Stored before the stop check below, so dgvUni_RowPrePaint leaves this cell alone even
        ' when no highlight is set.
        mvCR = {C, R}


        ' Header cells report −1 and have no cell to colour, so the zoom falls back to the
        ' selected cell.
        If R < 0 Or C < 0 Then
            If DGV.CurrentCell Is Nothing Then Return
            R = DGV.CurrentCell.RowIndex
            C = DGV.CurrentCell.ColumnIndex
            UDGV_Zoom(DGV, C, R)
            Return '何もしない
        End If
        If UDGV_StopAction Then Exit Sub

        'マウスカーソルが当たっているセル アンダーカーソル
        DGV(C, R).Style.BackColor = Color.Red
        DGV(C, R).Style.ForeColor = Color.FromKnownColor(KnownColor.HighlightText)
        UDGV_Zoom(DGV, C, R)
    End Sub
    ''' <summary>
    ''' Clears mvCR and returns the left cell to its row colours.
    ''' </summary>
    Private Sub DataGridViewExUni_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewExUni.CellMouseLeave, DataGridViewExUnx.CellMouseLeave
        Dim DGV As DataGridView = CType(sender, DataGridView)
        If DGV.Visible = False Then Exit Sub

        Dim R As Integer = e.RowIndex
        Dim C As Integer = e.ColumnIndex

        ' {-1, -1} matches no row, so the next row paint resets every cell.
        mvCR = {-1, -1}
        If R < 0 Or C < 0 Then Exit Sub
        If UDGV_StopAction Then Exit Sub

        'マウスカーソルが当たっているセル アンダーカーソル
        DGV(C, R).Style.BackColor = DGV.Rows(R).DefaultCellStyle.BackColor
        DGV(C, R).Style.ForeColor = DGV.Rows(R).DefaultCellStyle.ForeColor

    End Sub
    ''' <summary>
    ''' When the pointer leaves the grid, the zoom returns from the last hovered character to the
    ''' selected one.
    ''' </summary>
    Private Sub DataGridViewExUni_MouseLeave(sender As Object, e As System.EventArgs) Handles DataGridViewExUni.MouseLeave, DataGridViewExUnx.MouseLeave

        Dim DGV As DataGridView = CType(sender, DataGridView)

        If DGV.CurrentCell Is Nothing Then Exit Sub

        Dim R As Integer = DGV.CurrentCell.RowIndex
        Dim C As Integer = DGV.CurrentCell.ColumnIndex

        UDGV_Zoom(DGV, C, R)

    End Sub
    Private Sub DataGridViewExUni_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles DataGridViewExUni.CurrentCellChanged, DataGridViewExUnx.CurrentCellChanged
        'ビューパネルからEX5連動
        Dim DGV As DataGridView = CType(sender, DataGridView)

        If DGV.CurrentCell Is Nothing Then Exit Sub

        Dim R As Integer = DGV.CurrentCell.RowIndex
        Dim C As Integer = DGV.CurrentCell.ColumnIndex

        UDGV_Zoom(DGV, C, R)

        mmZoomSW = False

        ' A row that a search has just scrolled to gets its header when it is painted.
        DGV.Update()
        ' Without a header the row's code cannot be read, so the range is left as it is.
        If DGV.Rows(R).HeaderCell.Value Is Nothing Then Exit Sub

        ' strV is the row's code without "U+", for example "1F600".
        Dim strV As String = Replace(DGV.Rows(R).HeaderCell.Value.ToString, "U+", "")
        ' These are the rows to repaint after a block change. DisplayedRowCount(False) leaves out
        ' a partly shown row, so one more is added, capped at the row count. With first row 100
        ' and 20 rows shown, rows 100 to 120 are repainted.
        ' FirstDisplayedScrollingRowIndex is the same row; Mono leaves FirstDisplayedCell unset.
        Dim F As Integer = DGV.FirstDisplayedScrollingRowIndex
        Dim Rmax As Integer = DGV.DisplayedRowCount(False)
        Dim L As Integer = F + Rmax + 1
        If L > DGV.Rows.Count Then L = DGV.Rows.Count

        ' Inside the current range nothing changes. Otherwise the first DataGridViewEx5 row whose
        ' CODE to CODE2 span holds strV, at equal length, becomes the new range.
        If Uni_cdA <= strV And strV <= Uni_cdZ And Uni_cdA.Length = strV.Length Then

        Else
            For i As Integer = 0 To DataGridViewEx5.Rows.Count - 1
                Dim strA As String = Replace(DataGridViewEx5("CODE", i).Value, "U+", "")
                Dim strZ As String = DataGridViewEx5("CODE2", i).Value
                If strA <= strV And strV <= strZ And strA.Length = strV.Length Then
                    If dgvU5clicked <> "5" Then
                        dgvU5clicked = ""
                        ' The block row is scrolled into view before it becomes current, and
                        ' EX5_SetPass is True only while CurrentCell is being set.
                        If DataGridViewEx5(0, i).Displayed = False Then DataGridViewEx5.FirstDisplayedScrollingRowIndex = i
                        EX5_SetPass = True 'EX5のScrollBarを動かした時に代わりをする
                        DataGridViewEx5.CurrentCell = DataGridViewEx5(0, i)
                    End If
                    EX5_SetPass = False
                    ' After the range moves, rows F to L − 1 are repainted through
                    ' dgvUni_RowPrePaint, so their shading follows the new bounds.
                    Uni_cdA = Replace(DataGridViewEx5("CODE", i).Value, "U+", "")
                    Uni_cdZ = DataGridViewEx5("CODE2", i).Value
                    For U As Integer = F To L - 1
                        dgvUni_RowPrePaint(DGV, U)
                    Next
                    Exit For
                End If
            Next
        End If

        ' Builds the full code of the current character by replacing the row code's last digit
        ' with the column header, so row "1F600" in column "A" gives "1F60A".
        Dim str1 As String = DGV(0, R).Value
        str1 = (str1.Substring(0, str1.Length - 1) & DGV.Columns(C).HeaderText)

        TextBox2.Text = str1

        ' Refresh paints TextBox2 at once instead of waiting for the next idle paint.
        TextBox2.Refresh()

    End Sub

End Class
