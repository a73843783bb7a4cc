' Converts between characters and Unicode code points, collects the system's EUDC font links from
' the registry into three grids, and manages the bitmap size and colours used when EUDCEDIT is
' started. GetEUDC_Linkage fills the shared EUDC_Link array. Slot 0 is kept for the
' SystemDefaultEUDCFont link and later slots hold per-font links. Three DataSet-backed grids are
' built from that array. Get_FontsTTE then compares the Fonts folder with the default-link path
' that GetEUDC_Linkage wrote into a label. The trackbar, number box and preset radio buttons keep
' one another in step through their change events, and PitchColoring matches the preset and colour
' to the value. Double-clicking a preset picture writes the colours and size to the registry, then
' launches EUDCEDIT.
Option Explicit On
Imports System.IO
Imports System.IO.Path
Imports System.Environment
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Classes and Methods"


    ''' <summary>
    ''' Returns the code point of the first character of t as a hex string in h and a decimal string
    ''' in d. A one-char string is read directly. For example, "A" gives Hex 41, padded to "0041",
    ''' and d = "65". A string of two to four chars is treated as a surrogate pair made of its first
    ''' two chars.
    ''' </summary>
    Public Sub GetUnicode(ByVal t As String, ByRef h As String, ByRef d As String)


        ' Empty input, or input longer than four chars, is replaced by a space, so the result is
        ' then "0020" and "32" rather than an error.
        If t.Length = 0 Or t.Length > 4 Then t = " "

        If t.Length = 1 Then

            h = Hex(AscW(t))

            ' Pads to four, six or eight hex digits. A single UTF-16 char never exceeds FFFF, so
            ' in practice only the four-digit case applies.
            Select Case h.Length
                Case <= 4
                    h = h.PadLeft(4, "0"c)
                Case <= 6
                    h = h.PadLeft(6, "0"c)
                Case <= 8
                    h = h.PadLeft(8, "0"c)
            End Select

            d = CInt("&H" & h).ToString

        Else


            ' Takes the high and low UTF-16 units separately. The code assumes they form a
            ' surrogate pair and does not check their ranges.
            Dim chUni1 As Integer = AscW(t.Substring(0, 1))
            Dim chUni2 As Integer = AscW(t.Substring(1, 1))

            Dim strinfo As New System.Globalization.StringInfo(t)
            t = strinfo.SubstringByTextElements(0)

            Dim chUni1Hex As String = Hex(chUni1)
            Dim chUni2Hex As String = Hex(chUni2)

            Select Case chUni1Hex.Length
                Case <= 4
                    chUni1Hex = chUni1Hex.PadLeft(4, "0"c)
                Case <= 6
                    chUni1Hex = chUni1Hex.PadLeft(6, "0"c)
                Case <= 8
                    chUni1Hex = chUni1Hex.PadLeft(8, "0"c)
            End Select

            Select Case chUni2Hex.Length
                Case <= 4
                    chUni2Hex = chUni2Hex.PadLeft(4, "0"c)
                Case <= 6
                    chUni2Hex = chUni2Hex.PadLeft(6, "0"c)
                Case <= 8
                    chUni2Hex = chUni2Hex.PadLeft(8, "0"c)
            End Select

            Dim res_int1 As Integer
            Dim res_int2 As Integer
            Dim res_code As Integer

            ' Standard surrogate decoding. For U+2000B the units are D840 and DC0B. That gives
            ' res_int1 = 64 and res_int2 = 11, and 64 * 1024 + 11 + 65536 = 131083 = &H2000B.
            res_int1 = CInt("&H" & chUni1Hex) - &HD800
            res_int2 = CInt("&H" & chUni2Hex) - &HDC00

            res_code = res_int1 * 1024 + res_int2 + &H10000

            ' In this branch h is not zero-padded. The decimal d is parsed back from h, so for the
            ' example above d = "131083".
            h = Hex(res_code)

            d = CInt("&H" & h).ToString


        End If

    End Sub
    ''' <summary>
    ''' Builds the character for a hex code point in U_code and returns it in s. sw reports success,
    ''' and s is left untouched on failure. For example, "3042" yields one char, while "2000B"
    ''' yields a surrogate pair. Every failure shows a message box before returning.
    ''' </summary>
    Public Sub MakeUniChar(ByVal U_code As String, ByRef s As String, ByRef sw As Boolean)

        Dim unicode3 As Integer = 0
        Dim unicode1 As Integer = 0
        Dim unicode2 As Integer = 0

        Dim lenUnicode As Integer = U_code.Length

        ' Codes shorter than four digits are padded, so "41" becomes "0041" and takes the
        ' single-char path. A five-digit code passes unchecked into the surrogate branch.
        If lenUnicode < 4 Then
            U_code = U_code.PadLeft(4, "0"c)
        ElseIf lenUnicode = 6 Then
            ' This check compares strings, not numbers, so it relies on a six-digit hex string
            ' ordering like its value.
            If U_code > "10FFFF" Then
                MessageBox.Show("Unicodeのコード範囲を超えています" & vbCrLf & vbCrLf & U_code, "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                sw = False
                Exit Sub
            End If
        ElseIf lenUnicode > 6 Then
            MessageBox.Show("Unicodeのコード範囲を超えています" & vbCrLf & vbCrLf & U_code, "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            sw = False
            Exit Sub
        End If

        ' Only exactly four hex digits produce a single UTF-16 char. Invalid hex, or a value ChrW
        ' rejects, lands in the catch.
        If U_code.Length = 4 Then
            Try
                s = ChrW(CInt("&H" & U_code))
            Catch ex As Exception
                MessageBox.Show("指定された文字は存在しません" & vbCrLf & vbCrLf & U_code, "文字コードエラー")
                sw = False
                Exit Sub
            End Try
        Else
            'サロゲートペア
            Try
                ' Surrogate encoding. For "2000B", unicode3 = &H1000B = 65547. Then 65547 \ 1024 =
                ' 64, which gives D840, and 65547 Mod 1024 = 11, which gives DC0B.
                unicode3 = CInt("&H" & U_code)
                unicode3 -= &H10000
                unicode1 = unicode3 \ 1024 + &HD800
                unicode2 = (unicode3 Mod 1024) + &HDC00
                s = ChrW(unicode1) & ChrW(unicode2)
            Catch ex As Exception
                MessageBox.Show("指定された文字は存在しません" & vbCrLf & vbCrLf & U_code, "文字コードエラー")
                sw = False
                Exit Sub
            End Try
        End If

        ' Reached only when s has been set, so callers can use s whenever sw is True.
        sw = True

    End Sub


#End Region


#Region "Get EUDC linkages from Regkey etc."

    ''' <summary>
    ''' Reads the registry EUDC links, classifies each one, and rebuilds three grids: fonts and
    ''' their links, distinct EUDC files in use, and all file names with a description-file flag.
    ''' EUDC_Link(0) always holds the SystemDefaultEUDCFont entry, or empty strings in its three
    ''' slots if that key is absent. Later slots hold the other keys in sorted order.
    ''' </summary>
    Private Sub GetEUDC_Linkage()
        'EUDC linkages

        'Shift-JIS checking
        If DefaultCodePage() <> "932" Then
            ' Outside code page 932 the Shift-JIS mode is forced off and cannot be chosen.
            RadioButton_Unicode.Checked = True
            RadioButton_ShiftJIS.Enabled = False
        End If

        ' Check EUDCRegKey existance
        If regkeyExistEUDC() = False Then

            MessageBox.Show("システムの外字レジストリが認識できません。" & vbCrLf & _
                            "現状では当アプリを利用できません。" & vbCrLf & vbCrLf & _
                            "少なくとも一度は「外字エディタ」を起動してください。" & vbCrLf & _
                            "それでも駄目な場合は「外字エディタ」で処理してください。" & vbCrLf & vbCrLf & _
                            "当アプリはここで終了します。", _
                            "当アプリは利用不可です。", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Requests shutdown when the EUDC registry key cannot be found. The rest of this
            ' method still runs in the current call.
            Application.Exit()

        End If

        '
        'GET EUDC keys
        Dim counter As Integer = 0
        Dim checker As Boolean
        Dim keyComment As String = ""

        ' GET EUDC relationships
        Dim keysAll(-1) As String       '' assoc array   : Array index
        Dim fileAll(-1) As String       '' assoc array   : Array element 

        ' LoadFromRegistryEUDC_ALL
        Settings.LoadFromRegistryEUDC_ALL(keysAll, fileAll)

        ' Sorting with two arrays reorders fileAll by the keys, so each key stays paired with its
        ' file.
        System.Array.Sort(keysAll, fileAll)

        ' System Fonts names
        Dim FaceNames() As String = {}
        Dim SysFonts As New System.Drawing.Text.InstalledFontCollection

        '' Get font families from installed fonts
        Dim families() As System.Drawing.FontFamily = SysFonts.Families
        Dim f As System.Drawing.FontFamily
        Dim i As Integer = 0
        Dim j As Integer
        ' Collects every installed font family name. FaceNames grows by one slot each iteration.
        For Each f In families
            ReDim Preserve FaceNames(i)
            FaceNames(i) = f.Name
            i = i + 1
        Next

        checker = False
        ' Restarts the shared link table with just the default slot. Each entry is a three-element
        ' array: key, file path and mark.
        ReDim EUDC_Link(0)
        '
        Dim wEUDC_Link As String() = New String(2) {}
        EUDC_Link(0) = wEUDC_Link

        If keysAll.Length > 0 Then

            For i = 0 To keysAll.Length - 1

                ' The default link goes into slot 0 and the label, and never gets a counter slot.
                ' ★ means its file exists and ☆ means it is missing.
                If keysAll(i) = "SystemDefaultEUDCFont" Then

                    If IO.File.Exists(fileAll(i)) Then
                        keyComment = "★"
                    Else
                        keyComment = "☆"
                    End If

                    Me.Label_SystemDefaultEUDCFont.Text = fileAll(i)
                    EUDC_Link(0)(0) = keysAll(i)
                    EUDC_Link(0)(1) = fileAll(i)
                    EUDC_Link(0)(2) = keyComment

                    Me.Label_F.Tag = fileAll(i)
                    ' Label_F.Tag now holds the default file path, which Get_EUDCfiles later
                    ' reduces to its folder.
                    FolderLabel_Visualize(Me.Label_F)


                Else       ' NOT SystemDefaultEUDCFont

                    ' For per-font links, ● means the file exists and ▲ means it does not. △ then
                    ' overrides either mark when no installed font has this name.
                    If IO.File.Exists(fileAll(i)) Then
                        keyComment = "●"
                    Else
                        keyComment = "▲"
                    End If

                    checker = False
                    For Each f In families
                        If keysAll(i) = f.Name Then
                            checker = True
                            Exit For
                        End If
                    Next

                    If checker = False Then keyComment = "△"   ' System's fontname doesn't exist.

                    counter = counter + 1
                    ReDim Preserve EUDC_Link(counter)
                    ' Gives the new outer slot its own three-element inner array before it is
                    ' filled.
                    ReDim Preserve EUDC_Link(counter)(2)

                    EUDC_Link(counter)(0) = keysAll(i)
                    EUDC_Link(counter)(1) = fileAll(i)
                    EUDC_Link(counter)(2) = keyComment


                End If


            Next


        End If

        'GET EUDC keys
        '
        '
        '
        ''DataGridViewEx1 
        Me.DataGridViewEx1.Columns.Clear()


        If dtSet1 Is Nothing Then
            'Nop
        Else
            dtSet1 = Nothing
        End If

        dtSet1 = New DataSet

        dtTbl1 = dtSet1.Tables.Add("Relations")
        dtTbl1.Rows.Clear()
        dtTbl1.Columns.Clear()

        dtTbl1.Columns.Add(New DataColumn("フォント名", GetType(String)))
        dtTbl1.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl1.Columns.Add(New DataColumn("印", GetType(String)))
        dtTbl1.Columns.Add(New DataColumn("EudcPath", GetType(String)))

        ' The first grid starts with every installed font that has no link, marked ○ with no path.
        ' Comparing against slot 0 is harmless, because its key is not a font name.
        If FaceNames.Length > 0 Then

            checker = False

            For i = 0 To FaceNames.Length - 1
                ' Check each installed fonts

                checker = False

                For j = 0 To EUDC_Link.Length - 1
                    ' Seek register-data for each installed font

                    If FaceNames(i) = EUDC_Link(j)(0) Then
                        checker = True     ' Each installed font that is registered  
                        Exit For
                    End If

                Next

                If checker = False Then  ' Each font that isn't registered is added  
                    dtRow1 = dtTbl1.NewRow
                    dtRow1(0) = FaceNames(i)
                    dtRow1(1) = "未登録"
                    dtRow1(2) = "○"
                    dtRow1(3) = ""
                    dtTbl1.Rows.Add(dtRow1)
                End If

            Next ' Each registered font

        End If

        If EUDC_Link.Length > 0 Then

            ' Starts at 1 so the default link, shown in its label, is left out of this grid. The
            ' file name column shows the name without extension, and the full path goes to the
            ' hidden EudcPath column.
            For i = 1 To EUDC_Link.Length - 1

                dtRow1 = dtTbl1.NewRow
                Dim GaijiFile As String = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(i)(1))
                dtRow1(0) = EUDC_Link(i)(0)
                dtRow1(1) = GaijiFile
                dtRow1(2) = EUDC_Link(i)(2)
                dtRow1(3) = EUDC_Link(i)(1)

                dtTbl1.Rows.Add(dtRow1)

            Next

        End If


        ' ''外字データから、外字ファイル (*.EUF, *.TTE)を検索する
        Try
            ' The view sorts rows by file name, so unregistered fonts and linked fonts end up
            ' mixed by that column rather than by insertion order.
            dtView1 = New DataView _
            (dtSet1.Tables("Relations"), "", "外字ファイル名", DataViewRowState.CurrentRows)

            DataGridViewEx1.DataSource = dtView1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Threading.Thread.CurrentThread.Abort()
        End Try

        Me.DataGridViewEx1.Columns("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewEx1.Columns("印").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        Me.DataGridViewEx1.Columns(2).FillWeight = 15
        Me.DataGridViewEx1.Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' Column 3 is EudcPath, which is kept only for code that reads the row.
        Me.DataGridViewEx1.Columns(3).Visible = False


        ' ''DataGridViewExEUDC
        Me.DataGridViewExEUDC.Columns.Clear()

        If dtSet3 Is Nothing Then
            'Nop
        Else
            dtSet3 = Nothing
        End If

        dtSet3 = New DataSet

        dtTbl3 = dtSet3.Tables.Add("EUDC")
        dtTbl3.Rows.Clear()
        dtTbl3.Columns.Clear()

        dtTbl3.Columns.Add(New DataColumn("印", GetType(String)))
        dtTbl3.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl3.Columns.Add(New DataColumn("EudcPath", GetType(String)))

        Dim sw As Boolean = False
        If EUDC_Link.Length > 0 Then

            ' The default file is listed only if it exists. When the default key was absent, slot
            ' 0 holds Nothing, and File.Exists returns False for that.
            If IO.File.Exists(EUDC_Link(0)(1)) Then
                dtRow3 = dtTbl3.NewRow
                dtRow3(0) = "★"
                dtRow3(1) = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(0)(1))
                dtRow3(2) = EUDC_Link(0)(1)
                dtTbl3.Rows.Add(dtRow3)
            End If

            ' Only ● links are listed, meaning the file exists and the font is installed. A file
            ' linked to several fonts appears once, because its full path is compared with every
            ' earlier listed slot, including the default.
            For i = 1 To EUDC_Link.Length - 1
                If EUDC_Link(i)(2) = "●" Then

                    sw = False
                    For j = 0 To i - 1
                        ' A slot counts as already listed only if it was slot 0 or another ● link
                        ' with the same path. A ▲ or △ slot sharing the path does not block the
                        ' listing.
                        If EUDC_Link(j)(1) = EUDC_Link(i)(1) AndAlso (j = 0 OrElse EUDC_Link(j)(2) = "●") Then
                            sw = True
                            Exit For
                        End If
                    Next

                    If sw = False Then
                        dtRow3 = dtTbl3.NewRow
                        dtRow3(0) = "●"
                        dtRow3(1) = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(i)(1))
                        dtRow3(2) = EUDC_Link(i)(1)
                        dtTbl3.Rows.Add(dtRow3)
                    End If

                End If

            Next

        End If

        ' Called when neither the default file nor any ● file made it into the list.
        If dtTbl3.Rows.Count = 0 Then GaijiFilesNothingProc()


        ' ''レジストリの定義値より、外字ファイル (*.EUF, *.TTE)を検索する
        Try
            dtView3 = New DataView _
            (dtSet3.Tables("EUDC"), "", "外字ファイル名", DataViewRowState.CurrentRows)

            DataGridViewExEUDC.DataSource = dtView3

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Threading.Thread.CurrentThread.Abort()
        End Try

        ' Column 0 is the mark column and column 2 is the hidden path, matching the order the
        ' columns were added in.
        Me.DataGridViewExEUDC.Columns(0).FillWeight = 20
        Me.DataGridViewExEUDC.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewExEUDC.Columns("印").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewExEUDC.Columns("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        Me.DataGridViewExEUDC.Columns(2).Visible = False


        '
        ''DGVEx_EUDCfiles
        Me.DGVEx_EUDCfiles.Columns.Clear()

        If dtSet4 Is Nothing Then
            'Nop
        Else
            dtSet4 = Nothing
        End If

        dtSet4 = New DataSet

        dtTbl4 = dtSet4.Tables.Add("GaijiFiles")
        dtTbl4.Rows.Clear()
        dtTbl4.Columns.Clear()

        dtTbl4.Columns.Add(New DataColumn("印", GetType(String)))
        dtTbl4.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl4.Columns.Add(New DataColumn("説明用ファイル", GetType(String)))

        Dim sw2 As Boolean = False
        Dim GaijiFname As String = ""
        Dim TextFile As String = ""
        Dim DescriptionExist As String = ""
        If EUDC_Link.Length > 0 Then

            ' Unlike the grid above, this loop removes duplicates by file name without extension,
            ' and compares against every earlier slot whatever its mark. For example, if a ▲ slot
            ' precedes a ● slot with the same base name, the ● file is not listed.
            For i = 0 To EUDC_Link.Length - 1

                GaijiFname = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(i)(1))


                ' A description exists when a text file with the EUDC file's base name is present
                ' in UserTextPath.
                TextFile = UserTextPath & "\" & GaijiFname & ".txt"
                If File.Exists(TextFile) Then
                    DescriptionExist = "あり"
                Else
                    DescriptionExist = "-"
                End If


                ' Slot 0 is listed only if its file exists, marked ★. Per-font slots are listed
                ' only when marked ●.
                If i = 0 Then

                    If IO.File.Exists(EUDC_Link(i)(1)) Then
                        dtRow4 = dtTbl4.NewRow
                        dtRow4(0) = "★"
                        dtRow4(1) = GaijiFname
                        dtRow4(2) = DescriptionExist
                        dtTbl4.Rows.Add(dtRow4)
                    End If


                ElseIf EUDC_Link(i)(2) = "●" Then

                    sw2 = False
                    For j = 0 To i - 1

                        If Path.GetFileNameWithoutExtension(EUDC_Link(j)(1)) = GaijiFname Then
                            sw2 = True
                            Exit For
                        End If
                    Next

                    If sw2 = False Then
                        dtRow4 = dtTbl4.NewRow
                        dtRow4(0) = "●"
                        dtRow4(1) = GaijiFname
                        dtRow4(2) = DescriptionExist

                        dtTbl4.Rows.Add(dtRow4)
                    End If

                End If

            Next

        End If

        ' ''全てのEUDCファイルリスト
        Try
            dtView4 = New DataView _
            (dtSet4.Tables("GaijiFiles"), "", "外字ファイル名", DataViewRowState.CurrentRows)

            DGVEx_EUDCfiles.DataSource = dtView4

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Threading.Thread.CurrentThread.Abort()
        End Try

        ' The column weights give the mark, name and description columns roughly 10:55:40 of the
        ' grid width.
        Me.DGVEx_EUDCfiles.Columns(0).FillWeight = 10
        Me.DGVEx_EUDCfiles.Columns(1).FillWeight = 55
        Me.DGVEx_EUDCfiles.Columns(2).FillWeight = 40
        Me.DGVEx_EUDCfiles.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGVEx_EUDCfiles.Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGVEx_EUDCfiles.Columns("印").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        Me.DGVEx_EUDCfiles.Columns("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Me.DGVEx_EUDCfiles.Columns("説明用ファイル").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


    End Sub

#End Region

#Region "Tab1"

    ''' <summary>
    ''' Lists every .TTE file under the Fonts folder, subfolders included, by base name. It then
    ''' sets the default-link indicators from whether the path in Label_SystemDefaultEUDCFont is
    ''' among those files. The result depends on GetEUDC_Linkage having already written that label.
    ''' </summary>
    Private Sub Get_FontsTTE()

        ' GET SystemEUDC Issue if SystemDefaultEUDCFont is not found in Registry 

        Dim ExistAFonts As Boolean = False

        ListBox_F.Items.Clear()

        'ストレートにフォントフォルダを参照する 
        'SpecialFolder.Fonts 
        Dim fonts_dir As String = Environment.GetFolderPath(SpecialFolder.Fonts)


        '親ディレクトリ以下のサブディレクトリもすべて検索する
        Dim wListItem As String
        ' A search with AllDirectories throws if any subfolder cannot be read, and nothing here
        ' catches it.
        Dim ItemFiles As String() = Directory.GetFiles(fonts_dir, "*.TTE", SearchOption.AllDirectories)
        For i As Integer = 0 To ItemFiles.Length - 1
            'ListBox1に表示する
            wListItem = Path.GetFileNameWithoutExtension(ItemFiles(i))
            ListBox_F.Items.Add(wListItem)

            ' Compared case-insensitively on full paths, so a default file outside the Fonts tree
            ' never counts as present.
            If Label_SystemDefaultEUDCFont.Text.ToLower = ItemFiles(i).ToLower Then ExistAFonts = True

        Next

        ' In this mode the list selection and the rename text box are cleared, so no stale file
        ' stays chosen.
        If RadioButton_SysFontsEudcFiles.Checked = True Then
            ListBox_F.SelectedItem = Nothing
            TextBoxSystemEUDCfileName.Text = ""

        End If

        Me.ButtonSystemEUDCfileReName.Enabled = False
        Dim DirFName As String = Label_SystemDefaultEUDCFont.Text

        DirectoryVisualizer(DirFName)
        Me.ToolTip1.SetToolTip(Label_IndicatorALL, DirFName)
        Me.ToolTip1.SetToolTip(Label_ALLFileName, DirFName)

        ' EudcDicClear
        EudcDic.Clear()

        If ExistAFonts = True Then

            Label_systemEUDC_Indicator.Text = "★ 「すべてのフォントにリンクする」が有効です"
            Me.ToolTip1.SetToolTip(Label_systemEUDC_Indicator, "規定リンクが参照する外字ファイルが" & vbCrLf & "存在しています。")

            Me.Label_IndicatorALL.Text = "★ 「すべてのフォントにリンクする」 が有効です"
            Me.Label_ALLFileName.Text = GetFileNameWithoutExtension(Me.Label_SystemDefaultEUDCFont.Text)
            ' DefaultEudcFileName is kept in step with the label. It is blanked whenever the
            ' default file is absent.
            Me.DefaultEudcFileName = Me.Label_ALLFileName.Text

        Else

            Label_systemEUDC_Indicator.Text = "☆ 「すべてのフォントにリンクする」は無効です"
            Me.ToolTip1.SetToolTip(Label_systemEUDC_Indicator, "規定リンクが参照する外字ファイルは" & vbCrLf & "現時点では存在していません。")

            Me.Label_IndicatorALL.Text = "☆ 「すべてのフォントにリンクする」 は無効です"
            Me.Label_ALLFileName.Text = ""
            Me.DefaultEudcFileName = ""

        End If

        ' EudcDic is emptied just above, so the user description definitions are reloaded into a
        ' clean store.
        ReadUserDescriptionsDef()

    End Sub

    ''' <summary>
    ''' Fills LBX with the names, with extension, of the EUDC files in the folder held in LBL.Tag.
    ''' The search does not descend into subfolders. It does nothing before Initialized is set, and
    ''' LBL.Tag must not be Nothing.
    ''' </summary>
    Private Sub Get_EUDCfiles(ByVal LBL As Label, ByVal LBX As ListBox)

        ' LBL: Label of info for a file
        ' LBX: ListBox to list files

        If Initialized = False Then Exit Sub

        LBX.Items.Clear()
        LBX.SelectedItem = Nothing

        Dim Saved_PATH As String = LBL.Tag.ToString

        ' The Tag may hold a file path or a folder. An existing file is reduced to its folder.
        If IO.File.Exists(Saved_PATH) Then
            Saved_PATH = System.IO.Path.GetDirectoryName(Saved_PATH)
        End If

        Dim EudcTarget As String = ""
        ' ComboBox index 0 selects TrueType EUDC files. Any other index selects .EUF files.
        If ComboBox1.SelectedIndex = 0 Then
            EudcTarget = "*.TTE"
        Else
            EudcTarget = "*.EUF"
        End If


        ''Get EUDC files
        Dim EudcFiles As String()

        Dim buf As String = String.Empty
        Dim file As String
        For Each file In System.IO.Directory.GetFiles(Saved_PATH & "\", EudcTarget)
            buf = buf & file & Environment.NewLine
        Next


        ' The joined buffer ends with a newline, so the split leaves an empty last piece. Each
        ' piece is trimmed of leftover line-break characters, and empty names are skipped.
        EudcFiles = buf.Split(Environment.NewLine)

        '最後の改行文字で分割するため"" が含まれる
        '"" かどうか調べる

        Dim file2 As String

        For Each file In EudcFiles
            file2 = IO.Path.GetFileName(file.Trim)
            If file2 <> "" Then LBX.Items.Add(file2)
        Next


    End Sub
#End Region

#Region "Tab5"

    ''' <summary>
    ''' Loads the bitmap size stored by EUDCEDIT, or 64 when its key is absent, into the trackbar.
    ''' </summary>
    Private Sub GetBitmapSize()

        Dim bmpSize As Integer = 0
        If regkeyExistEUDCEDITbmp() Then

            LoadFromRegistryEUDCEDITbmp("BitmapSize", bmpSize)
        Else
            bmpSize = 64
        End If
        ' Setting the trackbar raises ValueChanged only when the value changes. The explicit
        ' PitchColoring call covers the case where it was already equal.
        Me.TrackBar1.Value = bmpSize

        PitchColoring()

    End Sub

    ''' <summary>
    ''' Each colour value is read as space-separated red, green and blue numbers, for example "128
    ''' 128 128", and used for the label backgrounds. A missing value or a non-numeric part makes
    ''' CInt or the index throw.
    ''' </summary>
    Private Sub GetColors()

        If regkeyExistEUDCEDITcolor() Then

            ' EUDCEDIT's Color regkey
            Dim wcolorG As String = ""
            Dim Gcolor As String()

            LoadFromRegistryEUDCEDITcolor("Grid", wcolorG)
            Gcolor = wcolorG.Split(" ")
            Me.LabelColorGrid.BackColor = Color.FromArgb(CInt(Gcolor(0)), CInt(Gcolor(1)), CInt(Gcolor(2)))

            Dim wcolorF As String = ""
            Dim Fcolor As String()

            LoadFromRegistryEUDCEDITcolor("Fitting", wcolorF)
            Fcolor = wcolorF.Split(" ")
            Me.LabelColorFitting.BackColor = Color.FromArgb(CInt(Fcolor(0)), CInt(Fcolor(1)), CInt(Fcolor(2)))

            Dim wcolorC As String = ""
            Dim Ccolor As String()

            LoadFromRegistryEUDCEDITcolor("Curve", wcolorC)
            Ccolor = wcolorC.Split(" ")
            Me.LabelColorCurve.BackColor = Color.FromArgb(CInt(Ccolor(0)), CInt(Ccolor(1)), CInt(Ccolor(2)))

        Else

            ' These defaults apply when EUDCEDIT has no colour key: gray grid, gray fitting and
            ' red curve.
            Me.LabelColorGrid.BackColor = Color.Gray
            Me.LabelColorFitting.BackColor = Color.Gray
            Me.LabelColorCurve.BackColor = Color.Red

        End If


    End Sub

    Private Sub GetFontEUDCrelationship()

        Dim keysAll(-1) As String       '' assoc array   : Array index
        Dim fileAll(-1) As String       '' assoc array   : Array element 

        ' LoadFromRegistryEUDC_ALL
        LoadFromRegistryEUDC_ALL(keysAll, fileAll)

    End Sub

#Region "SystemEUDC REcovery"

    Private Sub Button_EudcONs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_EudcON1.Click, Button_EudcON2.Click, Button_EudcON3.Click, Button_EudcON4.Click

        ' Refresh repaints the whole form at once, so text drawn with EUDC characters shows the
        ' new link state.
        EUDC_Reset.Enabled()
        Me.Refresh()

    End Sub

    Private Sub Button_EudcOFFs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_EudcOFF1.Click, Button_EudcOFF2.Click, Button_EudcOFF3.Click, Button_EudcOFF4.Click

        EUDC_Reset.Disabled()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Pressing a reset button turns EUDC linking off. Releasing it turns linking back on, so one
    ''' click cycles the link.
    ''' </summary>
    Private Sub Button_EudcResetS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Button_EudcReset1.MouseDown, Button_EudcReset2.MouseDown, Button_EudcReset3.MouseDown, Button_EudcReset4.MouseDown

        EUDC_Reset.Disabled()
        Me.Refresh()

    End Sub

    Private Sub Button_EudcResetS_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Button_EudcReset1.MouseUp, Button_EudcReset2.MouseUp, Button_EudcReset3.MouseUp, Button_EudcReset4.MouseUp

        ' System's EUDC Reset
        EUDC_Reset.Enabled()
        Me.Refresh()

    End Sub

#End Region

#Region "Bitmap Size & Pitch Greed"

    ''' <summary>
    ''' Each radio change fires for both the button being unchecked and the one being checked.
    ''' Select Case True acts on whichever is currently checked. The custom button X leaves the
    ''' trackbar value as it is.
    ''' </summary>
    Private Sub RadioButtonPitchS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButtonPitch1.CheckedChanged, _
                RadioButtonPitch2.CheckedChanged, _
                RadioButtonPitch3.CheckedChanged, _
                RadioButtonPitch4.CheckedChanged, _
                RadioButtonPitchX.CheckedChanged

        Select Case True

            Case Me.RadioButtonPitch1.Checked = True
                Me.TrackBar1.Value = 64

            Case Me.RadioButtonPitch2.Checked = True
                Me.TrackBar1.Value = 96

            Case Me.RadioButtonPitch3.Checked = True
                Me.TrackBar1.Value = 128

            Case Me.RadioButtonPitch4.Checked = True
                Me.TrackBar1.Value = 256

            Case Me.RadioButtonPitchX.Checked = True

        End Select


    End Sub

