' Handles the editor's font, description, zoom and search screens. Changing the EUDC row refills
' ComboBoxFonts, and the chosen font goes to Tab4_Disp. Description text files are parsed with one
' shared line format: ReadUserDescriptionsDef fills EudcDic, ReadUserDescriptions fills DescDic,
' and ShowUserDescription reads both, preferring DescDic. ReadUserDescriptionsALL loads every
' listed file into dtTbl5, merges lines that share a file and code into dtTbl6, and binds that to
' DGVEx_Description, which DescSearch then narrows through RowFilterB. The Scroller flag decides
' whether TrackBar2 drives DGVEx_PUA or the grid drives the trackbar.
Imports System.IO
Imports System.Security.Cryptography


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills ComboBoxFonts for the new current row, choosing the mode from the marker in column
    ''' 0. For "☆" and "★" it lists installed families that have a Regular style and whose name
    ''' appears in column 0 of DataGridViewEx1, and only the button text and enabled state differ.
    ''' For any other value it lists font names taken from EUDC_Link.
    ''' </summary>
    Private Sub DataGridViewExEUDC_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewExEUDC.CurrentCellChanged
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' With no current cell there is no RowIndex to read, so nothing is rebuilt.
        If dgv.CurrentCell Is Nothing Then
            Exit Sub
        End If
        Dim i_Current As Integer = dgv.CurrentCell.RowIndex

        ' Cleared first so names from the previously selected row never remain alongside the new
        ' ones.
        ComboBoxFonts.Items.Clear()
        Select Case dgv.Item(0, i_Current).Value
            Case "☆"
                Button2.Text = "登録"
                Button2.Enabled = True
                '
                'インストールされているフォントの列挙
                '
                Dim oInstalledFontCollection As New System.Drawing.Text.InstalledFontCollection()
                Dim aoFontFamily() As System.Drawing.FontFamily = oInstalledFontCollection.Families
                ' The list follows the installed-family enumeration order, not the row order of
                ' DataGridViewEx1.
                For Each oFontFamily As System.Drawing.FontFamily In aoFontFamily
                    If oFontFamily.IsStyleAvailable(System.Drawing.FontStyle.Regular) Then
                        For j As Integer = 0 To DataGridViewEx1.Rows.Count - 1
                            If DataGridViewEx1.Item(0, j).Value = oFontFamily.Name Then
                                ComboBoxFonts.Items.Add(DataGridViewEx1.Item(0, j).Value)
                                ' Stops at the first matching row, so each installed family is
                                ' added at most once even if DataGridViewEx1 lists its name twice.
                                Exit For
                            End If
                        Next
                    End If
                Next oFontFamily
                ' The Families array was already taken, so disposing the collection here does not
                ' affect the names added above.
                oInstalledFontCollection.Dispose()
            Case "★"
                Button2.Text = "すべてのフォント"
                Button2.Enabled = False
                '
                'インストールされているフォントの列挙
                '
                Dim oInstalledFontCollection As New System.Drawing.Text.InstalledFontCollection()
                Dim aoFontFamily() As System.Drawing.FontFamily = oInstalledFontCollection.Families
                For Each oFontFamily As System.Drawing.FontFamily In aoFontFamily
                    If oFontFamily.IsStyleAvailable(System.Drawing.FontStyle.Regular) Then
                        For j As Integer = 0 To DataGridViewEx1.Rows.Count - 1
                            If DataGridViewEx1.Item(0, j).Value = oFontFamily.Name Then
                                ComboBoxFonts.Items.Add(DataGridViewEx1.Item(0, j).Value)
                                Exit For
                            End If
                        Next
                    End If
                Next oFontFamily
                oInstalledFontCollection.Dispose()
            Case Else
                Button2.Text = "変更/解除"
                Button2.Enabled = True

                ' Starts empty and grows by one slot per match; for example, at Length 0 ReDim
                ' Preserve mayuzumi(0) gives one slot, filled at index Length - 1 = 0.
                Dim mayuzumi() As String = {}
                For i As Integer = 0 To EUDC_Link.Length - 1
                    ' An entry qualifies when its element 1 equals this row's column 2 and its
                    ' element 2 is "●"; its element 0 is the name collected.
                    If EUDC_Link(i)(1) = dgv.Item(2, i_Current).Value Then
                        If EUDC_Link(i)(2) = "●" Then
                            ReDim Preserve mayuzumi(mayuzumi.Length)
                            mayuzumi(mayuzumi.Length - 1) = EUDC_Link(i)(0)
                        End If
                    End If
                Next i
                ' Sorting makes the combo order independent of the order of entries in EUDC_Link.
                Array.Sort(mayuzumi)
                For i As Integer = 0 To mayuzumi.Length - 1
                    ComboBoxFonts.Items.Add(mayuzumi(i))
                Next i
        End Select

        ' After Clear the selected index is -1, so setting 0 raises SelectedIndexChanged and
        ' Tab4_Disp runs with the first name. When the list is empty no display refresh happens.
        If ComboBoxFonts.Items.Count > 0 Then
            ComboBoxFonts.SelectedIndex = 0
        Else
            '
            'フォントの指定を失っている外字
            '
        End If
    End Sub


    Private Sub ComboBoxFonts_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFonts.SelectedIndexChanged
        ' Hands the selected font name to Tab4_Disp.
        Tab4_Disp(Me.ComboBoxFonts.SelectedItem.ToString)
    End Sub


    ''' <summary>
    ''' Reads DefaultEudcFileName &amp; ".txt" from UserTextPath as UTF-8 into EudcDic. The key is
    ''' four hex digits for a private-use code, and repeated codes get their descriptions joined
    ''' with CRLF. Example: the lines "U+E001;a" and "U+E001;b" leave EudcDic("E001") = "a" &amp;
    ''' vbCrLf &amp; "b".
    ''' </summary>
    Private Sub ReadUserDescriptionsDef()
        Dim UserDesc As String = DefaultEudcFileName & ".txt"
        Dim path As String = UserTextPath + "\" + UserDesc 'フルパスファイル名指定
        Dim uhx As String
        Dim uhxNext As String
        Dim descText As String
        Dim descTextNext As String
        Dim chChar As String
        Dim sjisChar As String
        Dim uniSjis3 As String
        Dim hit As Boolean = False

        ' With no file nothing is added, and the dictionary keeps whatever it already held.
        If File.Exists(path) Then
            Dim sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding("UTF-8"))
            Dim strReader As String = sr.ReadLine()

            Dim dataSet As Boolean = False
            uhx = ""
            uhxNext = ""
            descText = ""
            descTextNext = ""
            chChar = ""
            sjisChar = ""
            uniSjis3 = ""

            While IsNothing(strReader) = False

                ' The empty-line check comes first because Substring(0, 1) on "" would throw;
                ' lines starting with "#" are comments.
                If strReader <> "" Then
                    If strReader.Substring(0, 1) <> "#" Then
                        ' A data line needs more than six characters: a six-character code at 0 to
                        ' 5, ";" at index 6, then the description. "U+E000;" has length 7 and
                        ' yields an empty description.
                        If strReader.Length > 6 Then
                            If strReader.Substring(6, 1) = ";" Then
                                uhx = strReader.Substring(0, 6)
                                descText = strReader.Substring(7, strReader.Length - 7)
                                dataSet = True
                                If uhx.StartsWith("U+") Then
                                    ' These are string comparisons. They act as a numeric range
                                    ' here only because both sides are six characters with the
                                    ' same prefix and hex digits sort 0 to 9 before A to F.
                                    If "U+E000" <= uhx And uhx <= "U+F8FF" Then
                                        ' Drops "U+", so keys are bare four-digit hex such as
                                        ' "E000".
                                        uhx = uhx.Substring(2, 4)
                                    Else
                                        dataSet = False
                                    End If
                                ElseIf uhx.StartsWith("0x") Then
                                    ' Shift_JIS codes in this range are converted by
                                    ' GetCodeSJIStoUCD so both notations end up under the same
                                    ' Unicode key.
                                    If "0xF040" <= uhx And uhx <= "0xF9FC" Then
                                        uhx = GetCodeSJIStoUCD(uhx)
                                    Else
                                        dataSet = False
                                    End If
                                Else
                                    ' Any other prefix marks the line as not data, and it is
                                    ' skipped.
                                    dataSet = False
                                End If
                                If dataSet = True Then
                                    If EudcDic.ContainsKey(uhx) Then
                                        descTextNext = EudcDic.Item(uhx)
                                        ' Removing and re-adding replaces the stored text with the
                                        ' old text plus the new line, because Add on an existing
                                        ' key would throw.
                                        EudcDic.Remove(uhx)
                                        EudcDic.Add(uhx, descTextNext & vbCrLf & descText)
                                    Else
                                        EudcDic.Add(uhx, descText)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                strReader = sr.ReadLine
            End While
            sr.Close()

        End If

    End Sub


    ''' <summary>
    ''' Same parser as ReadUserDescriptionsDef, but it reads CurrentEudcFileName &amp; ".txt" and
    ''' fills DescDic, the dictionary that ShowUserDescription checks first.
    ''' </summary>
    Private Sub ReadUserDescriptions()

        Dim UserDesc As String = CurrentEudcFileName & ".txt"
        Dim path As String = UserTextPath + "\" + UserDesc 'フルパスファイル名指定
        Dim uhx As String
        Dim uhxNext As String
        Dim descText As String
        Dim descTextNext As String
        Dim chChar As String
        Dim sjisChar As String
        Dim uniSjis3 As String
        Dim hit As Boolean = False

        If File.Exists(path) Then
            Dim sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding("UTF-8"))
            Dim strReader As String = sr.ReadLine()

            Dim dataSet As Boolean = False
            uhx = ""
            uhxNext = ""
            descText = ""
            descTextNext = ""
            chChar = ""
            sjisChar = ""
            uniSjis3 = ""

            While IsNothing(strReader) = False

                If strReader <> "" Then
                    If strReader.Substring(0, 1) <> "#" Then
                        If strReader.Length > 6 Then
                            If strReader.Substring(6, 1) = ";" Then

                                uhx = strReader.Substring(0, 6)
                                descText = strReader.Substring(7, strReader.Length - 7)
                                dataSet = True
                                If uhx.StartsWith("U+") Then
                                    If "U+E000" <= uhx And uhx <= "U+F8FF" Then
                                        uhx = uhx.Substring(2, 4)
                                    Else
                                        dataSet = False
                                    End If
                                ElseIf uhx.StartsWith("0x") Then
                                    If "0xF040" <= uhx And uhx <= "0xF9FC" Then
                                        uhx = GetCodeSJIStoUCD(uhx)
                                    Else
                                        dataSet = False
                                    End If
                                Else
                                    dataSet = False
                                End If
                                If dataSet = True Then


                                    ' Repeated codes in the current file accumulate in file order,
                                    ' each on its own line.
                                    If DescDic.ContainsKey(uhx) Then
                                        descTextNext = DescDic.Item(uhx)
                                        DescDic.Remove(uhx)
                                        DescDic.Add(uhx, descTextNext & vbCrLf & descText)
                                    Else
                                        DescDic.Add(uhx, descText)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                strReader = sr.ReadLine
            End While
            sr.Close()


        End If

    End Sub


    ''' <summary>
    ''' Looks up a four-hex-digit key, taking the current file's DescDic before the default file's
    ''' EudcDic. HintEudcFileName records which file supplied the text, or "" when neither has the
    ''' code, in which case the label is emptied.
    ''' </summary>
    Private Sub ShowUserDescription(ByVal uhx As String)

        If DescDic.ContainsKey(uhx) Then
            HintEudcFileName = CurrentEudcFileName
            Label_Description.Text = "Description : [ " + HintEudcFileName + " ]" + vbCrLf + DescDic.Item(uhx)

        ElseIf EudcDic.ContainsKey(uhx) Then
            HintEudcFileName = DefaultEudcFileName
            Label_Description.Text = "Description : [ " + HintEudcFileName + " ]" + vbCrLf + EudcDic.Item(uhx)
        Else
            HintEudcFileName = ""
            Label_Description.Text = ""
        End If
        ' Repaints the label at once rather than waiting for the next message-loop paint.
        Label_Description.Refresh()

    End Sub


    Private Sub Label_Description_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Description.TextChanged
        ' Copies every label change, including those from ShowUserDescription, into the tooltip so
        ' hovering shows the whole description.
        ToolTip1.SetToolTip(Label_Description, Label_Description.Text)
    End Sub


    Private Sub TrackBar2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.Enter
        ' Entering the trackbar makes it the driver: its Scroll handler moves the grid, and the
        ' grid's Scroll handler stands aside.
        Scroller = False
    End Sub


    ''' <summary>
    ''' Maps the trackbar value to a first displayed row and keeps the current cell at the same
    ''' offset within the visible area. In Unicode mode the row is 400 - (Value + 1) * 16, so Value
    ''' 0 gives 384 and Value 24 gives 0. Otherwise it is 120 - (Value + 1) * 12.
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll

        If Scroller Then
            Exit Sub
        End If
        Dim pixerOnscree As Integer = 0
        Dim rowOffset As Integer
        Dim xColumn As Integer
        Dim zoomFactor As Integer = TrackBar2.Value
        ' Measured before the grid is moved, so it is the current cell's distance from the top of
        ' the old view.
        rowOffset = DGVEx_PUA.CurrentCell.RowIndex - DGVEx_PUA.FirstDisplayedScrollingRowIndex
        xColumn = DGVEx_PUA.CurrentCell.ColumnIndex
        If RadioButton_Unicode.Checked = True Then
            pixerOnscree = 400 - (zoomFactor + 1) * 16
        Else
            pixerOnscree = 120 - (zoomFactor + 1) * 12
        End If

        DGVEx_PUA.FirstDisplayedScrollingRowIndex = pixerOnscree
        ' Re-applies that distance to the new top row; the result is clamped to valid row indexes
        ' before the cell is made current.
        pixerOnscree = pixerOnscree + rowOffset

        If pixerOnscree < 0 Then
            pixerOnscree = 0
        End If
        If pixerOnscree > DGVEx_PUA.Rows.Count - 1 Then
            pixerOnscree = DGVEx_PUA.Rows.Count - 1
        End If
        ' Set after the first displayed row so that making the cell current does not scroll the
        ' view back.
        DGVEx_PUA.CurrentCell = DGVEx_PUA(xColumn, pixerOnscree)

        ' The label counts downward: with Maximum 10 and Value 3 it shows 8.
        Label_Track2Value.Text = (TrackBar2.Maximum - TrackBar2.Value + 1).ToString
        Label_Track2Value.Refresh()

    End Sub


    Private Sub TrackBar2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.MouseEnter
        ' Gives the trackbar focus on hover, which also runs its Enter handler and hands control
        ' to it.
        TrackBar2.Select()
    End Sub


    Private Sub DGVEx_PUA_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVEx_PUA.Enter
        ' Entering the grid makes it the driver: grid scrolling updates the trackbar, and
        ' TrackBar2_Scroll exits early.
        Scroller = True
    End Sub


    ''' <summary>
    ''' The inverse of TrackBar2_Scroll, turning the first displayed row back into a trackbar value.
    ''' CInt rounds half to even: in Unicode mode row 384 gives 16 / 16 - 1 = 0, and row 200 gives
    ''' 12.5 - 1 = 11.5, which becomes 12.
    ''' </summary>
    Private Sub DGVEx_PUA_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DGVEx_PUA.Scroll

        If Scroller = False Then
            Exit Sub
        End If
        Dim number As Integer
        number = DGVEx_PUA.FirstDisplayedScrollingRowIndex
        Dim zoomFactor As Integer = 0
        ' The top row always maps to Maximum, and a negative result is clamped to 0.
        If number = 0 Then
            zoomFactor = TrackBar2.Maximum
        Else
            If RadioButton_Unicode.Checked = True Then
                zoomFactor = CInt((400 - number) / 16 - 1)
            Else
                zoomFactor = CInt((120 - number) / 12 - 1)
            End If
            If zoomFactor < 0 Then
                zoomFactor = 0
            End If
        End If
        TrackBar2.Value = zoomFactor
        Label_Track2Value.Text = (TrackBar2.Maximum - TrackBar2.Value + 1).ToString
        Label_Track2Value.Refresh()
    End Sub


    ''' <summary>
    ''' Rebuilds the description table from every file listed in DGVEx_EUDCfiles. dtTbl5 gets one
    ''' row per valid description line, and dtTbl6 gets one row per file and code with the
    ''' descriptions merged. Both tables have the same seven columns, so rows can be copied by
    ''' column index.
    ''' </summary>
    Private Sub ReadUserDescriptionsALL()

        'インフォメーション作成
        'データグリッドビューExの変数名　DGVEx_Description

        'データグリッドビューExのソースデータ化
        DGVEx_Description.Columns.Clear()

        If (dtSet5 Is Nothing) = True Then
        Else
            dtSet5 = Nothing
        End If

        'データセットの作成
        dtSet5 = New System.Data.DataSet
        dtTbl5 = dtSet5.Tables.Add("ForSearch")
        dtTbl5.Rows.Clear()
        dtTbl5.Columns.Clear()

        'データセット　カラムの設定
        dtTbl5.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl5.Columns.Add(New DataColumn("UniHEX", GetType(String)))
        dtTbl5.Columns.Add(New DataColumn("Unicode", GetType(String)))
        dtTbl5.Columns.Add(New DataColumn("Shift_JIS", GetType(String)))
        dtTbl5.Columns.Add(New DataColumn("外字", GetType(String)))
        dtTbl5.Columns.Add(New DataColumn("説明", GetType(String)))
        dtTbl5.Columns.Add(New DataColumn("初期フォント名", GetType(String)))

        If (dtSet6 Is Nothing) = True Then
        Else
            dtSet6 = Nothing
        End If
        'データセットの作成
        dtSet6 = New System.Data.DataSet
        dtTbl6 = dtSet6.Tables.Add("ForDesc")
        dtTbl6.Rows.Clear()
        dtTbl6.Columns.Clear()

        'データセット　カラムの設定
        dtTbl6.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("UniHEX", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("Unicode", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("Shift_JIS", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("外字", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("説明", GetType(String)))
        dtTbl6.Columns.Add(New DataColumn("初期フォント名", GetType(String)))


        '-------------------------------------------------------------------------
        For i As Integer = 0 To DGVEx_EUDCfiles.Rows.Count - 1

            ' Column 1 of the file list holds the base name; both the description file name and
            ' the match against EUDC_Link use it.
            Dim desctxt As String = CType(DGVEx_EUDCfiles(1, i).Value, String)
            '【カラム】EUDCファイル名
            'インフォメーションファイルを格納するディレクトリの決定

            'ファイル名　
            Dim UserDesc As String = desctxt & ".txt"
            Dim path As String = UserTextPath & "\" & UserDesc 'フルパスファイル名指定

            Dim uhx As String
            Dim descText As String

            Dim chChar As String
            Dim sjisChar As String
            Dim uniSjis3 As String

            Dim hit As Boolean = False


            'インフォメーションファイルの存在確認
            If File.Exists(path) Then

                '【カラム】初期フォントの取得
                Dim initFontName As String = ""
                ' Chooses the initial font name for this file. The j = 0 pass finds a fallback:
                ' the first installed Regular family named in DataGridViewEx1 column 0 whose
                ' column 2 is not "●". Later passes override it with the first linked ("●")
                ' EUDC_Link entry whose element 1 file name, without extension, equals desctxt.
                ' Entry 0 itself is never tested against desctxt, and an empty EUDC_Link leaves
                ' the name "".
                For j = 0 To EUDC_Link.Length - 1
                    If j = 0 Then
                        Dim lObjInsFontFamily As New System.Drawing.Text.InstalledFontCollection
                        Dim lAllInsFonts() As System.Drawing.FontFamily
                        lAllInsFonts = lObjInsFontFamily.Families
                        For Each lDrawFont As System.Drawing.FontFamily In lAllInsFonts
                            If lDrawFont.IsStyleAvailable(FontStyle.Regular) Then
                                For k = 0 To DataGridViewEx1.Rows.Count - 1
                                    If DataGridViewEx1(2, k).Value <> "●" Then
                                        If DataGridViewEx1.Item(0, k).Value = lDrawFont.Name Then
                                            initFontName = DataGridViewEx1.Item(0, k).Value
                                            Exit For
                                        End If
                                    End If
                                Next
                                If initFontName <> "" Then
                                    ' Stops scanning families once a fallback is found; the inner
                                    ' Exit For only left the row loop.
                                    Exit For
                                End If
                            End If

                        Next lDrawFont
                    Else
                        If EUDC_Link(j)(2) = "●" And System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(j)(1)) = desctxt Then
                            initFontName = EUDC_Link(j)(0)
                            Exit For
                        End If
                    End If
                Next j

                Dim sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding("UTF-8"))
                Dim strReader As String = sr.ReadLine()

                Dim dataSet As Boolean = False
                uhx = ""
                descText = ""
                chChar = ""
                sjisChar = ""
                uniSjis3 = ""

                ' Uses the same line format and code ranges as ReadUserDescriptionsDef, but each
                ' valid line becomes its own row instead of being merged here.
                While IsNothing(strReader) = False

                    If strReader <> "" Then
                        If strReader.Substring(0, 1) <> "#" Then
                            If strReader.Length > 6 Then
                                If strReader.Substring(6, 1) = ";" Then

                                    uhx = strReader.Substring(0, 6)
                                    '説明書きの取り出し
                                    descText = strReader.Substring(7, strReader.Length - 7)
                                    dataSet = True
                                    If uhx.StartsWith("U+") Then
                                        If "U+E000" <= uhx And uhx <= "U+F8FF" Then
                                            uhx = uhx.Substring(2, 4)
                                        Else
                                            dataSet = False
                                        End If

                                    ElseIf uhx.StartsWith("0x") Then
                                        If "0xF040" <= uhx And uhx <= "0xF9FC" Then
                                            uhx = GetCodeSJIStoUCD(uhx)
                                        Else
                                            'NOP
                                            dataSet = False
                                        End If


                                    Else

                                        'NOP
                                        dataSet = False
                                    End If

                                    If dataSet = True Then
                                        dtRow5 = dtTbl5.NewRow()
                                        dtRow5(0) = desctxt
                                        dtRow5(1) = uhx
                                        ' Columns hold the file name, the bare key, the key with
                                        ' "U+", the Shift_JIS code from GetCodeUCDtoSJIS, the
                                        ' character, the description and the initial font name.
                                        dtRow5(2) = "U+" & uhx
                                        dtRow5(3) = GetCodeUCDtoSJIS(uhx)

                                        Dim [cChar] As String = ""

                                        ' Column 4 takes whatever cChar holds after this call.
                                        MakeUniChar(uhx, [cChar], False)
                                        '-------------------------------------------------------------------
                                        dtRow5(4) = [cChar]
                                        dtRow5(5) = descText
                                        dtRow5(6) = initFontName
                                        dtTbl5.Rows.Add(dtRow5)
                                        '-------------------------------------------------------------------

                                    End If
                                End If
                            End If
                        End If
                    End If
                    strReader = sr.ReadLine
                End While
                sr.Close()

            End If

        Next

        '-------------------------------------------------------------------------

        If dtTbl5.Rows.Count = 0 Then
            ' With no rows, dtView5(0) below would not exist, so the method returns with
            ' DGVEx_Description's columns cleared and no new binding.
            Exit Sub
        End If

        'ソートの準備
        dtView5 = New DataView(dtSet5.Tables("ForSearch"), "", "外字ファイル名, UniHEX", DataViewRowState.CurrentRows)

        'dtView5の説明統合で使用する変数
        Dim descVal5 As String
        ' descVal5 accumulates descriptions for the current run of equal file and code.
        descVal5 = CType(dtView5(0)(5), String)

        Dim loopflag As Boolean = False
        ' Each time the key changes, row j - 1 closes a run and is written out. Example:
        ' (A,E001,"x"), (A,E001,"y"), (A,E002,"z"). At j = 1 the keys match and descVal5 becomes
        ' "x" CRLF "y". At j = 2 they differ, so A/E001 is written with that text and descVal5
        ' restarts as "z".
        For j As Integer = 1 To dtView5.Count - 1

            loopflag = False
            'dtView5[j][] from 1 ~
            If CBool(dtView5(j)(0) = dtView5(j - 1)(0) And dtView5(j)(1) = dtView5(j - 1)(1)) Then
                descVal5 = descVal5 & vbCrLf & dtView5(j)(5)
                loopflag = True
            Else
                dtRow6 = dtTbl6.NewRow()

                '------------------------------------------------------------------
                'dtView5[j][] from 0 ~
                For k As Integer = 0 To dtTbl5.Columns.Count - 1
                    ' Copies every column of the run's last row; only the description is then
                    ' replaced by the merged text.
                    dtRow6(k) = dtView5(j - 1)(k)
                Next
                dtRow6(5) = descVal5

                dtTbl6.Rows.Add(dtRow6)
                '------------------------------------------------------------------

                'ここまでに集積あるいは１件処理
                descVal5 = CType(dtView5(j)(5), String)

            End If

        Next

        ' The loop only writes runs that are followed by a different key, so the final run is
        ' written here.
        If dtView5.Count > 0 Then
            dtRow6 = dtTbl6.NewRow()
            '------------------------------------------------------------------
            'dtView5[j][] from 0 ~
            For k As Integer = 0 To dtTbl5.Columns.Count - 1
                dtRow6(k) = dtView5(dtView5.Count - 1)(k)
            Next
            dtRow6(5) = descVal5

            dtTbl6.Rows.Add(dtRow6)
            '------------------------------------------------------------------
        End If

        'ソートのビュー作成
        dtView6 = New DataView(dtSet6.Tables("ForDesc"), "", "外字ファイル名, UniHEX", DataViewRowState.CurrentRows)

        ' Raised for the duration of the rebinding and layout below, and lowered at the end.
        DgvMouseCursorPassing = True

        'データグリッドビューにデータセットを設定
        Try
            DGVEx_Description.DataSource = dtView6
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Threading.Thread.CurrentThread.Abort()
        End Try

        '列幅の自動調節
        DGVEx_Description.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        DGVEx_Description.Columns(0).FillWeight = 42
        DGVEx_Description.Columns(1).Visible = False '-UniHEX
        DGVEx_Description.Columns(2).FillWeight = 18 '-Unicode
        DGVEx_Description.Columns(3).FillWeight = 18 '-Shift_JIS
        DGVEx_Description.Columns(4).FillWeight = 28 '-外字
        DGVEx_Description.Columns(6).Visible = False '-初期フォント名

        '列ヘッダの配置
        DGVEx_Description.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

        '列内容の配置
        DGVEx_Description.Columns.Item("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DGVEx_Description.Columns.Item("Unicode").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_Description.Columns.Item("Shift_JIS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_Description.Columns.Item("外字").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        DGVEx_Description.Columns.Item("説明").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        'コピーするセルの範囲を選択し、コピーをするとタイトルも一緒にコピーされる
        '　→　コピーするときにタイトルは外す
        DGVEx_Description.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText

        ' Disabling header sorting keeps the file-and-code order from dtView6's sort.
        For Each dgvC As DataGridViewColumn In DGVEx_Description.Columns
            dgvC.SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Leaves no cell highlighted after the rebuild.
        DGVEx_Description.ClearSelection()

        DgvMouseCursorPassing = False

    End Sub


#Region "画像の比較判定"
    ''' <summary>
    ''' Treats two bitmaps as equal when their sizes and strides match and the MD5 digests of their
    ''' locked pixel buffers match. Each bitmap is locked in its own pixel format, and row padding
    ''' within the stride is part of the hashed bytes.
    ''' </summary>
    Function CompJpeg(ByVal bmp1 As Bitmap, ByVal bmp2 As Bitmap) As Boolean
        If bmp1.Width <> bmp2.Width Then
            Return False
        End If

        If bmp1.Height <> bmp2.Height Then
            Return False
        End If

        Dim bmpDat1 As System.Drawing.Imaging.BitmapData = _
            bmp1.LockBits(New Rectangle(0, 0, bmp1.Width, bmp1.Height), _
            System.Drawing.Imaging.ImageLockMode.ReadOnly, _
            bmp1.PixelFormat)
        Dim bmpDat2 As System.Drawing.Imaging.BitmapData = _
            bmp2.LockBits(New Rectangle(0, 0, bmp2.Width, bmp2.Height), _
            System.Drawing.Imaging.ImageLockMode.ReadOnly, _
            bmp2.PixelFormat)

        ' Both locks are released before the early return so neither bitmap stays locked.
        If bmpDat1.Stride <> bmpDat2.Stride Then
            bmp1.UnlockBits(bmpDat1)
            bmp2.UnlockBits(bmpDat2)
            Return False
        End If

        ' Stride times Height covers every row including padding. The arrays are declared with
        ' upper bound length, so each has one extra byte that stays 0 in both and cannot make them
        ' differ.
        Dim length As Integer = bmpDat1.Stride * bmp1.Height
        Dim bmp1Bytes(length) As Byte
        Dim bmp2Bytes(length) As Byte

        System.Runtime.InteropServices.Marshal.Copy(bmpDat1.Scan0, bmp1Bytes, 0, length)
        System.Runtime.InteropServices.Marshal.Copy(bmpDat2.Scan0, bmp2Bytes, 0, length)

        bmp1.UnlockBits(bmpDat1)
        bmp2.UnlockBits(bmpDat2)

        Dim md5Hash As System.Security.Cryptography.MD5CryptoServiceProvider = _
            New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim hash1 As Byte() = md5Hash.ComputeHash(bmp1Bytes)
        Dim hash2 As Byte() = md5Hash.ComputeHash(bmp2Bytes)

        ' Compares the two 16-byte digests element by element.
        Return System.Linq.Enumerable.SequenceEqual(hash1, hash2)
    End Function

#End Region


    '______________________-------------------------------------Page5
    Private Sub Button_DescFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescFileOpen.Click

        ' The current row's column 1 names the description file to open; GetEUDC_Linkage runs
        ' after the editor has been launched.
        Dim i_Current As Integer = DGVEx_EUDCfiles.CurrentCell.RowIndex
        Dim desctxt As String = CStr(DGVEx_EUDCfiles(1, i_Current).Value)

        '操作対象ファイルを開く

        DescriptionFileOpen(desctxt)

        GetEUDC_Linkage()

    End Sub

    ''' <summary>
    ''' Opens the description file t &amp; ".txt" from UserTextPath in Notepad. A missing file is
    ''' first created as UTF-8 with a "#" header line and a blank line, and the parsers above skip
    ''' that header as a comment. Notepad is started without waiting, so the refresh button is
    ''' enabled and focused for reloading after editing.
    ''' </summary>
    Private Sub DescriptionFileOpen(ByVal t As String)
        Dim DescriptionFile As String = t + ".txt"
        Dim path As String = UserTextPath + "\" + DescriptionFile
        'フルパスファイル名指定

        Dim check As Boolean = False
        If File.Exists(path) Then
        Else
            Dim file2 As New System.IO.StreamWriter(path, False, System.Text.Encoding.GetEncoding("utf-8"))
            file2.Write("#" & vbTab & DescriptionFile & vbCrLf & vbCrLf)
            file2.Close()

        End If

        Dim p As New System.Diagnostics.Process()
        p.StartInfo.FileName = "notepad.exe"
        p.StartInfo.Arguments = path
        Dim b As Boolean = p.Start()


        'ファイルを編集する
        Button_DescRefresh.Enabled = True
        Button_DescRefresh.Select()

    End Sub


    Private Sub Button_DescFolderOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescFolderOpen.Click
        '操作対象ファイルが含まれるディレクトリを開く
        System.Diagnostics.Process.Start("EXPLORER.EXE", UserTextPath)
        Button_DescRefresh.Enabled = True
        Button_DescRefresh.Select()
    End Sub


    Private Sub Button_DescRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescRefresh.Click
        '文字データの更新と表示
        ReadUserDescriptionsALL()
        Page4_Ivent()

    End Sub


    Private Sub Button_Hint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Hint.Click

        ' Shows the hint dialog modelessly, so the form stays usable.
        Dialog1.Show()
    End Sub


    Private Sub TextBox_DescSearch_Select()
        ' An empty box gets focus; otherwise the caret moves to the end of the existing text.
        If TextBox_DescSearch.Text = "" Then
            TextBox_DescSearch.Select()
        Else
            TextBox_DescSearch.SelectionStart = TextBox_DescSearch.Text.Length
        End If
    End Sub


    Private Sub TextBox_DescSearch_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_DescSearch.MouseEnter
        TextBox_DescSearch_Select()
    End Sub

    Private Sub TextBox_DescSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_DescSearch.KeyPress

        ' Enter in the search box runs the same search as the button.
        If e.KeyChar = ControlChars.Cr Then
            DescSearch()
        End If
    End Sub

    Private Sub Button_DescSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescSearch.Click
        DescSearch()
    End Sub


    ''' <summary>
    ''' Builds RowFilterB from the search text. Full-width spaces count as separators, each word
    ''' must match in at least one of the description, Unicode, Shift_JIS or character columns, and
    ''' the words are joined with AND. Example: "maru E0" gives "(説明 like '%maru%' OR ...) AND (説明
    ''' like '%E0%' OR ...)". A doubled space yields an empty word whose '%%' pattern does not
    ''' narrow the result.
    ''' </summary>
    Private Sub DescSearch()
        '文字列が存在する場合に絞り込み

        RowFilterB = ""
        If TextBox_DescSearch.Text = "" Then
        Else
            Dim searchWords() As String
            Dim inputConvert = TextBox_DescSearch.Text
            inputConvert = inputConvert.Replace("　", " ")
            searchWords = inputConvert.Split(New Char() {" "c})
            'キーワードが複数の場合
            For i As Integer = 0 To searchWords.Length - 1

                If i > 0 Then
                    RowFilterB = RowFilterB & " AND "
                End If

                Dim searchWord As String = EscapeLikeValue(searchWords(i))
                RowFilterB = RowFilterB & "(説明 like '%" & searchWord & "%' OR Unicode like '%" & searchWord & "%' OR Shift_JIS like '%" & searchWord & "%' OR 外字 like '%" & searchWord & "%')"
            Next i
        End If

        ' The finished filter string is left in RowFilterB for dtView6_RowFilter.
        dtView6_RowFilter()

        ' The cursor and scroll position are reset only when the filter left rows; ClearSelection
        ' then removes the highlight on cell (0,0).
        If DGVEx_Description.Rows.Count > 0 Then
            DGVEx_Description.CurrentCell = DGVEx_Description(0, 0)
            DGVEx_Description.FirstDisplayedScrollingRowIndex = 0
        End If
        DGVEx_Description.ClearSelection()

        TextBox_DescSearch.Select()

    End Sub


    '絞り込み条件に埋め込む文字列のエスケープ
    Private Function EscapeLikeValue(ByVal value As String) As String
        ' Escapes a word for a DataColumn expression LIKE pattern: [, ], * and % are wrapped in
        ' brackets, and a single quote is doubled so it cannot close the literal. Example: a%b'c
        ' becomes a[%]b''c.
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function


    Private Sub Button_DescClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescClear.Click

        '絞り込みなし、初期化

        TextBox_DescSearch.Text = ""
        ' The filter is emptied before the rebuild, so the new view shows every row.
        RowFilterB = ""

        ReadUserDescriptionsALL()

        Page4_Ivent()

        TextBox_DescSearch.Select()

    End Sub


    Private Sub DGVEx_EUDCfiles_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DGVEx_EUDCfiles.MouseEnter
        ' Hovering gives the file list focus, and leaving hands focus back to the search box.
        DGVEx_EUDCfiles.Select()
    End Sub


    Private Sub DGVEx_EUDCfiles_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles DGVEx_EUDCfiles.MouseLeave
        TextBox_DescSearch.Select()
    End Sub


    ''' <summary>
    ''' Highlights the row under the mouse. Nothing happens before Initialized is set or when the
    ''' mouse is over a header, where the index is -1.
    ''' </summary>
    Private Sub DGVEx_EUDCfiles_CellMouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_EUDCfiles.CellMouseEnter
        'マウスが上に移動した時
        If Initialized = False Then
            Exit Sub
        End If

        Dim dgv As DataGridView = CType(sender, DataGridView)

        '列インデックスを取得
        Dim c As Integer = e.ColumnIndex
        '行インデックスを取得
        Dim r As Integer = e.RowIndex

        'ヘッダの上は除く
        If c < 0 Or r < 0 Then
            Exit Sub
        End If

        'マウスがあたったセルの背景色を変える
        dgv.Rows(r).DefaultCellStyle.BackColor = Color.FromKnownColor(Drawing.KnownColor.GradientActiveCaption)

    End Sub


    Private Sub DGVEx_EUDCfiles_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_EUDCfiles.CellMouseLeave
        'マウスが離れた時
        If Initialized = False Then
            Exit Sub
        End If

        Dim dgv As DataGridView = CType(sender, DataGridView)

        '列インデックスを取得
        Dim c As Integer = e.ColumnIndex
        '行インデックスを取得
        Dim r As Integer = e.RowIndex

        'ヘッダの上は除く
        If c < 0 Or r < 0 Then
            Exit Sub
        End If

        ' Restores the plain window color; whatever row color was set before the highlight is not
        ' kept.
        dgv.Rows(r).DefaultCellStyle.BackColor = Color.FromKnownColor(Drawing.KnownColor.Window)
    End Sub


    Private Sub DGVEx_EUDCfiles_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_EUDCfiles.CellDoubleClick
        'ファイル名をダブルクリックすると、説明ファイルを開き編集する
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' Opens the description file of the current row, named by its column 1.
        Dim i_Current As Integer = dgv.CurrentCell.RowIndex
        Dim desctxt As String = CStr(dgv.Item(1, i_Current).Value)
        DescriptionFileOpen(desctxt)
    End Sub


    Private Sub DGVEx_EUDCfiles_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DGVEx_EUDCfiles.CurrentCellChanged

        ' Only while the fifth tab (index 4) is shown and font-based narrowing is selected does
        ' changing the file row rerun Page4_Ivent.
        If Me.TabControl1.SelectedIndex = 4 Then
            '5ページカレント状態にあり
            If Me.RadioButton_DescSelect.Checked Then
                'フォント指定の絞り込み検索を選択している場合.
                Page4_Ivent()
            Else
                'フォント指定に依らない検索を選択している場合
                'NOP
            End If

        End If
    End Sub

End Class
