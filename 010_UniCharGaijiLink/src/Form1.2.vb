' Provides the form's character-code helpers and the code that reads the system's EUDC link
' registrations into two grids. GetUnicode turns one character or a surrogate pair into hex and
' decimal code points, MakeUniChar goes the other way, and CodeConverter combines Shift JIS bytes
' with GetUnicode to give a hex byte string or "-". GetEUDC_Linkage fills EUDC_Link, both grids
' and Label_SystemDefaultEUDCFont; Get_FontsTTE reads that label, so it must run after
' GetEUDC_Linkage. The button handlers call EUDC_Reset.Enabled or Disabled and then repaint the
' form.
Option Strict Off

Imports System.Text
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Fieldsフィールド宣言"

    ''' <summary>
    ''' Set 1 (set, table, row, view) backs DataGridViewEx1 through the "Relations" table, which is
    ''' rebuilt from scratch on every GetEUDC_Linkage call.
    ''' </summary>
    Private dtSet1 As DataSet

    Private dtTbl1 As DataTable
    Private dtRow1 As DataRow
    Private dtView1 As DataView

    Private dtSet2 As DataSet

    Private dtTbl2 As DataTable
    Private dtRow2 As DataRow
    Private dtView2 As DataView

    ''' <summary>
    ''' Set 3 backs DataGridViewExEUDC through the "EUDC" table, which holds one row per distinct
    ''' existing gaiji file.
    ''' </summary>
    Private dtSet3 As DataSet

    Private dtTbl3 As DataTable
    Private dtRow3 As DataRow
    Private dtView3 As DataView

    Private Initialized As Boolean     '初期化済みフラグ（初期化終了時、Trueになる）

    ''' <summary>
    ''' Holds the default EUDC file name without extension, set by Get_FontsTTE, or "" when no
    ''' matching .TTE file was found.
    ''' </summary>
    Private DefaultEudcFileName As String

    Private defaultEudcFolder As String

    ''' <summary>
    ''' Each row is {font name, EUDC file path, mark}. Row 0 is reserved for the
    ''' SystemDefaultEUDCFont entry and its fields stay Nothing when the registry has none; rows 1
    ''' and up are per-font links in sorted name order.
    ''' </summary>
    Private EUDC_Link()() As String

    Private AppRoamPath As String

    ' 引数チェックを省く試験用の切替え（通常はFalse）
    Private Const TEST_MODE As Boolean = False

#End Region '"Fieldsフィールド宣言"


#Region "測定用"

    'macroのdh（16進数の桁数区分チェック1桁区切り）を行います。
    Private Function dh(ByVal i As Integer) As Char
        ' Maps 0 to 15 to one uppercase hex digit, e.g. 11 gives "B"; anything above 15 gives "x".
        ' A negative value takes the first character of its text, so -3 gives "-".
        Select Case i
            Case Is < 10
                Return CChar(i.ToString)
            Case 10
                Return "A"c
            Case 11
                Return "B"c
            Case 12
                Return "C"c
            Case 13
                Return "D"c
            Case 14
                Return "E"c
            Case 15
                Return "F"c
            Case Else
                Return "x"c
        End Select
    End Function

    'Code変換部
    Public Sub CodeConverter(ByVal TXT As String, ByRef OUT As String)
        ' Produces the Shift JIS bytes of TXT as hex without separators (e.g. "あ" gives "82A0"),
        ' or "-" when the text cannot be expressed in Shift JIS.
        Dim sjisEnc As Encoding
        Dim b() As Byte
        Dim strC As String
        Dim PRN As String

        Dim codepage As Integer

        '文字コードセット(932='Shift JIS'/50221='iso-2022-jp')
        codepage = 932

        '日本語（Shift JIS）
        sjisEnc = System.Text.Encoding.GetEncoding(codepage)

        '文字列をバイト配列に変換 or 「63」Vbstr("?") 
        b = sjisEnc.GetBytes("?")  '- まず置換(63)文字の型を確認
        ' strC is the hex of the encoder's replacement "?" byte, used below to detect characters
        ' that Shift JIS could not encode.
        strC = BitConverter.ToString(b)
        b = sjisEnc.GetBytes(TXT)

        PRN = ""
        Try
            PRN = BitConverter.ToString(b)
        Catch ex As Exception
            PRN = strC
        End Try

        ' Text whose code point needs more than four hex digits (a surrogate pair) is treated as
        ' unencodable, forcing the "-" result below.
        If codepage = 932 Then
            Dim S As String = ""
            Call GetUnicode(TXT, S, "")
            If S.Length > 4 Then PRN = strC
        End If
        ' A literal "?" input legitimately encodes to the same bytes as the replacement, so it is
        ' the one case kept as a real result.
        If PRN = strC AndAlso TXT <> "?" Then
            PRN = "-"
        End If

        If (PRN <> "-") Then
            If PRN.Contains("-") Then
                PRN = PRN.Replace("-", "")
            End If
        End If
        OUT = PRN

    End Sub

    '{U+HHHH}の取得と先頭"0"の有無調整
    Public Sub GetUnicode(ByVal t As String, ByRef h As String, ByRef d As String)
        ' Empty input or input longer than four characters is replaced with a space, so such calls
        ' return "0020" and "32".
        If t.Length = 0 Or t.Length > 4 Then t = " "
        If t.Length = 1 Then
            ' A single UTF-16 character yields its code unit as hex, left-padded to four digits,
            ' e.g. "A" gives "0041" and d "65".
            h = Hex(AscW(t))
            Select Case h.Length
                Case Is <= 4
                    h = h.PadLeft(4, "0")
                Case 5 To 6
                    h = h.PadLeft(6, "0")
                Case 7 To 8
                    h = h.PadLeft(8, "0")
            End Select
            d = CInt("&H" & h).ToString
        Else
            ' With two or more characters, only the first two are read and are assumed to be a
            ' high and a low surrogate.
            Dim aC1 As Integer = AscW(t.Substring(0, 1)) 'サロゲートペア上位（上位が先に来る）
            Dim aC2 As Integer = AscW(t.Substring(1, 1)) 'サロゲートペア下位

            '漢字を拡張領域以降で条件分岐をする（サロゲートペアで漢字１文字化）
            Dim sur1 As Globalization.StringInfo
            sur1 = New Globalization.StringInfo(t)

            t = sur1.SubstringByTextElements(0)

            Dim Ha1 As String = Hex(aC1)
            Dim Ha2 As String = Hex(aC2)
            Select Case Ha1.Length
                Case Is <= 4
                    Ha1 = Ha1.PadLeft(4, "0")
                Case 5 To 6
                    Ha1 = Ha1.PadLeft(6, "0")
                Case 7 To 8
                    Ha1 = Ha1.PadLeft(8, "0")
            End Select
            Select Case Ha2.Length
                Case Is <= 4
                    Ha2 = Ha2.PadLeft(4, "0")
                Case 5 To 6
                    Ha2 = Ha2.PadLeft(6, "0")
                Case 7 To 8
                    Ha2 = Ha2.PadLeft(8, "0")
            End Select

            ' Standard surrogate decoding: (high - D800) * 1024 + (low - DC00) + 10000. For D842
            ' DF9F: 66 * 1024 + 927 + 65536 = 134047, so h is "20B9F" (not padded) and d is
            ' "134047".
            Dim num1 As Integer = CInt("&H" & Ha1) - &HD800
            Dim num2 As Integer = CInt("&H" & Ha2) - &HDC00
            Dim num As Integer = num1 * 1024 + num2 + 65536

            h = Hex(num)
            d = CInt("&H" & h).ToString
        End If
    End Sub

    'Unicode値からサロゲートペアUnicode値を元にして変換する
    Public Sub MakeUniChar(ByVal U_code As String, ByRef s As String, ByRef sw As Boolean)
        ' Converts a hex code point string into a one- or two-character string in s. sw reports
        ' success; on failure a message is shown and s is left unchanged.
        Dim Uc As Integer = U_code.Length
        Select Case Uc
            ' Short codes are padded to four digits, so "41" becomes "0041" and takes the
            ' single-character path. Five-digit codes pass through unchecked.
            Case Is < 4
                U_code = U_code.PadLeft(4, "0")
            Case 6
                ' This is a string comparison, which matches the numeric order only for six
                ' uppercase hex digits.
                If U_code > "10FFFF" Then
                    MessageBox.Show("Unicodeのコード範囲を超えています" & vbCrLf & vbCrLf & U_code, "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    sw = False
                    Exit Sub
                End If
            Case Is > 6
                MessageBox.Show("Unicodeのコード範囲を超えています" & vbCrLf & vbCrLf & U_code, "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                sw = False
                Exit Sub
        End Select

        Dim A As Integer = 0, B As Integer = 0, C As Integer = 0
        If U_code.Length = 4 Then
            Try
                ' Four-digit codes become one UTF-16 character directly.
                s = ChrW(CInt("&H" & U_code))
            Catch ex As Exception
                MessageBox.Show("指定された文字は存在しません" & vbCrLf & vbCrLf & U_code, "文字コードエラー")
                sw = False
                Exit Sub
            End Try
        Else
            Try
                ' Standard surrogate encoding. For "20B9F": A = 68511, high = 66 + D800 = D842,
                ' low = 927 + DC00 = DF9F.
                A = CInt("&H" & U_code)
                A = A - &H10000
                B = A \ &H400 + &HD800
                C = A Mod &H400 + &HDC00
                s = ChrW(B) & ChrW(C)
            Catch ex As Exception
                MessageBox.Show("指定された文字は存在しません" & vbCrLf & vbCrLf & U_code, "文字コードエラー")
                sw = False
                Exit Sub
            End Try
        End If
        sw = True

    End Sub

    '■現在、外字に登録されているフォント情報を取得
    Private Sub GetEUDC_Linkage()

        ' A system code page other than 932 makes the Shift JIS display unavailable, so Unicode is
        ' forced on.
        If Settings.DefaultCodePage() <> "932" Then
            RadioButton_Unicode.Checked = True
            RadioButton_ShiftJIS.Enabled = False
        End If

        ' Without the EUDC registry key the app cannot work; Application.Exit only asks the
        ' message loop to close, so the rest of this method still runs.
        If Settings.regkeyExistEUDC() = False Then
            MessageBox.Show("システムの外字レジストリが認識できません。" & vbCrLf & _
                            "現状では当アプリを利用できません。" & vbCrLf & vbCrLf & _
                            "少なくとも一度は「外字エディタ」を起動してください。" & vbCrLf & _
                            "それでも駄目な場合は「外字エディタ」で処理してください。" & vbCrLf & vbCrLf & _
                            "当アプリはここで終了します。", "当アプリは利用不可です。", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Application.Exit()
        End If

        '●現在登録されているリンク情報を取得
        Dim ret As Boolean
        Dim efp As FontFamily
        '■EUDCリンク対象
        Dim EudcPath() As String = {}
        Dim EudcFont() As String = {}
        ' Fills paired arrays of link names and file paths; sorting by name with the paired
        ' overload keeps each path next to its name.
        Settings.LoadFromRegistryEUDC_ALL(EudcPath, EudcFont)
        'リンク対象を並び変える
        Array.Sort(Of String, String)(EudcPath, EudcFont)

        '■システムインストール済みフォント
        Dim Fonts() As String = {}
        Dim efcuString As Drawing.Text.InstalledFontCollection = New Drawing.Text.InstalledFontCollection
        Dim fms() As FontFamily = efcuString.Families
        Dim num As Integer = 0
        For Each efp In fms
            ' Collects the names of all installed font families so unlinked fonts can be listed
            ' and link targets checked.
            ReDim Preserve Fonts(num)
            Fonts(num) = efp.Name
            num += 1
        Next

        Dim r As Integer
        Dim c As Integer
        Dim sw As Boolean = False
        Dim IndicatorMark As String = ""

        Dim Fc As Integer = 0
        '■EUDCリンク情報を取得
        ReDim EUDC_Link(0)
        ReDim EUDC_Link(0)(2)
        If EudcPath.Length > 0 Then
            For r = 0 To EudcPath.Length - 1
                ' Marks for the default entry: ★ file exists, ☆ file missing.
                If EudcPath(r) = "SystemDefaultEUDCFont" Then
                    If System.IO.File.Exists(EudcFont(r)) = True Then
                        IndicatorMark = "★"
                    Else
                        IndicatorMark = "☆"
                    End If
                    Label_SystemDefaultEUDCFont.Text = EudcFont(r)
                    EUDC_Link(0)(0) = EudcPath(r)
                    EUDC_Link(0)(1) = EudcFont(r)
                    EUDC_Link(0)(2) = IndicatorMark
                Else
                    ' Marks for per-font links: ● file exists, ▲ file missing. △ then overrides
                    ' either one when the named font is not installed.
                    If System.IO.File.Exists(EudcFont(r)) = True Then
                        IndicatorMark = "●"
                    Else
                        IndicatorMark = "▲"
                    End If
                    sw = False
                    For Each efp In fms
                        If EudcPath(r) = efp.Name Then
                            sw = True
                            Exit For
                        End If
                    Next
                    If sw = False Then
                        IndicatorMark = "△"
                    End If
                    Fc += 1
                    ' Each per-font link is appended after row 0, growing the jagged array one row
                    ' at a time.
                    ReDim Preserve EUDC_Link(Fc)
                    ReDim Preserve EUDC_Link(Fc)(2)
                    EUDC_Link(Fc)(0) = EudcPath(r)
                    EUDC_Link(Fc)(1) = EudcFont(r)
                    EUDC_Link(Fc)(2) = IndicatorMark
                End If
            Next r
        End If

        '-------------------------------
        ' DataGridViewのフォント名の解除
        '-------------------------------
        DataGridViewEx1.Columns.Clear()

        If dtSet1 Is Nothing Then
        Else
            ' A fresh DataSet and table are built each time, so the grid never mixes rows from an
            ' earlier scan.
            dtSet1 = Nothing
        End If

        dtSet1 = New DataSet()

        dtTbl1 = dtSet1.Tables.Add("Relations")

        '---------- メモリテーブルのレコードを全て削除
        dtTbl1.Rows.Clear()

        '---------- メモリテーブルの列をすべて削除
        dtTbl1.Columns.Clear()

        '---------- メモリテーブルの列を追加
        dtTbl1.Columns.Add(New DataColumn("フォント名", GetType(String)))
        dtTbl1.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl1.Columns.Add(New DataColumn("印", GetType(String)))
        dtTbl1.Columns.Add(New DataColumn("EudcPath", GetType(String)))


        'フォント名が登録されていないリンクレコードと表示する
        If Fonts.Length > 0 Then
            ret = False
            For r = 0 To Fonts.Length - 1
                ret = False
                For c = 0 To EUDC_Link.Length - 1
                    If Fonts(r) = EUDC_Link(c)(0) Then
                        ret = True
                        Exit For
                    End If
                Next
                If ret = False Then
                    dtRow1 = dtTbl1.NewRow
                    dtRow1(0) = Fonts(r)
                    dtRow1(1) = "未登録"
                    dtRow1(2) = "○"
                    dtRow1(3) = ""
                    dtTbl1.Rows.Add(dtRow1)
                End If
            Next
        End If

        If EUDC_Link.Length > 0 Then
            ' Then adds each per-font link, showing the file name without extension and keeping
            ' the full path in the hidden column 3. Row 0 is skipped because it shows in its own
            ' label.
            For r = 1 To EUDC_Link.Length - 1
                dtRow1 = dtTbl1.NewRow
                Dim filename As String = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(r)(1))
                dtRow1(0) = EUDC_Link(r)(0)
                dtRow1(1) = filename
                dtRow1(2) = EUDC_Link(r)(2)
                dtRow1(3) = EUDC_Link(r)(1)
                dtTbl1.Rows.Add(dtRow1)
            Next
        End If

        Try
            ' The view sorts by file name, so unregistered fonts cluster under the "未登録" text.
            dtView1 = New DataView(dtSet1.Tables("Relations"), "", "外字ファイル名", DataViewRowState.CurrentRows)

            DataGridViewEx1.DataSource = dtView1

        Catch e As Exception
            MessageBox.Show(e.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Thread.CurrentThread.Abort()
        End Try

        DataGridViewEx1.Columns("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridViewEx1.Columns("印").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        DataGridViewEx1.Columns(2).FillWeight = 15
        DataGridViewEx1.Columns(2).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' Column 3 holds the full file path; it is kept for lookups but not shown.
        DataGridViewEx1.Columns(3).Visible = False


        DataGridViewExEUDC.Columns.Clear()

        If dtSet3 Is Nothing Then
        Else
            dtSet3 = Nothing
        End If
        dtSet3 = New DataSet()
        dtTbl3 = dtSet3.Tables.Add("EUDC")
        '---------- メモリテーブルのレコードを全て削除
        dtTbl3.Rows.Clear()
        '---------- メモリテーブルの列をすべて削除
        dtTbl3.Columns.Clear()
        '---------- メモリテーブルの列を追加
        dtTbl3.Columns.Add(New DataColumn("印", GetType(String)))
        dtTbl3.Columns.Add(New DataColumn("外字ファイル名", GetType(String)))
        dtTbl3.Columns.Add(New DataColumn("EudcPath", GetType(String)))

        Dim sw3 As Boolean = False

        ' Builds the list of distinct existing gaiji files: the default file first (★) if it
        ' exists, then each ● link.
        If EUDC_Link.Length > 0 Then
            If System.IO.File.Exists(EUDC_Link(0)(1)) = True Then
                dtRow3 = dtTbl3.NewRow
                dtRow3(0) = "★"
                dtRow3(1) = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(0)(1))
                dtRow3(2) = EUDC_Link(0)(1)
                dtTbl3.Rows.Add(dtRow3)
            End If
            For r = 1 To EUDC_Link.Length - 1
                ' A ● link is skipped when an earlier ● or ★ row already used the same path, so
                ' each file appears once. Paths that differ only in case count as different.
                If EUDC_Link(r)(2) = "●" Then
                    sw3 = False
                    For c = 0 To (r - 1)
                        If EUDC_Link(c)(1) = EUDC_Link(r)(1) AndAlso (EUDC_Link(c)(2) = "●" OrElse EUDC_Link(c)(2) = "★") Then
                            sw3 = True
                            Exit For
                        End If
                    Next
                    If sw3 = False Then
                        dtRow3 = dtTbl3.NewRow
                        dtRow3(0) = "●"
                        dtRow3(1) = System.IO.Path.GetFileNameWithoutExtension(EUDC_Link(r)(1))
                        dtRow3(2) = EUDC_Link(r)(1)
                        dtTbl3.Rows.Add(dtRow3)
                    End If
                End If
            Next
        End If
        ' An empty list means no usable gaiji file exists, which GaijiFilesNothingProc handles.
        If dtTbl3.Rows.Count = 0 Then
            GaijiFilesNothingProc()
        End If

        Try
            ' As with the first grid, rows are shown sorted by file name, so the ★ row is not
            ' necessarily first on screen.
            dtView3 = New DataView(dtSet3.Tables("EUDC"), "", "外字ファイル名", DataViewRowState.CurrentRows)
            DataGridViewExEUDC.DataSource = dtView3

        Catch e As Exception
            MessageBox.Show(e.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Thread.CurrentThread.Abort()
        End Try

        DataGridViewExEUDC.Columns(0).FillWeight = 20
        DataGridViewExEUDC.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewExEUDC.Columns("印").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewExEUDC.Columns("外字ファイル名").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Column 2 holds the full path and is hidden.
        DataGridViewExEUDC.Columns(2).Visible = False

    End Sub

    Private Sub Get_FontsTTE()
        ' Decides whether the default EUDC file from Label_SystemDefaultEUDCFont exists as a .TTE
        ' file under the Fonts folder, and updates the labels and DefaultEudcFileName to match.
        Dim isDefaultEudcFileExists As Boolean = False
        'システムフォントフォルダの場所を取得する
        Dim sysDir As String = _
         System.Environment.GetFolderPath( _
             System.Environment.SpecialFolder.Fonts)
        'SearchOption.AllDirectories に設定して、サブフォルダを検索する
        Dim tteFiles As String() = System.IO.Directory.GetFiles( _
            sysDir, "*.TTE", System.IO.SearchOption.AllDirectories)
        Dim efp As String
        For Each efp In tteFiles
            Dim file As String = System.IO.Path.GetFileNameWithoutExtension(efp)
            ' The whole path is compared without regard to case, so a default EUDC file stored
            ' outside the Fonts folder counts as absent here.
            If Label_SystemDefaultEUDCFont.Text.ToLower = efp.ToLower Then isDefaultEudcFileExists = True
        Next efp

        Dim WK_AllForeignChar As String = Label_SystemDefaultEUDCFont.Text
        ' The default file path is passed to DirectoryVisualizer and then used as the tooltip of
        ' both labels.
        DirectoryVisualizer(WK_AllForeignChar)
        ToolTip1.SetToolTip(Me.Label_IndicatorALL, WK_AllForeignChar)
        ToolTip1.SetToolTip(Me.Label_ALLFileName, WK_AllForeignChar)

        If isDefaultEudcFileExists = True Then
            Label_systemEUDC_NoExist.Visible = False
            Label_IndicatorALL.Text = "★ 「すべてのフォントにリンクする」 が有効です"
            Label_ALLFileName.Text = System.IO.Path.GetFileNameWithoutExtension(Label_SystemDefaultEUDCFont.Text)
            DefaultEudcFileName = Label_ALLFileName.Text
        Else
            Label_systemEUDC_NoExist.Visible = True
            Label_IndicatorALL.Text = "☆ 「すべてのフォントにリンクする」 は無効です"
            Label_ALLFileName.Text = ""
            DefaultEudcFileName = ""
        End If

    End Sub

    ''' <summary>
    ''' Both ON buttons share this handler; Refresh repaints the form right after the call.
    ''' </summary>
    Private Sub Button_EudcONs_Click(sender As System.Object, e As System.EventArgs) Handles Button_EudcON1.Click, Button_EudcON3.Click
        EUDC_Reset.Enabled() : Refresh()
    End Sub

    Private Sub Button_EudcOFFs_Click(sender As System.Object, e As System.EventArgs) Handles Button_EudcOFF1.Click, Button_EudcOFF3.Click
        EUDC_Reset.Disabled() : Refresh()
    End Sub

    ''' <summary>
    ''' Pressing either reset button calls Disabled, and releasing it (MouseUp below) calls Enabled,
    ''' so Disabled stays in effect only while the button is held.
    ''' </summary>
    Private Sub Button_EudcResetS_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button_EudcReset1.MouseDown, Button_EudcReset3.MouseDown
        EUDC_Reset.Disabled() : Refresh()
    End Sub

    Private Sub Button_EudcResetS_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Button_EudcReset1.MouseUp, Button_EudcReset3.MouseUp
        EUDC_Reset.Enabled() : Refresh()
    End Sub


#End Region '"測定用"

End Class
