' Shows the Private Use Area in a grid, lists installed fonts, and checks the end-user character
' editor so font links can be inspected. Form1_Load checks the command line, calls the linkage and
' font-list loaders, builds the PUA grid, fills ListBoxFonts, makes sure the per-user EUDC folder
' exists, and only then sets Initialized and calls ModeChange. CreatePUA_Unicode and
' CreatePUA_ShiftJIS each rebuild the shared dtSet2/dtTbl2/dtView2 table and rebind DGVEx_PUA,
' holding DgvMouseCursorPassing True while they do. CheckEUDCeditWorking blocks with repeated
' dialogs while any eudcedit process is running.
Imports System.Runtime.InteropServices
Imports System.IO
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Text
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ButtonLBLUP As System.Windows.Forms.Button
    Friend WithEvents DataGridViewEx1 As DataGridViewEx
    Friend WithEvents DGVEx_PUA As DataGridViewEx
    Friend WithEvents DataGridViewExEUDC As DataGridViewEx
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button_LinkMEMO As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ButtonRosettGaiji_ReInstall As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_SystemDefaultEUDCFont As System.Windows.Forms.Label
    Friend WithEvents Label_systemEUDC_NoExist As System.Windows.Forms.Label
    Friend WithEvents TimerBlink As System.Windows.Forms.Timer

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " 2019.11.10 Ver1.8.0.0 "

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Outside test mode, arguments(0) is the executable path, so the form runs only when at
        ' least one argument exists and the first is exactly "UniCharGaijiLink" (case-sensitive);
        ' otherwise it hides, closes and exits.
        If TEST_MODE = False Then

            Dim arguments() As String = Environment.GetCommandLineArgs()

            If arguments.Length = 1 Then
                MessageBox.Show("利用条件が満たされていません。" & vbCrLf & "当処理は利用できません。", "コマンドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Visible = False
                Me.Close()
                Me.Dispose()
                Application.Exit()
                Exit Sub
            End If

            Select Case arguments(1)
                Case "UniCharGaijiLink"
                Case Else
                    MessageBox.Show("利用条件が満たされていません。" & vbCrLf & "当処理は利用できません。", "コマンドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Visible = False
                    Me.Close()
                    Me.Dispose()
                    Application.Exit()
                    Exit Sub
            End Select

        End If

        ' Per-user roaming data path, ApplicationData\CompanyName\ProductName, built from the
        ' application's assembly attributes.
        AppRoamPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName & "\" & Application.ProductName)

        '外字リスト読込み
        GetEUDC_Linkage()
        Get_FontsTTE()
        CreatePUA_Unicode()

        ' KeyboardDelay runs 0 to 3, so this gives 250 to 1000 ms; with KeyboardSpeed 0 to 31,
        ' Timer2 runs from 400 ms down to CInt(400 - 367.0) = 33 ms.
        Timer1.Interval = (SystemInformation.KeyboardDelay + 1) * 250
        Timer2.Interval = CInt(400 - (SystemInformation.KeyboardSpeed * 11.8387))

        ' Replaces the grid font with the menu font's face at the grid's current size;
        ' frontLfontDGV then names that face for the list selection and LabelPUA.
        DGVEx_PUA.DefaultCellStyle.Font = New Drawing.Font(SystemInformation.MenuFont.Name, DGVEx_PUA.DefaultCellStyle.Font.Size, Drawing.FontStyle.Regular)
        Dim frontLfontDGV As Drawing.Font = DGVEx_PUA.DefaultCellStyle.Font

        'ﾌｫﾝﾄ一覧設定
        Dim installedFonts As InstalledFontCollection = New InstalledFontCollection()
        Dim f As FontFamily
        Dim fontFamilies() As FontFamily = installedFonts.Families
        For Each f In fontFamilies
            ' Only families that support a Regular style are listed, so LabelPUA and the grid can
            ' always be built in FontStyle.Regular from a listed name.
            If f.IsStyleAvailable(FontStyle.Regular) Then ListBoxFonts.Items.Add(f.Name)
        Next f

        ' Preselects the list entry whose name equals the grid font; if none matches,
        ' SelectedIndex stays unchanged.
        For ptr As Integer = 0 To ListBoxFonts.Items.Count - 1
            If ListBoxFonts.Items(ptr).ToString = frontLfontDGV.Name Then
                ListBoxFonts.SelectedIndex = ptr
                Exit For
            End If
        Next

        LabelPUA.Font = New Font(frontLfontDGV.Name, 80, FontStyle.Regular)
        frontLfontDGV.Dispose()

        '使用中のeudcフォルダを取得
        defaultEudcFolder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Microsoft\Windows\EUDC"
        ' The per-user EUDC folder under LocalApplicationData is created if it does not exist yet.
        If Directory.Exists(defaultEudcFolder) = False Then
            Directory.CreateDirectory(defaultEudcFolder)
        End If

        ' Set only after the grid and font list are built, so CreatePUA_ShiftJIS, which returns
        ' early while this is False, cannot run during loading.
        Initialized = True

        ModeChange()

    End Sub

    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown

        ' Scrolls the font list so the preselected font is the top visible entry; this waits for
        ' Shown because the list must be laid out first.
        ListBoxFonts.TopIndex = ListBoxFonts.SelectedIndex
        TimerBlink.Start()

        '使用説明
        MessageBox.Show("まず「フォントとのリンク」でリンク設定を確認してください。" & vbCrLf & _
                        "外字ファイルにリンク（紐付け）させるフォントを指定します。" & vbCrLf & _
                        vbCrLf & _
                        "設定を確認後、画面最上段で「一覧」タブに切り替えると" & vbCrLf & _
                        "外字の表示状況を確認できます。" & vbCrLf & _
                        vbCrLf & _
                        "　リンクが設定されているのに外字が表示されない場合は" & vbCrLf & _
                        "　最下段の「リセット」をお試しください。" & vbCrLf & _
                        vbCrLf & _
                        "確認が済んだら右上の赤い×印で終了してください。", _
                        "UniCharFinder 外字リンク・使い方", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' TimerBlink is started in Form1_Shown and stopped here so it does not tick while the form
        ' closes.
        TimerBlink.Stop()
        Visible = False

    End Sub

    ''' <summary>
    ''' Returns immediately when no eudcedit process exists; otherwise each pass of the loop brings
    ''' the editor forward and shows a modal dialog, repeating until the process is gone.
    ''' </summary>
    Private Sub CheckEUDCeditWorking()

        If EUDCexitCheck(False) = True Then
            MessageBox.Show("先に外字エディタを終了させてください。" & vbCrLf & _
                            "外字エディタの起動中は処理ができません。" & vbCrLf & _
                            vbCrLf & _
                            "起動中の外字エディタに切り替えます。", "外字エディタが起動中です", MessageBoxButtons.OK, MessageBoxIcon.Information)
            While EUDCexitCheck(True) = True
                MessageBox.Show("外字エディタが終了されるのを待っています。" & vbCrLf & _
                                vbCrLf & _
                                "終了させたらＯＫを押してください。", "外字エディタが起動中です", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End While
        End If

    End Sub

    ''' <summary>
    ''' Returns True when at least one process named eudcedit exists; with activate True, only the
    ''' first such process is restored and brought to the front, because the loop exits after one
    ''' pass.
    ''' </summary>
    Private Function EUDCexitCheck(ByVal activate As Boolean) As Boolean

        Dim EUDCeditPID() As Process = System.Diagnostics.Process.GetProcessesByName("eudcedit")

        EUDCexitCheck = False

        If EUDCeditPID.Length > 0 Then

            If activate = True Then

                For cntEUDC As Integer = 0 To EUDCeditPID.Length - 1

                    Dim d As Process = EUDCeditPID(cntEUDC)
                    AppActivate(d.Id)
                    SetForegroundWindow(d.MainWindowHandle)
                    ' 9 is the Win32 SW_RESTORE command, which un-minimizes the editor's main
                    ' window.
                    ShowWindow(d.MainWindowHandle, 9)
                    d.Dispose()
                    Exit For

                Next

            End If

            EUDCexitCheck = True

        End If

    End Function

    ''' <summary>
    ''' Keeps the two hint check boxes in step; setting the other box raises this handler once more,
    ''' but it then assigns an unchanged value, so the recursion stops after one extra call.
    ''' </summary>
    Private Sub CheckBoxHINTs_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxHINT2.CheckedChanged, _
                                                                                        CheckBoxHINT4.CheckedChanged

        Dim checkbox As CheckBox = CType(sender, CheckBox)
        Dim CBs() As CheckBox = {CheckBoxHINT2, CheckBoxHINT4}

        For cnt As Integer = 0 To CBs.Length - 1
            If CBs(cnt).Name <> checkbox.Name Then CBs(cnt).Checked = checkbox.Checked
        Next

        If checkbox.Checked = True Then
            ToolTip1.Active = True
        Else
            ToolTip1.Active = False
        End If

    End Sub

    ''' <summary>
    ''' LB.Tag must hold a path; the label text becomes the indented tree that DirectoryVisualizer
    ''' returns through its ByRef argument.
    ''' </summary>
    Private Sub FolderLabel_Visualize(LB As Label)

        Dim folderChar As String = LB.Tag.ToString
        ' A tag that names an existing file shows its folder.
        If IO.File.Exists(folderChar) Then folderChar = Path.GetDirectoryName(folderChar)      'カレントフォルダがファイル名の場合
        ' A case-insensitive match to the Fonts folder is replaced by the system's own spelling,
        ' so the label shows the canonical casing.
        If folderChar.ToLower = Environment.GetFolderPath(Environment.SpecialFolder.Fonts).ToLower Then folderChar = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        DirectoryVisualizer(folderChar)
        LB.Text = folderChar
        LB.Refresh()

    End Sub

    Private Sub DirectoryVisualizer(ByRef t As String)

        Dim charLine As String
        Dim indentChar As String = "　┗ "

        t = t.Replace(":\", " ━ ")
        t = t.Replace("\", vbCrLf & indentChar)

        Dim bufLength As Integer = t.Length
        Dim folderLineCount As Integer = 0
        Dim dirDepth As Integer = 0

        ' For Each walks the original string while t is reassigned, so dirDepth tracks the
        ' matching index in the growing t; it skips the folderLineCount spaces just inserted plus
        ' the current character.
        For Each Chara As Char In t
            charLine = CStr(Chara)
            If charLine = "┗" Then
                folderLineCount += 1
                t = t.Substring(0, dirDepth) & charLine.PadLeft(folderLineCount + 1, " "c) & t.Substring(dirDepth + 1, t.Length - dirDepth - 1)
                bufLength = t.Length
                dirDepth += folderLineCount
            End If
            dirDepth += 1
        Next

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' Tab 0 reloads the linkage list and moves to its first cell, which needs at least one
        ' row; Get_FontsTTE runs on every tab change.
        If TabControl1.SelectedIndex = 0 Then
            GetEUDC_Linkage()                                               'フォントの外字リストに変更があるかもしれないので再取得する
            DataGridViewEx1.CurrentCell = DataGridViewEx1.Item(0, 0)
        End If
        Get_FontsTTE()

        If TabControl1.SelectedIndex = 1 Then
            ' Tab 1 displays the font chosen in ListBoxFonts or, when CheckBoxMode is checked, in
            ' ComboBoxFonts; an empty combo goes to GaijiFilesNothingProc instead.
            If CheckBoxMode.Checked = False Then
                Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
            Else
                If ComboBoxFonts.Items.Count > 0 Then
                    Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
                Else
                    GaijiFilesNothingProc()
                End If
            End If
        End If

    End Sub

    Private Sub CreatePUA_Unicode()

        Dim uni As String
        Dim uniChar As String
        Dim row As DataGridViewColumn

        ' The current cell is cleared before the columns are removed, and the previous DataSet is
        ' dropped so each call starts from a fresh "PUA" table.
        DGVEx_PUA.CurrentCell = Nothing
        DGVEx_PUA.Columns.Clear()

        If dtSet2 Is Nothing Then
        Else
            dtSet2 = Nothing
        End If

        dtSet2 = New DataSet()

        dtTbl2 = dtSet2.Tables.Add("PUA")
        dtTbl2.Rows.Clear()
        dtTbl2.Columns.Clear()
        dtTbl2.Columns.Add(New DataColumn("ｺｰﾄﾞ", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("0", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("1", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("2", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("3", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("4", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("5", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("6", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("7", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("8", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("9", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("A", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("B", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("C", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("D", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("E", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("F", GetType(String)))

        ' U+E000 to U+F8FF is 6400 code points, so this makes 400 rows of 16; column 0 holds the
        ' row label, such as "U+E010", and columns 1 to 16 hold the characters from MakeUniChar.
        For rowCnt As Integer = &HE000 To &HF8FF Step 16

            dtRow2 = dtTbl2.NewRow()

            For colCnt As Integer = 0 To 15

                uni = Convert.ToString(rowCnt + colCnt, 16)                                 'ユニコード文字列変換
                If uni.Length < 4 Then uni = uni.PadLeft(4, "0"c)

                If colCnt = 0 Then dtRow2(0) = "U+" & uni.ToUpper

                uniChar = ""
                MakeUniChar(uni, uniChar, False)
                dtRow2(colCnt + 1) = uniChar
            Next

            dtTbl2.Rows.Add(dtRow2)

        Next

        ' Held True through the rebinding and repositioning below, then cleared, so other code
        ' reading it can tell the grid is being rebuilt.
        DgvMouseCursorPassing = True

        Try
            dtView2 = New DataView(dtSet2.Tables("PUA"), "", "", DataViewRowState.CurrentRows)
            DGVEx_PUA.DataSource = dtView2

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            System.Threading.Thread.CurrentThread.Abort()
        End Try

        ' The code column is hidden, and the row header shows a wider, left-aligned header cell
        ' instead.
        DGVEx_PUA.Columns(0).Visible = False
        DGVEx_PUA.RowHeadersWidth = 60
        DGVEx_PUA.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGVEx_PUA.RowTemplate.HeaderCell = New dgvRowHeaderCell                                           '新設
        DGVEx_PUA.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        DGVEx_PUA.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_PUA.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText                '選択域コピー時にヘッダー文字を含まない
        ' The loop variable holds columns despite its name; turning off sorting keeps the rows in
        ' code order.
        For Each row In DGVEx_PUA.Columns
            row.SortMode = DataGridViewColumnSortMode.NotSortable                                           'ｿｰﾄ不可とする
        Next

        ' Column 1 is used because setting CurrentCell to the hidden column 0 would throw.
        DGVEx_PUA.CurrentCell = DGVEx_PUA.Item(1, 0)

        DgvMouseCursorPassing = False

    End Sub

    ''' <summary>
    ''' Builds 10 × 12 = 120 rows of double-byte values from 0xF0xx to 0xF9xx, turning each value
    ''' into a character with Chr, which reads values above 255 through the system ANSI code page.
    ''' </summary>
    Private Sub CreatePUA_ShiftJIS()

        If Initialized = False Then Exit Sub

        Dim scode As String = ""
        Dim uniChar As String = ""
        Dim escape As String = ""
        Dim exclude As Boolean = False
        Dim row As DataGridViewColumn

        DGVEx_PUA.CurrentCell = Nothing
        DGVEx_PUA.Columns.Clear()

        If dtSet2 Is Nothing Then
        Else
            dtSet2 = Nothing
        End If

        dtSet2 = New DataSet()

        dtTbl2 = dtSet2.Tables.Add("PUA")
        dtTbl2.Rows.Clear()
        dtTbl2.Columns.Clear()
        dtTbl2.Columns.Add(New DataColumn("ｺｰﾄﾞ", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("0", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("1", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("2", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("3", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("4", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("5", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("6", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("7", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("8", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("9", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("A", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("B", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("C", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("D", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("E", GetType(String)))
        dtTbl2.Columns.Add(New DataColumn("F", GetType(String)))

        For plane_0_9 As Integer = 0 To 9

            For plane_4_F As Integer = 4 To 15

                dtRow2 = dtTbl2.NewRow()

                For c0_F As Integer = 0 To 15

                    scode = ""
                    escape = ""
                    uniChar = ""

                    exclude = False
                    ' Trail bytes 0x7F and 0xFD to 0xFF fall outside the Shift_JIS trail range, so
                    ' those cells stay empty: column F when plane_4_F is 7, and columns D to F
                    ' when it is F.
                    Select Case plane_4_F

                        Case &H7
                            If c0_F = &HF Then exclude = True

                        Case &HF
                            If c0_F >= &HD Then exclude = True

                    End Select

                    If exclude = False Then

                        scode = "F" & dh(plane_0_9) & dh(plane_4_F) & dh(c0_F)
                        ' 61440 is &HF000. Example: plane_0_9 = 0, plane_4_F = 4, c0_F = 0 gives
                        ' 61504 (0xF040), and the last cell, 9/15/12, gives 63996 (0xF9FC).
                        uniChar = Chr(61440 + plane_0_9 * 16 * 16 + plane_4_F * 16 + c0_F)

                    End If

                    ' Column 0 is never excluded, so every row label gets a full code.
                    If c0_F = 0 Then dtRow2(0) = "0x" & scode

                    dtRow2(c0_F + 1) = uniChar

                Next

                dtTbl2.Rows.Add(dtRow2)

            Next

        Next

        DgvMouseCursorPassing = True

        Try
            dtView2 = New DataView(dtSet2.Tables("PUA"), "", "", DataViewRowState.CurrentRows)
            DGVEx_PUA.DataSource = dtView2

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            System.Threading.Thread.CurrentThread.Abort()
        End Try

        DGVEx_PUA.Columns(0).Visible = False
        DGVEx_PUA.RowHeadersWidth = 60
        DGVEx_PUA.RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DGVEx_PUA.RowTemplate.HeaderCell = New dgvRowHeaderCell                                           '新設
        DGVEx_PUA.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        DGVEx_PUA.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DGVEx_PUA.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableWithoutHeaderText     '選択域コピー時にヘッダー文字を含まない
        For Each row In DGVEx_PUA.Columns
            row.SortMode = DataGridViewColumnSortMode.NotSortable                                           'ｿｰﾄ不可とする
        Next

        ' As in CreatePUA_Unicode, the first visible character cell becomes current before the
        ' passing flag is cleared.
        DGVEx_PUA.CurrentCell = DGVEx_PUA.Item(1, 0)

        DgvMouseCursorPassing = False

    End Sub

#End Region

End Class