#Region "slider"

    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles TrackBar1.ValueChanged

        ' Odd values are raised to the next even one. Setting Value raises this event again, and
        ' that second pass does the syncing. For example, 97 becomes 98, then NumericUpDown1 shows
        ' 98 and preset X is selected.
        If Me.TrackBar1.Value Mod 2 <> 0 Then
            Me.TrackBar1.Value = Me.TrackBar1.Value + 1
            Exit Sub
        End If

        Me.NumericUpDown1.Value = Me.TrackBar1.Value
        PitchColoring()

    End Sub


    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles NumericUpDown1.ValueChanged

        ' This does not loop: assigning a value the trackbar already holds raises no further
        ' ValueChanged.
        TrackBar1.Value = NumericUpDown1.Value

    End Sub


    ''' <summary>
    ''' Selects the preset radio that matches the trackbar value and copies its checked colour to
    ''' the number box. Checking a preset sets the trackbar to that same value, which raises no
    ''' further event.
    ''' </summary>
    Private Sub PitchColoring()

        Select Case Me.TrackBar1.Value

            Case 64
                Me.RadioButtonPitch1.Checked = True
                Me.NumericUpDown1.BackColor = Me.RadioButtonPitch1.FlatAppearance.CheckedBackColor
            Case 96
                Me.RadioButtonPitch2.Checked = True
                Me.NumericUpDown1.BackColor = Me.RadioButtonPitch2.FlatAppearance.CheckedBackColor
            Case 128
                Me.RadioButtonPitch3.Checked = True
                Me.NumericUpDown1.BackColor = Me.RadioButtonPitch3.FlatAppearance.CheckedBackColor
            Case 256
                Me.RadioButtonPitch4.Checked = True
                Me.NumericUpDown1.BackColor = Me.RadioButtonPitch4.FlatAppearance.CheckedBackColor
            Case Else
                Me.RadioButtonPitchX.Checked = True
                Me.NumericUpDown1.BackColor = Me.RadioButtonPitchX.FlatAppearance.CheckedBackColor

        End Select

        ' Sizes below 64 override the preset colour with orange.
        If TrackBar1.Value < 64 Then Me.NumericUpDown1.BackColor = Color.Orange

    End Sub

    Private Sub Button_PitchReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_PitchReset.Click

        ' Discards manual changes by reloading the size EUDCEDIT has stored.
        GetBitmapSize()

    End Sub

#End Region

#Region "Snap-shots for Bitmap Seize/Pitch for EUDCEDIT"

    ''' <summary>
    ''' A single click only selects the preset. A double-click is preceded by this click, so the
    ''' preset is already selected when the double-click handler runs.
    ''' </summary>
    Private Sub PictureBox1s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox1a.Click, PictureBox1b.Click, PictureBox1c.Click

        RadioButtonPitch1.Checked = True


    End Sub

    Private Sub PictureBox2s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox2a.Click, PictureBox2b.Click, PictureBox2c.Click

        RadioButtonPitch2.Checked = True

    End Sub

    Private Sub PictureBox3s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox3a.Click, PictureBox3b.Click, PictureBox3c.Click

        RadioButtonPitch3.Checked = True


    End Sub

    Private Sub PictureBox4s_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox4a.Click, PictureBox4b.Click, PictureBox4c.Click

        RadioButtonPitch4.Checked = True


    End Sub

#End Region

    ''' <summary>
    ''' Nothing is written while EUDCEDIT is running. Otherwise the colours and bitmap size are
    ''' saved to its registry key, and then it is launched.
    ''' </summary>
    Private Sub PictureBox1s_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox1a.DoubleClick, PictureBox1b.DoubleClick, PictureBox1c.DoubleClick

        ' Bitmap Size = 64

        ' EUDCEDIT is running?
        If EUDCeditCheck() = True Then Exit Sub

        SettingColors()

        SaveToRegistryEUDCEDITbmp("BitmapSize", 64)
        ' Waits half a second between the registry write and the launch, so EUDCEDIT is started
        ' only after the new size has been stored.
        System.Threading.Thread.Sleep(500)

        EUDCeditExecute()


    End Sub

    ''' <summary>
    ''' Same sequence as the 64 preset, with bitmap size 96.
    ''' </summary>
    Private Sub PictureBox2s_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox2a.DoubleClick, PictureBox2b.DoubleClick, PictureBox2c.DoubleClick

        ' Bitmap Size = 96

        ' EUDCEDIT is running?
        If EUDCeditCheck() = True Then Exit Sub

        SettingColors()

        SaveToRegistryEUDCEDITbmp("BitmapSize", 96)
        System.Threading.Thread.Sleep(500)

        EUDCeditExecute()


    End Sub

    ''' <summary>
    ''' Same sequence as the 64 preset, with bitmap size 128.
    ''' </summary>
    Private Sub PictureBox3s_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox3a.DoubleClick, PictureBox3b.DoubleClick, PictureBox3c.DoubleClick

        ' Bitmap Size = 128

        ' EUDCEDIT is running?
        If EUDCeditCheck() = True Then Exit Sub

        SettingColors()

        SaveToRegistryEUDCEDITbmp("BitmapSize", 128)
        System.Threading.Thread.Sleep(500)

        EUDCeditExecute()


    End Sub

    ''' <summary>
    ''' Same sequence as the other presets, with bitmap size 256, the largest one.
    ''' </summary>
    Private Sub PictureBox4s_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles PictureBox4a.DoubleClick, PictureBox4b.DoubleClick, PictureBox4c.DoubleClick


        ' EUDCEDIT is running?
        If EUDCeditCheck() = True Then Exit Sub

        SettingColors()

        SaveToRegistryEUDCEDITbmp("BitmapSize", 256)
        System.Threading.Thread.Sleep(500)

        EUDCeditExecute()


    End Sub

#End Region

#End Region

End Class
