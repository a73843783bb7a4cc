''' <summary>
''' The font↔EUDC-file links of the links tab: the grid's events, add, replace and remove, and the
''' dump to Notepad. Shared with 004_GaijiSupporter, whose Form1 links this file.
''' </summary>
Partial Public Class Form1

#Region "EUDC 登録リンク"

    'リンク状況のメモ帳への貼り付け
    Private Sub Button_LinkMEMO_Click(sender As System.Object, e As System.EventArgs) Handles Button_LinkMEMO.Click
        ' Clone copies only the outer array, so the rows are still shared with EUDC_Link and must
        ' not be changed here.
        Dim EUDC_Link2 As String()() = EUDC_Link.Clone
        '-------------------------------------------------------------
        Dim notep As Process
        Dim np() As Process
        '-------------------------------------------------------------
        ' メモ帳の準備
        Dim StrTitle1 = "# 外字サポーター" & vbNewLine _
        & "#　表示用フォントと外字ファイルとのリンク状況（レジストリ内容より展開）" & vbNewLine _
        & "#" & vbNewLine _
        & "#　－　凡例　－　（各３行）" & vbNewLine _
        & "#" & vbNewLine _
        & "# フォント名（★以外・昇順）" & vbNewLine _
        & "# 印" & vbTab _
        & "# 外字ファイル名" & vbNewLine _
        & "# 外字ファイルの場所（パス）" & vbNewLine
        ' メモ帳準備・部品の組立て
        For i = 0 To EUDC_Link2.Length - 1
            ' Each link is printed in the three-line form of the legend: font name, then mark TAB
            ' file name without extension, then full path.
            StrTitle1 &= vbNewLine & vbNewLine _
            & EUDC_Link2(i)(0) & vbNewLine _
            & EUDC_Link2(i)(2) & vbTab _
            & IO.Path.GetFileNameWithoutExtension(EUDC_Link2(i)(1)) & vbNewLine _
            & EUDC_Link2(i)(1)
        Next
        StrTitle1 &= vbNewLine & vbNewLine & vbNewLine & "# 表示用フォントと外字ファイルとのリンクは、以上 " & EUDC_Link2.Length.ToString & " 件です。"
        '---------------------------------------------------------------------------------------
        ' Clipboardに入れる
        Clipboard.SetText(StrTitle1)
        ' メモ帳起動
        notep = System.Diagnostics.Process.Start("notepad.exe")
        '-------------------------------------------------------------
        ' メモ帳まで待つ
        Dim b As Boolean = False
        ' Both waits end after 5 seconds at the latest (under Mono, Responding is never True).
        ' The first ends as soon as any process named notepad exists, including one started earlier.
        Dim WaitLimit As Date = Now.AddSeconds(5)
        Do
            'メモ帳プロセスの起動を確認したらループを抜ける
            If System.Diagnostics.Process.GetProcessesByName("notepad").Length > 0 Then
                b = True
            End If
        Loop Until b Or Now > WaitLimit
        '-------------------------------------------------------------
        ' メモ帳の参照
        np = System.Diagnostics.Process.GetProcessesByName("notepad")
        ' 複数の「notepad.exe」起動の「notepad.exe」メモ帳
        Dim PN As Integer
        ' The loop always exits at i = 0, so PN is always 0 and the first process that
        ' GetProcessesByName returns is used.
        If np.Length > 0 Then
            PN = 0
            For i = 0 To np.Length - 1 '('一旦全部読み出し)
                'ループを抜ける
                PN = i
                Exit For
            Next
            'notepad.exeメモ帳のプロセスの対象を指定する
            notep = np(PN) '←目的のプロセスで置き換え。
            'メモ帳が起動したらループを抜ける
            b = False
            ' Waits until the chosen process answers messages, or the time limit. After a 500 ms
            ' pause, Ctrl+V goes to whichever window has focus at that moment.
            Do
                If notep.Responding Then
                    b = True
                End If
            Loop Until b Or Now > WaitLimit
            '-------------------------------------------------------------
            'ここまで、メモ帳処理の準備
            System.Threading.Thread.Sleep(500) '.5sec
            'メモ帳に直接、文字列”貼り付け”
            System.Windows.Forms.SendKeys.Send("^V")
        End If
        ' Only the Process object is released; Notepad keeps running.
        notep.Dispose()
    End Sub

    '■　データグリッド　イベント

    Private Sub DataGridViewEx1_MouseEnter(sender As Object, e As System.EventArgs) Handles DataGridViewEx1.MouseEnter
        DataGridViewEx1.Select()
    End Sub

    Private Sub DataGridViewEx1_MouseLeave(sender As Object, e As System.EventArgs) Handles DataGridViewEx1.MouseLeave
        ' Add and Replace are never enabled together, because CurrentCellChanged sets them as
        ' opposites. Focus goes to whichever one applies to the current row.
        If ButtonEUDCfontADD.Enabled = True Then
            ButtonEUDCfontADD.Select()
        Else
            ButtonEUDCfontReplace.Select()
        End If
    End Sub

    '■OK
    Private Sub DataGridViewEx1_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx1.CellMouseEnter
        ' Grid events are ignored until Initialized is set.
        If Initialized = False Then Exit Sub
        Dim dgv As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim c As Integer = e.ColumnIndex
        Dim r As Integer = e.RowIndex
        ' Header cells report index -1 and have no row to style.
        If c < 0 Or r < 0 Then Exit Sub
        dgv.Rows(r).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)
        Dim WK_AllForeignChar As String = dgv.Item(3, r).Value.ToString
        ' An empty path means an unlinked font, so nothing is shown for it.
        If WK_AllForeignChar <> "" Then DirectoryVisualizer(WK_AllForeignChar)
        dgv.Item(c, r).ToolTipText = dgv.Item(0, r).Value.ToString & "　⇐　" & dgv.Item(1, r).Value.ToString & "　|　" & dgv.Item(2, r).Value.ToString & "　" & vbCrLf & vbCrLf & WK_AllForeignChar
        ' The tooltip text is always built, then cleared when hints are off.
        If CheckBoxHINT2.Checked = False Then
            dgv.Item(c, r).ToolTipText = ""
        End If
    End Sub

    '■OK
    Private Sub DataGridViewEx1_CellMouseLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx1.CellMouseLeave
        If Initialized = False Then Exit Sub
        Dim dgv As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim c As Integer = e.ColumnIndex
        Dim r As Integer = e.RowIndex
        If c < 0 Or r < 0 Then Exit Sub
        dgv.Rows(r).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub

    '●行単位のカレントセル制御
    Private Sub DataGridViewEx1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx1.CurrentCellChanged
        Dim dgv As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        If dgv.CurrentCell Is Nothing Then Exit Sub
        Dim r4 As Integer = dgv.CurrentCell.RowIndex

        ' An empty path selects Add. Any path selects Replace and Remove.
        If dgv.Item(3, r4).Value = "" Then
            ButtonEUDCfontADD.Enabled = True
            ButtonEUDCfontReplace.Enabled = False
            ButtonEUDCfontRemove.Enabled = False
        Else
            ButtonEUDCfontADD.Enabled = False
            ButtonEUDCfontReplace.Enabled = True
            ButtonEUDCfontRemove.Enabled = True
        End If

    End Sub

    '■EUDCフォントが指定できるかをチェックし、選択されているセルを追加または変更へ渡す
    Private Sub DataGridViewEx1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx1.CellDoubleClick

        Dim dgv As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        If dgv.CurrentCell Is Nothing Then Exit Sub
        ' Works on the current cell's row rather than e.RowIndex. A double-click on a header
        ' therefore acts on the row already selected.
        Dim r4 As Integer = dgv.CurrentCell.RowIndex

        If dgv.Item(3, r4).Value = "" Then
            EUDC_regist(dgv.Item(0, r4).Value)
        Else
            Select Case MessageBox.Show("このフォントには外字ファイルとのリンクが登録されています。" & vbCrLf & vbCrLf & _
                                        "　このリンクを【解除】しますか？" & vbCrLf & vbCrLf & _
                                        "はい　 → このリンクを解除する" & vbCrLf & _
                                        "いいえ → リンクの変更（外字ファイルの選択）へ進む", "処理の確認", _
                                    MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.Yes
                    EUDC_remove(dgv.Item(0, r4).Value)
                Case Windows.Forms.DialogResult.No
                    EUDC_replace(dgv.Item(0, r4).Value)
                Case Windows.Forms.DialogResult.Cancel
                    MessageBox.Show("解除はキャンセルされました。", "処理不成立", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select

        End If
    End Sub

    Private Sub ButtonEUDCfontADD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEUDCfontADD.Click
        Dim dgv As System.Windows.Forms.DataGridView = DataGridViewEx1
        If dgv.CurrentCell Is Nothing Then Exit Sub
        Dim r4 As Integer = dgv.CurrentCell.RowIndex
        EUDC_regist(dgv.Item(0, r4).Value)
    End Sub

    Private Sub ButtonEUDCfontReplace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEUDCfontReplace.Click
        Dim dgv As System.Windows.Forms.DataGridView = DataGridViewEx1
        If dgv.CurrentCell Is Nothing Then Exit Sub
        Dim r4 As Integer = dgv.CurrentCell.RowIndex
        EUDC_replace(dgv(0, r4).Value)
    End Sub

    Private Sub ButtonEUDCfontRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonEUDCfontRemove.Click
        Dim dgv As System.Windows.Forms.DataGridView = DataGridViewEx1
        If dgv.CurrentCell Is Nothing Then Exit Sub
        Dim r4 As Integer = dgv.CurrentCell.RowIndex
        EUDC_remove(dgv.Item(0, r4).Value)
    End Sub

    '■EUDCリンクの追加
    Private Sub EUDC_regist(ByVal FontName As String)

        ' Runs before the dialog so the check takes place before any link is written.
        CheckEUDCeditWorking()

        Dim ofd As New OpenFileDialog
        'Title デフォルトでは "ファイルを開く" になっている
        'InitialDirectory 初期表示するフォルダを指定する デフォルトでは "My Documents" フォルダが選択される
        'FileName デフォルトで選択状態で表示しておきたいファイル名
        ofd.FileName = ""
        ofd.InitialDirectory = defaultEudcFolder
        ofd.Filter = "TTEファイル (*.TTE;*.tte)|*.TTE;*.tte"
        ofd.FilterIndex = 1
        ofd.Title = "リンクの登録　[ " & FontName & " ] フォントにリンクする外字ファイルを選択"
        ofd.RestoreDirectory = True
        ' The dialog returns only an existing file, so the registry never gets a path that did not
        ' exist at selection time.
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        'ダイアログを表示する
        '[OK] → DialogResult.OK
        '[キャンセル] → DialogResult.Cancel
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Eudc As String = ofd.FileName
            ' The registry write is placed between Disabled and Enabled. The grids are rebuilt
            ' only after Enabled, so they show the new state.
            EUDC_Reset.Disabled()
            Settings.SaveToRegistryEUDC(FontName, Eudc) '追加

            EUDC_Reset.Enabled()
            GetEUDC_Linkage() : DGVEx_PUA.Refresh()
            MessageBox.Show("リンクの登録が完了しました。", "登録完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("リンクの登録はキャンセルされました。", "登録不成立", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    '■EUDCリンクの変更
    Private Sub EUDC_replace(ByVal FontName As String)

        '外字編集システムを起動している場合は終了させる
        CheckEUDCeditWorking()

        Dim ofd As New OpenFileDialog
        'Title デフォルトでは "ファイルを開く" になっている
        'InitialDirectory 初期表示するフォルダを指定する デフォルトでは "My Documents" フォルダが選択される
        'FileName デフォルトで選択状態で表示しておきたいファイル名
        ofd.FileName = ""
        ofd.InitialDirectory = defaultEudcFolder
        ofd.Filter = "TTEファイル (*.TTE;*.tte)|*.TTE;*.tte"
        ofd.FilterIndex = 1
        ofd.Title = "リンクの変更　[ " & FontName & " ] フォントにリンクする外字ファイルを選択"
        ofd.RestoreDirectory = True
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        'ダイアログを表示する
        '[OK] → DialogResult.OK
        '[キャンセル] → DialogResult.Cancel
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Eudc As String = ofd.FileName
            EUDC_Reset.Disabled()
            ' Uses the same call as registration. A font that already has a link gets its file
            ' path overwritten, not a second entry.
            Settings.SaveToRegistryEUDC(FontName, Eudc)

            EUDC_Reset.Enabled()
            GetEUDC_Linkage() : DGVEx_PUA.Refresh()
            MessageBox.Show("リンクの変更が完了しました。", "変更完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("リンクの変更はキャンセルされました。", "変更不成立", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    '■EUDCリンクの削除
    Private Sub EUDC_remove(ByVal FontName As String)

        '外字編集システムを起動している場合は終了させる
        CheckEUDCeditWorking()

        Dim res As DialogResult = MessageBox.Show("現在のリンクを解除しようとしています。" & vbCrLf & "本当によろしいですか？", _
                                                  "リンク解除の確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        ' Only an explicit OK continues. Cancel or closing the box leaves the registry untouched.
        If res = Windows.Forms.DialogResult.Cancel Then
            MessageBox.Show("リンクの解除はキャンセルされました。", "解除不成立", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        EUDC_Reset.Disabled()
        Settings.DeleteFromRegistryEUDC(FontName)

        EUDC_Reset.Enabled()
        ' Rebuilds both grids from the registry, so the removed font comes back as an unlinked ○
        ' row if it is installed.
        GetEUDC_Linkage() : DGVEx_PUA.Refresh()
        MessageBox.Show("リンクの解除が完了しました。", "解除完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

End Class
