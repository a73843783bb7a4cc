Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the "色名" table in dtSetCL from NamedColors.txt. Each line becomes one row, each
    ''' change of first-column value adds a group to LCN, and each new upper-cased hex code gets a
    ''' display name in ColorNameDic.
    ''' </summary>
    Private Sub ReadNamedColors()

        Dim dtTblCN As New DataTable
        Dim csvName, csvFolder, csvFilePath As String
        If Not dtSetCL.Tables.Contains("色名") Then
            dtTblCN = dtSetCL.Tables.Add("色名")
        Else
            dtTblCN = dtSetCL.Tables("色名")
        End If
        ' Rows and columns are both cleared so the schema is rebuilt on every call; re-adding a
        ' column whose name still exists would throw DuplicateNameException.
        dtTblCN.Clear()
        dtTblCN.Rows.Clear()
        dtTblCN.Columns.Clear()
        dtTblCN.Columns.Add(New DataColumn("区分", GetType(String)))
        dtTblCN.Columns.Add(New DataColumn("色名１", GetType(String)))
        dtTblCN.Columns.Add(New DataColumn("色名２", GetType(String)))
        dtTblCN.Columns.Add(New DataColumn("16進", GetType(String)))
        ' This column is Integer, so a blank field cannot be stored as text; the loop below writes
        ' 0 in its place.
        dtTblCN.Columns.Add(New DataColumn("輝度", GetType(Integer)))
        dtTblCN.Columns.Add(New DataColumn("順", GetType(Integer)))

        csvName = "NamedColors.txt"
        ' The path is ApplicationData\CompanyName\ProductName\FILES, built the same way in every
        ' file routine here, so they must all be changed together.
        csvFolder = IO.Path.Combine(Environment.GetFolderPath( _
            Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName + "\" + Application.ProductName & "\FILES")
        csvFilePath = csvFolder + "\" + csvName
        Dim myerror As Boolean = False
        Dim sp() As String
        Dim spc, cnt As Integer

        If IO.File.Exists(csvFilePath) Then
        Else
            ' During startup a missing file is only flagged through FileError for the caller to
            ' handle, with no dialog; once initialized, the user is told and the load is skipped.
            If initialized = False Then
                FileError = True
                Exit Sub
            Else
                MessageBox.Show("'" + csvName + "'が存在しません。今回は利用できません。", "ファイルエラー")
                Exit Sub
            End If
        End If

        '読み取り可能かチェック
        Do
            ' Probe open: any exception is treated as the file being in use, the dialog is shown
            ' and the probe repeats, so the method only continues once the file can be opened.
            Try
                Dim fs1 As New IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
                myerror = False
                fs1.Close()
                fs1.Dispose()
            Catch exp As System.Exception
                MessageBox.Show("'" + csvName + "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                myerror = True
                '閉じたかチェック
            End Try
        Loop While myerror = True

        ' Elm1_old holds the previous line's first column, so a new LCN entry is added only when
        ' that value changes between adjacent lines.
        Dim Elm1_old, Elm3 As String
        Elm1_old = "" : Elm3 = ""
        Dim fs As New IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
        ' Try/Finally makes sure the reader is closed even if a line with too few fields throws
        ' partway through the loop.
        Try
        Dim stBuffer As String = fs.ReadLine()
        ' LCN restarts with one default slot at index 0 and groups are appended after it. Example:
        ' first columns A, A, B give LCN = {default, "A", "B"}, while A, B, A gives {default, "A",
        ' "B", "A"} because only adjacent lines are compared.
        ReDim LCN(0)
        cnt = 0
        Do Until IsNothing(stBuffer)
            sp = stBuffer.Split(vbTab)
            If sp(0) <> Elm1_old Then
                Elm1_old = sp(0)
                ReDim Preserve LCN(LCN.Length)
                LCN(LCN.Length - 1) = Elm1_old
            End If
            cnt += 1
            Elm3 = ""
            dtRowCN = dtTblCN.NewRow()
            ' Fields map onto the table columns by position: 区分, 色名１, 色名２, 16進, 輝度.
            For spc = 0 To (sp.Length - 1)
                If spc = 4 Then
                    If sp(4) = "" Then
                        dtRowCN(4) = 0
                    Else
                        dtRowCN(spc) = sp(spc)
                    End If
                Else
                    dtRowCN(spc) = sp(spc)
                End If
                Elm3 += spc.ToString() + ": " + sp(spc) + vbCrLf
            Next

            ' A four-field line never reaches index 4, so the Integer column is filled with 0 here
            ' instead.
            If sp.Length = 4 Then
                dtRowCN(4) = 0
            End If
            ' 順 records the 1-based line number, which keeps the file order available after the
            ' table is sorted.
            dtRowCN(5) = cnt
            dtTblCN.Rows.Add(dtRowCN)

            'ColorNameの登録
            Dim Hex1, ColorN1 As String
            ' Keys are upper-cased so "#ff0000" and "#FF0000" match. The name comes from the
            ' second field, or the third field when the second is blank.
            Hex1 = sp(3).ToUpper
            ColorN1 = sp(1).ToString
            If ColorN1 = "" Then ColorN1 = sp(2).ToString

            ' The first name read for a hex code is kept; later lines with the same code are
            ' ignored.
            If Not ColorNameDic.ContainsKey(Hex1) Then
                ColorNameDic.Add(Hex1, ColorN1)
            End If

            stBuffer = fs.ReadLine()
        Loop

        Finally
        fs.Close()
        fs.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Checks the file named by csvNameT line by line and stops at the first bad line, showing its
    ''' 1-based number and setting ERRsw True. If the file is missing, the method returns before
    ''' ERRsw is set, so the caller's value is left unchanged.
    ''' </summary>
    Private Sub CheckBasicColors(ByVal csvNameT As String, ByRef ERRsw As Boolean)
        Dim csvFolder, csvFilePath As String

        csvFolder = IO.Path.Combine(Environment.GetFolderPath( _
            Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName + "\" + Application.ProductName & "\FILES")
        csvFilePath = csvFolder + "\" + csvNameT

        '存在するか？
        Dim myerror As Boolean = False

        If IO.File.Exists(csvFilePath) Then
        Else
            MessageBox.Show("'" + csvNameT + "'が存在しません。今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If

        '読み取り可能かチェック
        Do
            Try
                Dim fs1 As New IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
                myerror = False
                fs1.Close()
                fs1.Dispose()
            Catch exp As System.Exception
                MessageBox.Show("'" + csvNameT + "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                myerror = True
                '閉じたかチェック
            End Try
        Loop While myerror = True

        Dim sp() As String
        Dim stBuffer As String
        Dim fs As System.IO.StreamReader

        Dim hex_str As String
        Dim cnt As Integer
        Dim d As Integer

        hex_str = ""
        cnt = 0
        ' ERRsw is reset only after the file is known to exist and be readable.
        ERRsw = False
        fs = New System.IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
        stBuffer = fs.ReadLine()

        Do Until IsNothing(stBuffer)
            sp = stBuffer.Split(vbTab)
            cnt = cnt + 1
            ' Each line needs at least four fields. The first field (group) and the fourth field
            ' (hex) are required, and the hex is checked for length, leading '#' and hex digits,
            ' in that order.
            If sp.Length < 4 Then
                MessageBox.Show(cnt.ToString & " 行目の項目数が不足しています。", "編集チェック", _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
                ERRsw = True
                Exit Do
            End If
            If sp(0) = "" Then
                MessageBox.Show("１列目は必須項目で、色の系統をあらわします。" + vbCrLf + cnt.ToString & " 行目の１列目に内容がありません。", "編集チェック", _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
                ERRsw = True
                Exit Do
            End If
            If sp(3) = "" Then
                MessageBox.Show("４列目は必須項目で、色を表わす[#]が付いた６桁の" + vbCrLf + "16進表記でなければなりません。" + vbCrLf + cnt.ToString & " 行目の４列目に内容がありません。", "編集チェック", _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
                ERRsw = True
                Exit Do
            End If
            hex_str = sp(3)
            If hex_str.Length <> 7 Then
                MessageBox.Show(cnt.ToString & " 行目の４列目は、色を表わす６桁の16進表記で" + vbCrLf + "先頭に[#]が付いていなければなりません。", "編集チェック", _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
                ERRsw = True
                Exit Do
            End If

            If hex_str.Substring(0, 1) <> "#" Then
                MessageBox.Show(cnt.ToString & " 行目の４列目は、色を表わす６桁の16進表記で" + vbCrLf + "先頭に[#]が付いていなければなりません。", "編集チェック", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
                ERRsw = True
                Exit Do

            End If
            Dim hex_str2 As String
            ' The six characters after '#' must parse as base 16. For example "#1A2B3C" gives d =
            ' 1715004, while "#12G456" raises FormatException and is reported.
            hex_str2 = hex_str.Substring(1, 6)
            Try
                d = Convert.ToInt32(hex_str2, 16)
            Catch ex As FormatException
                MessageBox.Show(cnt.ToString & " 行目の４列目は、色を表わす[#]が付いた６桁の" + vbCrLf + "16進表記でなければなりません。", "編集チェック", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
                ERRsw = True
                Exit Do
            End Try
            stBuffer = fs.ReadLine()
        Loop

        ' Every Exit Do above lands here, so the reader is closed on both the error path and the
        ' normal path.
        fs.Close()
        fs.Dispose()
        ' A file with no lines at all is reported as having no valid data.
        If cnt = 0 Then
            MessageBox.Show("有効なデータがありません。", "編集チェック", _
                       MessageBoxButtons.OK, _
                       MessageBoxIcon.Error)
            ERRsw = True
        End If
    End Sub

    ''' <summary>
    ''' Replaces dtTblCC with the contents of CollectedColors.txt, or of myFilePath when normSW is
    ''' False. All cells are strings, and the columns are named "0", "1" and so on by index.
    ''' </summary>
    Public Sub ReadCollectedColors(ByVal normSW As Boolean, ByVal myFilePath As String)

        Dim csvName, csvFolder, csvFilePath As String

        csvName = "CollectedColors.txt"
        csvFolder = IO.Path.Combine(Environment.GetFolderPath( _
            Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName + "\" + Application.ProductName & "\FILES")
        csvFilePath = csvFolder + "\" + csvName

        If Not normSW Then
            ' The messages below still name CollectedColors.txt even when a custom path is used.
            csvFilePath = myFilePath
        End If

        '存在するか？
        Dim myerror As Boolean = False

        If IO.File.Exists(csvFilePath) Then
        Else
            MessageBox.Show("'" + csvName + "'が存在しません。今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If

        '読み取り可能かチェック
        Do
            Try
                Dim fs1 As New IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
                myerror = False
                fs1.Close()
                fs1.Dispose()
            Catch exp As System.Exception
                MessageBox.Show("'" + csvName + "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                myerror = True
                '閉じたかチェック
            End Try
        Loop While myerror = True

        ' The table is emptied of both rows and columns because its width is worked out again from
        ' the file.
        dtTblCC.Clear()
        dtTblCC.Rows.Clear()
        dtTblCC.Columns.Clear()

        Dim sp() As String
        Dim stBuffer As String
        Dim fs As System.IO.StreamReader

        Dim maxcolm As Integer
        Dim spc, spc2, cnt As Integer

        cnt = 0
        maxcolm = 0
        fs = New System.IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
        stBuffer = fs.ReadLine()
        ' When the file holds at least one line, the first line's field count sets the starting
        ' columns.
        If Not IsNothing(stBuffer) Then
        ' Split always returns at least one element, so a non-empty file creates at least column
        ' "0". maxcolm holds the last column index, not the count.
        sp = stBuffer.Split(vbTab)
        For spc = 0 To (sp.Length - 1)
            dtTblCC.Columns.Add(New DataColumn(spc.ToString, GetType(String)))
            maxcolm = spc
        Next
        End If

        ' The first line was only read to size the columns; the loop splits it again so it also
        ' becomes the first row.
        Do Until IsNothing(stBuffer)
            sp = stBuffer.Split(vbTab)
            ' Wider lines add columns. Example: maxcolm = 2 (three columns) and a five-field line
            ' adds "3" and "4", making maxcolm 4; a three-field line makes the inner loop run zero
            ' times. Cells missing from shorter lines stay DBNull.
            If sp.Length > maxcolm Then
                For spc2 = (maxcolm + 1) To (sp.Length - 1)
                    dtTblCC.Columns.Add(New DataColumn(spc2.ToString, GetType(String)))
                    maxcolm = spc2
                Next
            End If
            dtRowCC = dtTblCC.NewRow()
            For spc = 0 To (sp.Length - 1)
                dtRowCC(spc) = sp(spc)
            Next
            dtTblCC.Rows.Add(dtRowCC)
            stBuffer = fs.ReadLine()
        Loop
        fs.Close()
        fs.Dispose()
    End Sub
    ''' <summary>
    ''' Checks that every non-empty cell of the collected-colors file is '#' plus six hex digits;
    ''' blank cells are allowed. The first bad cell is reported with its 1-based line and column,
    ''' and ERRsw is set True. An empty file passes with ERRsw False.
    ''' </summary>
    Public Sub CheckCollectedColors(ByVal normSW As Boolean, ByVal myFilePath As String, ByRef ERRsw As Boolean)
        Dim csvName, csvFolder, csvFilePath As String

        csvName = "CollectedColors.txt"
        csvFolder = IO.Path.Combine(Environment.GetFolderPath( _
            Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName + "\" + Application.ProductName & "\FILES")
        csvFilePath = csvFolder + "\" + csvName

        If Not normSW Then
            csvFilePath = myFilePath
        End If

        '存在するか？
        Dim myerror As Boolean = False

        If IO.File.Exists(csvFilePath) Then
        Else
            MessageBox.Show("'" + csvName + "'が存在しません。今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If

        '読み取り可能かチェック
        Do
            Try
                Dim fs1 As New IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
                myerror = False
                fs1.Close()
                fs1.Dispose()
            Catch exp As System.Exception
                MessageBox.Show("'" + csvName + "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                myerror = True
                '閉じたかチェック
            End Try
        Loop While myerror = True

        Dim sp() As String
        Dim stBuffer As String
        Dim fs As System.IO.StreamReader

        Dim hex_str As String
        Dim cnt, spc3 As Integer

        hex_str = ""
        cnt = 0
        ERRsw = False
        fs = New System.IO.StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
        stBuffer = fs.ReadLine()

        Do Until IsNothing(stBuffer)
            sp = stBuffer.Split(vbTab)
            cnt = cnt + 1
            For spc3 = 0 To (sp.Length - 1)
                hex_str = sp(spc3)
                If hex_str <> "" Then
                    If hex_str.Length <> 7 Then
                        MessageBox.Show(cnt.ToString & " 行目の " & (spc3 + 1).ToString & " 列目に間違いがあります。" + vbCrLf + "データは色を表わす６桁の16進表記で" + vbCrLf + "先頭に[#]が付いていなければなりません。", "編集チェック", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                        ERRsw = True
                        ' The jump leaves both the column loop and the line loop and goes straight
                        ' to closing the reader.
                        GoTo l1
                    End If

                    If hex_str.Substring(0, 1) <> "#" Then
                        MessageBox.Show(cnt.ToString & " 行目の " & (spc3 + 1).ToString & " 列目に間違いがあります。" + vbCrLf + "データは色を表わす６桁の16進表記で" + vbCrLf + "先頭に[#]が付いていなければなりません。", "編集チェック", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                        ERRsw = True
                        GoTo l1

                    End If
                    Dim hex_str2 As String = ""
                    Dim d2 As Integer = 0
                    hex_str2 = hex_str.Substring(1, 6)
                    Try
                        d2 = Convert.ToInt32(hex_str2, 16)
                    Catch ex As FormatException
                        MessageBox.Show(cnt.ToString & " 行目の " & (spc3 + 1).ToString & " 列目に間違いがあります。" + vbCrLf + "データは色を表わす[#]が付いた６桁の" + vbCrLf + "16進表記でなければなりません。", "編集チェック", _
                                MessageBoxButtons.OK, _
                                MessageBoxIcon.Error)
                        ERRsw = True
                        GoTo l1
                    End Try
                End If
            Next

            stBuffer = fs.ReadLine()
        Loop
l1:
        fs.Close()
        fs.Dispose()
    End Sub
    ''' <summary>
    ''' Writes dtTblCC as tab-separated rows ending in CRLF, in UTF-16 to match the readers, to the
    ''' default file or to myFilePath.
    ''' </summary>
    Public Sub WriteCollectedColors(ByVal normSW As Boolean, ByVal myFilePath As String)

        Dim csvName, csvNameB, csvFolder, csvFilePath, csvFilePathB As String

        csvName = "CollectedColors.txt"
        csvFolder = IO.Path.Combine(Environment.GetFolderPath( _
            Environment.SpecialFolder.ApplicationData), _
            Application.CompanyName + "\" + Application.ProductName & "\FILES")
        csvFilePath = csvFolder + "\" + csvName
        If Not normSW Then
            csvFilePath = myFilePath
        End If

        ' The False argument overwrites any existing file rather than appending to it.
        Dim fs2 As New IO.StreamWriter(csvFilePath, False, System.Text.Encoding.GetEncoding("UTF-16"))

        Dim x, y As Integer
        Dim stBuffer As String = ""
        For y = 0 To dtTblCC.Rows.Count - 1
            stBuffer = ""
            For x = 0 To dtTblCC.Columns.Count - 1
                If x > 0 Then
                    stBuffer += vbTab
                End If
                stBuffer &= dtTblCC.Rows(y).Item(x)
            Next
            fs2.Write(stBuffer)
            fs2.Write(vbCrLf)
        Next

        fs2.Close()
        fs2.Dispose()

        ' Only saves to the default path refresh the backup. The old backup is deleted first
        ' because File.Copy without overwrite throws when the target exists, while File.Delete
        ' does nothing if the file is absent.
        If normSW Then
            csvNameB = "CollectedColorsBackUp.txt"
            csvFilePathB = csvFolder + "\" + csvNameB
            System.IO.File.Delete(csvFilePathB)
            System.IO.File.Copy(csvFilePath, csvFilePathB)
        End If
    End Sub

    ''' <summary>
    ''' Owner-draw for the color combo. Item 0 is a heading drawn across the full width. Every other
    ''' item shows a swatch filled with Color.FromName of its text, a "*" for system colors, and the
    ''' name.
    ''' </summary>
    Private Sub ComboBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox1.DrawItem
        If e.Index = -1 Then
            Return
        End If
        Dim cbo As ComboBox = DirectCast(sender, ComboBox)
        Dim brush As System.Drawing.Brush = New System.Drawing.SolidBrush(System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlText))
        Dim str As String
        Dim rt As Rectangle
        Dim rt_all As Rectangle
        Dim rtsub As RectangleF
        Dim rtname As RectangleF
        str = cbo.Items(e.Index).ToString
        rt_all.X = e.Bounds.X
        rt_all.Y = e.Bounds.Y
        rt_all.Width = e.Bounds.Width
        rt_all.Height = e.Bounds.Height

        ' Layout inside the item bounds: a 30-pixel swatch inset 1 pixel at the left, a 10-pixel
        ' marker column at +34, and the name from +45 to the right edge.
        rt.X = e.Bounds.X + 1
        rt.Y = e.Bounds.Y + 1
        rt.Width = 30
        rt.Height = e.Bounds.Height - 2
        rtsub.X = e.Bounds.X + 34
        rtsub.Y = e.Bounds.Y
        rtsub.Width = 10
        rtsub.Height = e.Bounds.Height

        rtname.X = e.Bounds.X + 45
        rtname.Y = e.Bounds.Y
        rtname.Width = e.Bounds.Width - 45
        rtname.Height = e.Bounds.Height

        e.DrawBackground()
        If e.Index > 0 Then
            Dim sampleColor As Color = Color.FromName(str)

            Dim hexColorStr As String = _
                    String.Format("#{0:X2}{1:X2}{2:X2}", _
                      sampleColor.R, sampleColor.G, sampleColor.B)
            Dim convColor As Color = _
                System.Drawing.ColorTranslator.FromHtml( _
                    hexColorStr.Replace("#", "0x"))
            Dim txtSub As String = ""
            If sampleColor.IsSystemColor Then txtSub = "*"
            Using swatchBrush As New SolidBrush(sampleColor)
                e.Graphics.FillRectangle(swatchBrush, rt)
            End Using
            e.Graphics.DrawRectangle(Pens.Black, rt)
            e.Graphics.DrawString(txtSub, e.Font, brush, rtsub)
            e.Graphics.DrawString(str, e.Font, brush, rtname)
        Else
            e.Graphics.DrawString(str, e.Font, brush, rt_all)
        End If

        e.DrawFocusRectangle()
        ' The text brush is created on each draw, so it is disposed here after its last use.
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Sets each item's height to the measured text height in the combo's font; WinForms applies
    ''' this per item when DrawMode is OwnerDrawVariable.
    ''' </summary>
    Private Sub ComboBox1_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles ComboBox1.MeasureItem
        Dim cbo As ComboBox = DirectCast(sender, ComboBox)
        Dim str As String
        Dim sz As SizeF
        str = cbo.Items(e.Index).ToString
        sz = e.Graphics.MeasureString(str, cbo.Font)
        e.ItemHeight = CInt(sz.Height)
    End Sub

    ''' <summary>
    ''' Selecting a named color updates the tooltip, Label1, the RGB spinners, the active reference
    ''' label and all three preview boxes. Selecting heading item 0 only updates the tooltip.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If initialized <> True Then Exit Sub

        ColorPickerEnabler()

        Dim cbo As ComboBox = DirectCast(sender, ComboBox)
        cbo.Focus()

        '選択された項目 
        Dim strTT, ForKn, Visbl, Web_, helstr As String
        Dim sampleColor As Color
        Dim hexColorStr As String = ""
        Dim rColor As Single
        Dim gColor As Single
        Dim bColor As Single

        helstr = ""
        If cbo.SelectedIndex = 0 Then
            helstr = CStr(cbo.SelectedItem)
        Else
            helstr = "色名順 (.NET)" + vbCrLf + CStr(cbo.SelectedItem)
        End If
        ToolTip1.SetToolTip(cbo, helstr)

        If cbo.SelectedIndex = 0 Then Exit Sub 'タイトル行 (３項目) クリック

        sampleColor = Color.FromName(cbo.SelectedItem.ToString)
        Label1ColorChange(sampleColor)

        RGB_Control = True  'NumericUpDownのValueChangeイベントを無視する  
        NumericUpDown_R.Value = CDec(sampleColor.R)
        NumericUpDown_G.Value = CDec(sampleColor.G)
        NumericUpDown_B.Value = CDec(sampleColor.B)
        RGB_Control = False

        hexColorStr = String.Format("#{0:X2}{1:X2}{2:X2}", _
              sampleColor.R, sampleColor.G, sampleColor.B)
        ' The three variables are reused for hue, saturation and value, and later for the HSL and
        ' HSI parts. Hue is shown with two decimals, and the other two use the P format, which
        ' multiplies by 100, so 0.5 shows as 50.00 %.
        rColor = CType(HsvColor.FromRgb(sampleColor).H, Single)
        gColor = CType(HsvColor.FromRgb(sampleColor).S, Single)
        bColor = CType(HsvColor.FromRgb(sampleColor).V, Single)

        strTT = "HSV: " + rColor.ToString("F2") + " | " + gColor.ToString("P2") + " | " + bColor.ToString("p2")

        rColor = CType(HslColor.FromRgb(sampleColor).H, Single)
        gColor = CType(HslColor.FromRgb(sampleColor).S, Single)
        bColor = CType(HslColor.FromRgb(sampleColor).L, Single)

        Web_ = "HSL: " + rColor.ToString("F2") + " | " + gColor.ToString("P2") + " | " + bColor.ToString("p2")

        rColor = CType(HsiColor.FromRgb(sampleColor).H, Single)
        gColor = CType(HsiColor.FromRgb(sampleColor).S, Single)
        bColor = CType(HsiColor.FromRgb(sampleColor).I, Single)

        ForKn = "HSI: " + rColor.ToString("F2") + " | " + gColor.ToString("P2") + " | " + bColor.ToString("p2")

        ' This line order is what the copy routines depend on: index 0 is "R, G, B", 1 is the hex
        ' code, and 2 is the color name.
        Label1.Text = sampleColor.R.ToString + ", " + sampleColor.G.ToString + _
            ", " + sampleColor.B.ToString + vbCrLf + _
            hexColorStr + vbCrLf + sampleColor.Name + vbCrLf + _
            strTT + vbCrLf + Web_ + vbCrLf + ForKn

        ' The radio buttons choose which reference color, foreground or background, the selection
        ' replaces. PictureBox4 is then drawn from both references.
        If RadioButton_ForeColor.Checked = True Then
            LabelKIJUNcolor1.BackColor = sampleColor
        Else
            LabelKIJUNcolor2.BackColor = sampleColor
        End If

        PictureBox2_Paint(sampleColor)
        PictureBox3_Paint(sampleColor)
        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)
    End Sub

    ''' <summary>
    ''' Moving the pointer off the combo moves focus to the picker button.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave

        ButtonColorPicker.Focus()

    End Sub

    ''' <summary>
    ''' The hint checkbox switches all tooltips of ToolTip1 on or off.
    ''' </summary>
    Private Sub CheckBoxHint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxHint.CheckedChanged
        If CheckBoxHint.Checked = True Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If
    End Sub
    ''' <summary>
    ''' settei(13) chooses the copy format: 0 copies nothing, 1 the RGB text, 2 hex with '#', 3 hex
    ''' without '#', 4 the name, and 5 a color bitmap. Any other value does nothing.
    ''' </summary>
    Public Sub CopyProc()
        Select Case CInt(settei(13).ToString)
            Case 0
            Case 1
                RGB_TextCopy()
            Case 2
                Hex_TextCopy(True)
            Case 3
                Hex_TextCopy(False)
            Case 4
                Known_TextCopy()
            Case 5
                BitMapColorCopy()
        End Select
    End Sub
    ''' <summary>
    ''' Label1's text is rebuilt only when the foreground side is being edited, so that it follows
    ''' the new fore color.
    ''' </summary>
    Private Sub Label1_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.ForeColorChanged
        If RadioButton_ForeColor.Checked = True Then
            Label1TextEdit(Label1.ForeColor)
        End If

    End Sub

    ''' <summary>
    ''' The panel behind Label1 mirrors its back color, and the text is rebuilt only in background
    ''' mode.
    ''' </summary>
    Private Sub Label1_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.BackColorChanged
        TableLayoutPanel_Label1.BackColor = Label1.BackColor
        TableLayoutPanel_Label1.Refresh()
        If RadioButton_BackColor.Checked = True Then
            Label1TextEdit(TableLayoutPanel_Label1.BackColor)
        End If
    End Sub
    Private Sub RGB_TextCopy()
        If initialized <> True Then Exit Sub
        Dim s() As String
        Dim srt As String
        s = Label1.Text.Split(vbCrLf)
        srt = s(0).Trim
        ' Clipboard.SetText throws on an empty string, so a blank line copies nothing.
        If srt = "" Or IsDBNull(srt) Or srt Is Nothing Then
        Else
            Clipboard.SetText(srt)
        End If
    End Sub

    Private Sub Hex_TextCopy(ByVal sw As Boolean)
        If initialized <> True Then Exit Sub
        Dim s() As String
        Dim srt As String
        s = Label1.Text.Split(vbCrLf)
        srt = s(1).Trim
        If srt = "" Or IsDBNull(srt) Or srt Is Nothing Then
        Else
            If sw = False Then
                srt = srt.Trim("#")
            End If
            Clipboard.SetText(srt)
        End If
    End Sub

    Private Sub Known_TextCopy()
        If initialized <> True Then Exit Sub
        Dim s() As String
        Dim srt As String
        s = Label1.Text.Split(vbCrLf)
        srt = s(2).Trim

        If srt = "" Or IsDBNull(srt) Or srt Is Nothing Then
        Else
            Clipboard.SetText(srt)
        End If
    End Sub
    Private Sub BitMapColorCopy()
        If initialized <> True Then Exit Sub
        Dim s() As String
        Dim srt As String

        s = Label1.Text.Split(vbCrLf)
        srt = s(0).Trim

        If srt = "" Or IsDBNull(srt) Or srt Is Nothing Then
        Else
            Dim sh() As String = s(0).Split(",")
            Dim sampleColor As Color = Color.FromArgb(CInt(sh(0).Trim), CInt(sh(1).Trim), CInt(sh(2).Trim))
            Dim b_Image As New Bitmap(40, 20) 'ビットマップ・オブジェクト 
            Dim g_addr As Graphics = Graphics.FromImage(b_Image) 'イメージオブジェクト 

            Dim b_brush = New SolidBrush(sampleColor)  '描画色 
            Dim myRectangle As New Rectangle(0, 0, 40, 20)
            Dim b_rect As RectangleF = myRectangle

            g_addr.FillRectangle(b_brush, b_rect)

            Clipboard.SetImage(b_Image)

            b_Image.Dispose()
            b_brush.Dispose()
            g_addr.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Shows a color being picked without committing it: Picking is set, Label1, the spinners and
    ''' the text are updated, and the previews are drawn with c on the side chosen by the radio
    ''' buttons. The reference labels themselves are not changed, unlike in the combo handler.
    ''' </summary>
    Public Sub PickingColorChange(ByVal c As Color)
        If initialized <> True Then Exit Sub

        Picking = True
        Label1ColorChange(c)

        RGB_Control = True  'NumericUpDownのValueChangeイベントを無視する  
        ' Clearing the sync button's Tag before ColorTrackSyncModeChange runs happens inside the
        ' RGB_Control window, so the spinner updates below are ignored by their handlers.
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()

        NumericUpDown_R.Value = CDec(c.R)
        NumericUpDown_G.Value = CDec(c.G)
        NumericUpDown_B.Value = CDec(c.B)
        RGB_Control = False

        Label1TextEdit(c)

        Dim bodyC1, bodyC2 As Color
        bodyC1 = Color.Black
        bodyC2 = Color.Black
        If RadioButton_ForeColor.Checked = True Then
            bodyC1 = c
            bodyC2 = LabelKIJUNcolor2.BackColor
        Else
            bodyC1 = LabelKIJUNcolor1.BackColor
            bodyC2 = c
        End If

        PictureBox2_Paint(c)
        PictureBox3_Paint(c)
        PictureBox4_Paint(bodyC1, bodyC2)

    End Sub

    ''' <summary>
    ''' Commits a picked color to the reference label for the side chosen by the radio buttons.
    ''' </summary>
    Public Sub PickingColorFixing(ByVal c As Color)
        If RadioButton_ForeColor.Checked = True Then 'フォアグランド側
            LabelKIJUNcolor1.BackColor = c
        Else
            LabelKIJUNcolor2.BackColor = c
        End If
    End Sub

    ''' <summary>
    ''' Restores Label1's colors from the two reference labels and ends picking. Setting ForeColor
    ''' fires Label1_ForeColorChanged, which rebuilds the text in foreground mode.
    ''' </summary>
    Public Sub PickingColorReset()
        Label1.ForeColor = LabelKIJUNcolor1.BackColor
        TableLayoutPanel_Label1.BackColor = LabelKIJUNcolor2.BackColor
        ColorGimmick_Reset(False)
        Picking = False
    End Sub

    ''' <summary>
    ''' The GD, CW and WB handlers react to CheckStateChanged, so an indeterminate state also
    ''' redraws the gradient and updates that checkbox's caption.
    ''' </summary>
    Private Sub CheckBoxGD_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGD.CheckStateChanged
        PictureBoxGradiation()
        CheckBoxGD_TextChanger()
    End Sub
    Private Sub CheckBoxCW_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCW.CheckStateChanged
        PictureBoxGradiation()
        CheckBoxCW_TextChanger()
    End Sub
    Private Sub CheckBoxWB_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxWB.CheckStateChanged
        PictureBoxGradiation()
        CheckBoxWB_TextChanger()
    End Sub
    ''' <summary>
    ''' BL and Reverser use CheckedChanged but follow the same pattern: redraw the gradient, then
    ''' update their own caption.
    ''' </summary>
    Private Sub CheckBoxBL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxBL.CheckedChanged
        PictureBoxGradiation()
        CheckBoxBL_TextChanger()
    End Sub

    Private Sub CheckBoxReverser_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxReverser.CheckedChanged
        PictureBoxGradiation()
        CheckBoxReverser_TextChanger()
    End Sub

End Class
