' Drives the grid's selection status and the start button for a download, extract and install run.
' Checkbox edits in the grid are committed at once, so each change recounts the editable, selected
' and PDF-bearing rows, sets the status label and sets the button's text and enabled state. On
' click, ReadyProc rebuilds the shared unique lists DfU, PfU and Pfn and the byte totals DszT and
' PszT, which the handler reads to size the job and check free space. The handler also reuses
' msgT2 from ChkCnt as its dialog text before calling MainLogic. Rows whose column 8 or 9 path
' contains UFAS_head trigger a warning; if accepted, they are dropped by a recount, or, when no
' other rows are selected, a browser is opened and the application exits.
Imports System.IO
Imports System.Threading.Thread
Imports System.Security.Cryptography
Imports Ionic.Zip
Imports System.Security.Permissions


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Ufas 関連 ここから
    ' Ufas 関連 ここまで
    ' ダウンロードの処理を調整するための独自項目

    Private Sub DataGridViewEx1_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx1.CurrentCellDirtyStateChanged
        ' Only edits in column 0, the checkbox, are committed straight away. A checkbox cell
        ' otherwise stays dirty until it leaves edit mode, so CellValueChanged, and with it the
        ' recount, would lag until focus moved.
        If DataGridViewEx1.CurrentCellAddress.X = 0 AndAlso _
            DataGridViewEx1.IsCurrentCellDirty Then
            ' チェックボックスのデータのコミット
            DataGridViewEx1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    Private Sub DataGridViewEx1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx1.CellValueChanged

        ' Every committed cell change recounts, so the label and button always match the current
        ' selection.
        ChkCnt()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------Ｓｕｂ・カウンタ項目のセットと表示
    Private Sub ChkCnt()
        Dim WK_Dgv As DataGridView = DataGridViewEx1
        Dim maxcnt As Integer
        Dim cnt As Integer = 0
        Dim cntstr, maxcntstr As String
        maxcnt = 0
        Dim pdfcntstr As String
        Dim pdfcnt As Integer = 0       ' pdfカウンタ
        Dim n, Xm As Integer
        Xm = WK_Dgv.Rows.Count - 1
        For n = 0 To Xm
            ' Read-only checkbox rows are left out of both the total and the selected counts.
            If WK_Dgv(0, n).ReadOnly = True Then
            Else
                maxcnt += 1
                If WK_Dgv(0, n).Value = True Then
                    cnt += 1
                    ' Column 9 holds the row's PDF path, and PDF rows are counted only when
                    ' CheckBoxPDF is on. For example, 5 editable rows, 3 checked and 2 of those
                    ' with a PDF path give maxcnt 5, cnt 3 and pdfcnt 2.
                    If CheckBoxPDF.Checked And WK_Dgv(9, n).Value <> "" Then
                        pdfcnt += 1
                    End If
                End If
            End If
        Next
        ' msgT1 and msgT2 are form-level and are read later by the click handler, so they are
        ' cleared on every recount to keep stale text out.
        msgT1 = "" : msgT2 = ""
        cntstr = cnt.ToString() : maxcntstr = maxcnt.ToString() : pdfcntstr = pdfcnt.ToString()
        ' The branches are checked in order: font rows with CheckBox1, then PDF-only, then
        ' work-folder-only processing, then nothing chosen.
        If CheckBox1.Checked = True Then
            If cnt = 0 Then      ' 対象件数がない場合
                msgT1 = " 未選択 "
                msgT2 = "（処理の対象にするフォントを選択してください）" & "　全 " & maxcntstr & " 件"
                LabelDispText.Text = msgT1 & "　" & msgT2
                ButtonStartDownload.Enabled = False   ' ダウンロードボタンを使用不可にする
            Else
                If pdfcnt = 0 Then
                    ' StrConv with Wide turns the count into full-width digits, so 12 is shown as
                    ' １２.
                    msgT1 = " " & "全 " & maxcntstr & " 件のうち、対象件数 " & "【 " & StrConv(cntstr, VbStrConv.Wide) & " 件 】"
                Else
                    msgT1 = " " & "全 " & maxcntstr & " 件のうち、対象件数 " & "【 " & StrConv(cntstr, VbStrConv.Wide) & " 件 】 " _
                        & "(pdf " & pdfcntstr & " 件)"
                End If
                ' Select Case True runs the first true case. Any of CheckBox2, 3 or 4 gives the
                ' combined text. CheckBox2 alone narrows it to download and extract, and CheckBox3
                ' or 4 without CheckBox2 narrows it to download and install.
                Select Case True
                    Case CheckBox2.Checked, CheckBox3.Checked, CheckBox4.Checked
                        msgT2 = " " & "ダウンロード　および　追加の処理を開始する" & " "
                        Select Case True
                            Case CheckBox2.Checked = True And (CheckBox3.Checked = False And CheckBox4.Checked = False)
                                msgT2 = " " & "ダウンロード　および　解凍処理を開始する" & " "
                            Case CheckBox2.Checked = False And (CheckBox3.Checked = True Or CheckBox4.Checked = True)
                                msgT2 = " " & "ダウンロード　と　インストールを開始する" & " "
                        End Select
                    Case Else
                        msgT2 = " " & "ダウンロードを開始する" & " "
                End Select
                ' Only msgT1 goes to the label here; msgT2 appears only on the button text built
                ' at the end.
                LabelDispText.Text = msgT1
                ButtonStartDownload.Enabled = True   ' ダウンロードボタンを使用可能にする
            End If
        ElseIf CheckBoxPDF.Checked Then
            If pdfcnt = 0 Then      ' 対象件数がない場合
                msgT1 = " 未選択 "
                msgT2 = "（ダウンロードするpdfの行を選択してください）　全 " & maxcntstr & " 件"
                LabelDispText.Text = msgT1 & "　" & msgT2
                ButtonStartDownload.Enabled = False   ' ダウンロードボタンを使用不可にする
            Else
                msgT1 = " " & "全 " & maxcntstr & " 件のうち、対象pdf件数 " & "【 " & StrConv(pdfcntstr, VbStrConv.Wide) & " 件 】"
                If CheckBox2.Checked Or CheckBox3.Checked Or CheckBox4.Checked Then
                    msgT2 = " " & "pdfのダウンロード および 追加の処理を開始する" & " "
                Else
                    msgT2 = " " & "pdfのダウンロードを開始する" & " "
                End If
                LabelDispText.Text = msgT1
                ButtonStartDownload.Enabled = True   ' ダウンロードボタンを使用可能にする
            End If
        ElseIf CheckBox2.Checked = True Or CheckBox3.Checked = True Or CheckBox4.Checked = True Then
            If UserWorkPath = "" Then
                msgT1 = " 作業用フォルダを指定してください "
                LabelDispText.Text = msgT1
                ButtonStartDownload.Enabled = False
            Else
                msgT1 = " 作業用フォルダにあるファイルを対象に "
                msgT2 = " " & "解凍　および　インストールを開始する" & " "
                Select Case True
                    Case CheckBox2.Checked = True And (CheckBox3.Checked = False And CheckBox4.Checked = False)
                        msgT2 = " " & "解凍処理を開始する" & " "
                    Case CheckBox2.Checked = False And (CheckBox3.Checked = True Or CheckBox4.Checked = True)
                        msgT2 = " " & "フォントのインストールを開始する" & " "
                End Select
                LabelDispText.Text = msgT1 & msgT2
                ButtonStartDownload.Enabled = True   ' ダウンロードボタンを使用可能にする
                ' Install mode still needs a selected row even when a folder is set. This check
                ' overrides the label and button state set just above.
                If CheckBox3.Checked AndAlso cnt = 0 Then
                    msgT1 = " 未選択 "
                    msgT2 = "（処理の対象にするフォントを選択してください）　全 " & maxcntstr & " 件"
                    LabelDispText.Text = msgT1 & "　" & msgT2
                    ButtonStartDownload.Enabled = False   ' ダウンロードボタンを使用不可にする
                End If
            End If
        Else
            msgT1 = " 処理を選択してください "
            LabelDispText.Text = msgT1
            ButtonStartDownload.Enabled = False   ' ダウンロードボタンを使用不可にする
        End If
        ' The button shows two lines, msgT1 then msgT2, joined with CR and LF, or a single line
        ' when either message is empty.
        If msgT2 <> "" Then
            If msgT1 = "" Then
                ButtonStartDownload.Text = msgT2
            Else
                ButtonStartDownload.Text = msgT1 & Chr(13) & Chr(10) & msgT2
            End If
        Else
            ButtonStartDownload.Text = msgT1
        End If
        Me.Refresh()
    End Sub
    '------------------------------------------------------------------------------------------------------------------------ボタンのクリック　入口(1)
    Private Sub ButtonStartDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStartDownload.Click
        Dim szMsg, szMsg1, msg2 As String : Dim result As DialogResult : Dim chkresult As DialogResult
        Dim UFAS1, UFAS2, UFASresult As Boolean
        UFAS1 = False : UFAS2 = False   ' Ufas項目のみなら1、他の種類も入っていればUFAS2 に True が入る
        ' The first pass counts every selected row, UFAS rows included. It reports whether UFAS
        ' rows and other rows are present and fills the lists and totals used below.
        ReadyProc(False, UFAS1, UFAS2)
        ' Ufas関連 ここから
        UFASresult = False : szMsg1 = ""        ' Ufasダイアログの応答結果
        ' When UFASsw is set, no warning is shown and UFAS rows stay in the totals from the first
        ' pass.
        If UFASsw = False Then
            If UFAS1 = True Then    ' ＵＦＡＳを含む処理で1である
                If UFAS2 = True Then
                    szMsg1 = My.Resources.UFASmsgWithOthers
                Else
                    szMsg1 = My.Resources.UFASmsgONLY
                End If
                ' The default button is No, so pressing Enter cancels.
                chkresult = MessageBox.Show(szMsg1, "制限事項に該当しました", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If chkresult = Windows.Forms.DialogResult.Yes Then UFASresult = True Else Exit Sub ' OKならtrue Noならば終了
            End If
        End If
        If UFASresult = True Then       ' Ufas制限事項で OK を選択
            If UFAS2 = True Then        ' OKの場合Ufas項目以外も存在する場合
                ' The recount skips UFAS rows and rebuilds the lists and totals. The literal ByRef
                ' arguments mean its UFAS results are thrown away.
                ReadyProc(True, False, False)      ' Ufas項目を除いて対象を集計し直す
            Else                        ' Ufas項目のみの場合は対象確認の後に該当の画面を開き処理を終わる
                ButtonStartDownload.Enabled = False
                ' Process.Start with a URL opens it in the default browser. Sleep then blocks the
                ' UI thread for 5 seconds before Activate brings the form back to the front.
                System.Diagnostics.Process.Start("http://" & UFAS_url)                  ' ブラウザのタブで該当の画面を開く
                Sleep(5000)
                Me.Activate()
                Me.Refresh()
                MessageBox.Show("手作業の対象サイトをブラウザに表示しました。" & vbCrLf & vbCrLf & "今回の当アプリの処理は以上です。" & vbCrLf & "当処理は終了します。", _
                                "処理終了", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' With only UFAS rows selected there is nothing left to download, so the form is
                ' closed and the application exits.
                Me.Close()          ' このアプリケーションを終了する
                Me.Dispose()
                ' Ufasの項目で対象ならば、手作業の方法の旨ダイアログをして終わり
                Application.Exit()
                Exit Sub
            End If
        End If

        ' msgtext1 is derived from the button's second line by turning the plain verb ending "する"
        ' into the polite sentence "します。" for the dialog.
        Dim msgtext1 As String
        Dim msg1 As String          ' ダイアログ用文字列
        ' クリックした段階で結果をいれる
        ' ボタン表示も入っているはず : ここでショートカットのためのテキスト整形
        ' 所定のフォントをダウンロードする
        szMsg = "" : msg2 = "" : msgtext1 = msgT2.Replace("する", "します。")       'ダイアログ用メッセージ

        ' 初期設定
        Dim DlSz As Integer, SzT As Long  ' ユニークリスト数、byteの合計
        Dim DlSz_1, DlSz_2, DlSz_3 As String    ' 表示用テキスト
        Dim dr As DriveInfo
        Dim SzFree, SzNd As Long                                ' フリー容量、作業容量
        Dim WFile, FreeSt As String     ' ダイアログ用文字列
        If CheckBox1.Checked = True Or CheckBoxPDF.Checked Then      ' フォント処理の指定がある場合
            ' 個々の項目で表示を行う ダウンロード項目の数、容量 msgtext1
            msgtext1 = "指定ファイルの　" & msgtext1.Trim
            ' フォントと別添pdfの数とサイズを表示
            SzT = DszT + PszT                           ' byteの合計
            ' DlSz adds the unique font count and the unique PDF count, and SzT adds their byte
            ' totals. For example, DszT of 3,145,728 bytes is shown as 3,072.00 KB and 3.00 MB.
            DlSz = DfU.Length + PfU.Length              ' ユニークのリスト件数
            DlSz_1 = "フォント系 ： " & DfU.Length.ToString() & " 件 ： " & DszT.ToString("#,0") & " bytes" & vbCrLf & _
                "　　　　　　　　　(≒ " & Format(DszT / 1024, "#,0.00") & " KB ≒ " & Format(DszT / 1024 / 1024, "#,0.00") & " MB)"
            DlSz_2 = "　 別添pdf ： " & PfU.Length.ToString() & " 件 ： " & PszT.ToString("#,0") & " bytes" & vbCrLf & _
                "　　　　　　　　　(≒ " & Format(PszT / 1024, "#,0.00") & " KB ≒ " & Format(PszT / 1024 / 1024, "#,0.00") & " MB)"
            DlSz_3 = "　　合　計 ： " & DlSz.ToString() & " 件 ： " & SzT.ToString("#,0") & " bytes" & vbCrLf & _
                "　　　　　　　　　(≒ " & Format(SzT / 1024, "#,0.00") & " KB ≒【 " & Format(SzT / 1024 / 1024, "#,0.00") & " MB 】)"
            ' Both sections and the grand total are shown only when both modes are on; otherwise
            ' only the matching section appears.
            Select Case True            ' 個々の分の表示
                Case CheckBox1.Checked = True And CheckBoxPDF.Checked = True
                    szMsg = DlSz_1 & vbCrLf & DlSz_2 & vbCrLf & DlSz_3
                Case CheckBox1.Checked = True And CheckBoxPDF.Checked = False
                    szMsg = DlSz_1
                Case CheckBox1.Checked = False And CheckBoxPDF.Checked = True
                    szMsg = DlSz_2
            End Select
            ' 空き容量の確認と処理の中断
            dr = New DriveInfo(If(Environment.GetEnvironmentVariable("SystemDrive"), "/"))
            ' Free space is read from the drive named by the SystemDrive variable, or "/" when
            ' that variable is unset.
            SzFree = dr.AvailableFreeSpace
            ' The space needed is 2.5 times the planned download, rounded back to Long. For
            ' example, SzT of 400,000,000 needs 1,000,000,000 bytes, so 800,000,000 bytes free
            ' stops the run here.
            SzNd = SzT * 2.5      ' 作業容量の対象のbyteサイズ
            If SzNd > SzFree Then
                ' フリー容量、作業容量の議論を避け、簡単に理解が出来るようにする
                WFile = "　作業容量 ： " & SzNd.ToString("#,0") & " bytes ≒【 " & Format(SzNd / 1024 / 1024, "#,0.00") & " MB 】"
                FreeSt = "　空き容量 ： " & SzFree.ToString("#,0") & " bytes ≒【 " & Format(SzFree / 1024 / 1024, "#,0.00") & " MB 】"
                MessageBox.Show("◆警告◆　空き容量が不足しています。" & vbCrLf & vbCrLf & WFile & vbCrLf & FreeSt & vbCrLf & vbCrLf & _
                    "対象を減らすか、空き容量を増やして" & vbCrLf & "作業容量が空き容量を超えないようにしてください。" & vbCrLf & _
                    "作業容量はダウンロード予定の 2.5 倍で想定しています。" & vbCrLf & vbCrLf & "対処後にもう一度本体画面の開始ボタンを押してください。", _
                    "処理を開始できません。", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' An empty UserWorkPath is shown as not set instead of an empty bracket.
            msg1 = "作業用フォルダ：【 " & UserWorkPath & " 】"
            If UserWorkPath = "" Then
                msg1 = "作業用フォルダ：【 " & "未指定 】"
            End If
            szMsg = szMsg & vbCrLf & vbCrLf & msg1 & vbCrLf & vbCrLf & _
                "※　ダウンロードでは重複分を省きます。容量は目安です。" & vbCrLf & _
                "　　上記のダウンロード件数と容量は、重複を除いたものです。"
            ' 1GB 以上ならば
            If SzT / 1024 / 1024 / 1024 > 1 Then
                ' msg2 is set only above 1 GiB, that is 1,073,741,824 bytes, and a non-empty msg2
                ' forces a second confirmation.
                msg2 = "ダウンロードの総容量が１ギガバイトを超えています。" & vbCrLf & vbCrLf & _
                    "かなりの時間を要すると思われますのでご注意ください。" & vbCrLf & _
                    "なお、これらの圧縮ファイルを展開した場合には" & vbCrLf & _
                    "さらに相応分の容量が消費されます。" & vbCrLf & vbCrLf & _
                    "本当によろしいですか？"
            End If
        Else
            ' In work-folder mode no size or disk check is made, since no download is planned.
            msgtext1 = msgtext1.Trim
            szMsg = "作業用フォルダの中のファイルを処理します。"
        End If
        ' msgT1 & msgT2 の確認
        result = MessageBox.Show(msgtext1 & vbCrLf & vbCrLf & szMsg & _
            vbCrLf & vbCrLf & "対象の容量などで時間がかかる場合があります。" & vbCrLf & _
            "処理を開始すると、中断はできません。" & vbCrLf & "作業用フォルダの変更は終了までお待ちください。" & vbCrLf & vbCrLf & _
            "はじめてよろしいですか？", "処理の開始", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        ' Both confirmations default to No, and either No leaves the button enabled with nothing
        ' started.
        If result = Windows.Forms.DialogResult.No Then Exit Sub     ' Noなら
        If msg2 <> "" Then      ' 要注意のダイアログ
            result = MessageBox.Show(msg2, "処理の開始前の再確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
            If result = Windows.Forms.DialogResult.No Then Exit Sub     ' Noなら 
        End If
        ' 有効.無効の判定
        ButtonStartDownload.Tag = "PUSHED"      ' タグに文字列
        ' The button is disabled before MainLogic runs, so further clicks cannot start a second
        ' run.
        ButtonStartDownload.Enabled = False
        ' UFAS rows were accepted alongside others, so the manual site is opened while the
        ' remaining rows go on.
        If UFASresult = True Then System.Diagnostics.Process.Start("http://" & UFAS_url) ' ブラウザで該当の画面を開く

        Dim proc_sw As Boolean = False  ' 処理のまとめのためのスイッチ
        MainLogic(proc_sw)
    End Sub
    '------------------------------------------------------------------------------------------------------------------------ ReadyProc
    ' UFAS0 : True ならUfas対象の項目を除いて集計する
    ' UFAS1 : Ufas対象の項目があれば True
    ' UFAS2 : Ufas対象以外の項目があれば True
    Private Sub ReadyProc(ByVal UFAS0 As Boolean, ByRef UFAS1 As Boolean, ByRef UFAS2 As Boolean)
        ' The results feed the click handler's totals: duplicates are counted once, and UFAS rows
        ' are skipped when UFAS0 is True.
        Dim WK_Dgv As DataGridView = DataGridViewEx1
        Dim matchsw, UFAS_flg, UFAS_flg1, UFAS_ng As Boolean
        Dim i As Integer
        Dim j As Integer
        ' Ufas関連
        UFAS_flg = False        ' Ufas判定の有効性．最終の判定結果
        UFAS_flg1 = False       ' Ufas対象があれば
        UFAS_ng = False         ' UfasとそれいがのＤＬ対象が含まれていれば True

        ' ReDim to -1 leaves zero-length arrays, so each call, including the recount, starts from
        ' empty lists.
        ReDim DfU(-1)               ' Font類のユニークリスト
        ReDim PfU(-1)               ' 別添pdfのユニークリスト
        ReDim Pfn(-1)               ' 別添pdfのユニークリスト： 対象のフォント系のファイル名
        DszT = 0 : PszT = 0         ' byteのリセット
        Dim FszT As String          ' フォント系のbyteサイズの個々
        Dim PszD As String          ' 字書きpdfの個々
        ' 重複排除する項目
        Dim duptext As String       ' ダウンロードファイル名　フォント類
        Dim dupPtext As String      ' ダウンロードファイル名　別添pdf
        ' 処理自体が重複が出来るだけ起きないように外を回す
        ' 全対象 i で外を回す
        For i = 0 To WK_Dgv.Rows.Count - 1
            If WK_Dgv(0, i).Value = True Then      ' 選択済み
                Icnt += 1
                ' Column 8 is the font file path, column 9 the PDF path, and column 14 the key
                ' into FszDic and PszDic for their sizes.
                duptext = WK_Dgv(8, i).Value        ' フォルダ + \ + ファイル名
                dupPtext = WK_Dgv(9, i).Value       ' フォルダ + \ + ファイル名
                matchsw = True ' マッチスイッチのリセット
                If UFAS0 = True Then
                    ' Ufasの項目の処理
                    If duptext.Contains(UFAS_head) = True Or dupPtext.Contains(UFAS_head) = True Then
                        matchsw = False              ' 設定したUfasのキーがある場合項目は飛ばす
                    End If
                End If
                If matchsw = True Then
                    ' 重複に関連しないデータの確認
                    FszT = FszDic(WK_Dgv(14, i).Value)    ' フォント系のbyteサイズの個々
                    PszD = PszDic(WK_Dgv(14, i).Value)    ' 字書きpdfの個々
                    ' Fontの項目の場合
                    If CheckBox1.Checked = True And duptext = "" = False Then
                        matchsw = False ' マッチスイッチのリセット
                        ' A linear scan marks the path as a duplicate. For two rows with the same
                        ' column 8 path, the first is appended with its size added, and the second
                        ' is found and adds nothing.
                        For j = 0 To DfU.Length - 1
                            If DfU(j) = duptext Then    ' フォルダ + 名前
                                matchsw = True          ' 重複
                            End If
                        Next
                        If matchsw = False Then         ' 重複がないなら
                            ' ReDim Preserve grows the array by one while keeping its entries, and
                            ' the new last slot takes the path.
                            ReDim Preserve DfU(DfU.Length)                  '    配列の再定義
                            DfU(DfU.Length - 1) = duptext
                            ' CInt throws OverflowException for a size above 2,147,483,647.
                            DszT = DszT + CInt(FszT)
                        End If
                    End If
                    ' 別添pdfの項目の場合
                    If CheckBoxPDF.Checked = True And dupPtext = "" = False Then
                        matchsw = False
                        ' ユニークのリストに登録
                        For j = 0 To PfU.Length - 1
                            If PfU(j) = dupPtext Then    ' フォルダ + 名前
                                matchsw = True          ' 重複
                            End If
                        Next
                        If matchsw = False Then    ' 重複がないなら
                            ReDim Preserve PfU(PfU.Length)                  '    配列の再定義
                            PfU(PfU.Length - 1) = dupPtext
                            ' Pfn grows in step with PfU, so the same index gives a PDF path and
                            ' its row's column 14 value.
                            ReDim Preserve Pfn(Pfn.Length)                  '    配列の再定義
                            Pfn(Pfn.Length - 1) = WK_Dgv(14, i).Value
                            PszT = PszT + CInt(PszD)
                        End If
                    End If
                    ' Both paths are tested even when their mode is off. With UFAS0 True, UFAS
                    ' rows never reach this point, so UFAS_flg1 stays False.
                    If duptext.Contains(UFAS_head) = True Or dupPtext.Contains(UFAS_head) = True Then
                        UFAS_flg1 = True    ' Ufasの項目があれば
                    Else
                        UFAS_ng = True      ' それ以外が含まれていれば
                    End If
                End If
            End If
        Next
        ' The ByRef outputs are set only once the whole loop has finished.
        UFAS1 = UFAS_flg1      ' 制限事項に該当があれば True
        UFAS2 = UFAS_ng        ' そのほかの種類が含まれていれば True
        '---------------------------------------------------------------------------------------- 
    End Sub

    '----------------------------------------------------------------------------------------メソッド終り

End Class
