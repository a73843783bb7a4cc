' Runs the whole batch behind the start button as up to five phases in a fixed order: preparing a
' work folder, downloading font files and archives from DfU, downloading PDF manuals from PfU,
' extracting the downloaded zip archives, and installing font files through a separate installer
' process. The check boxes decide which phases run. ProgressBar2 counts phases and ProgressBar1
' counts items inside the current phase. Every phase reports through LabelDispText and
' MyLogLineOut. The phases share UserWorkPath, its _downloads subfolder and the failure counters,
' so each later phase works on whatever the earlier ones left on disk. After the final message the
' form closes and the application exits.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ' ======== メインロジック関連 ========

    Private Sub MainLogic(ByRef sw As Boolean)

        ' msg holds the " [phase n/m ...] " prefix that every label and log line starts with. It
        ' is rebuilt at each phase and item from ProgressBar2.Value + 1 and ProgressBar2.Maximum,
        ' so its numbers are only right while those bars are kept in step.
        Dim msg As String
        Dim strDlList As String
        Dim LogFNs As String
        Dim AISLogFN As String
        Dim MUFLogFN As String
        Dim ReportTgtSysFonts As String

        ' One timestamp is taken here and shared by all four file names below, so the files from
        ' one run sort together. With a start time of 14:05:09, TimeDispTime becomes "140509", and
        ' DateDispTime is the zero-padded yyyyMMdd date.
        Dim RapTime1 As DateTime = DateTime.Now
        Dim DateDispTime As String = RapTime1.Year.ToString("0000") + RapTime1.Month.ToString("00") + RapTime1.Day.ToString("00")
        Dim TimeDispTime As String = RapTime1.Hour.ToString("00") + RapTime1.Minute.ToString("00") + RapTime1.Second.ToString("00")

        LogFNs = Application.ProductName + "_" + DateDispTime + "_" + TimeDispTime + "_AllProcessedLOG.txt"
        AISLogFN = Application.ProductName + "_" + DateDispTime + "_" + TimeDispTime + "_AutoInstallFonts.txt"
        MUFLogFN = Application.ProductName + "_" + DateDispTime + "_" + TimeDispTime + "_ManualUpdateFonts.txt"
        ReportTgtSysFonts = Application.ProductName + "_" + DateDispTime + "_" + TimeDispTime + "_RepTargetSysFonts.txt"

        ' myLogFilePath is a field. It is also passed to the installer process and opened at the
        ' end when the work folder is to be shown, so it must be set before the first MyLogLineOut
        ' call. The add-list and update-list paths are kept in locals and are only written in the
        ' install phase.
        myLogFilePath = IO.Path.Combine(AppRoamPath, LogFNs)
        AISLogFN = IO.Path.Combine(AppRoamPath, AISLogFN)
        MUFLogFN = IO.Path.Combine(AppRoamPath, MUFLogFN)
        ReportTgtSysFonts = IO.Path.Combine(AppRoamPath, ReportTgtSysFonts)

        MyLogLineOut("### 推奨フォントのダウンロード・作業ログ ###　　処理開始：" + RapTime1.ToString, True)

        Dim DGVx As DataGridView = DataGridViewEx1
        strDlList = "　選択処理："

        ' コンソールログ
        If UserWorkPath = "" Then
            strDlList = strDlList + vbCrLf + "　 （ 作業用フォルダ：未指定 ）"
        Else
            strDlList = strDlList + vbCrLf + "　 （ 作業用フォルダ：【 " + UserWorkPath + " 】）"
        End If
        ' ProgressBar2用の最大数を決める
        SplitContainer1.Panel2Collapsed = False
        SplitContainer1.Panel1Collapsed = True
        ProgressBar2.Value = 0
        ProgressBar2.Maximum = 0

        ' ProgressBar2.Maximum becomes the number of phases selected. For example, CheckBox1,
        ' CheckBox2 and CheckBox3 together give 1 (preparation) + 1 (download) + 1 (extraction) +
        ' 1 (install) = 4. Preparation counts once if either download box is checked. Opening the
        ' folder at the end adds no phase.
        If CheckBox1.Checked Or CheckBoxPDF.Checked Then
            ProgressBar2.Maximum = ProgressBar2.Maximum + 1
            strDlList = strDlList + vbCrLf + "　 " + "● ダウンロードの準備" + "　"
            If CheckBoxDAIYO.Checked Then
                strDlList = strDlList + "（すべて予備で代用）"
            End If
        End If

        If CheckBox1.Checked Then
            ProgressBar2.Maximum = ProgressBar2.Maximum + 1
            strDlList = strDlList + vbCrLf + "　 " + "● フォント／圧縮ファイルのダウンロード"
        End If

        If CheckBoxPDF.Checked Then
            ProgressBar2.Maximum = ProgressBar2.Maximum + 1
            strDlList = strDlList + vbCrLf + "　 " + "● pdf説明書のダウンロード"
        End If

        If CheckBox2.Checked Then
            ProgressBar2.Maximum = ProgressBar2.Maximum + 1
            If CheckBox2x.Checked Then
                strDlList = strDlList + vbCrLf + "　 " + "● 圧縮ファイルの解凍および削除"
            Else
                strDlList = strDlList + vbCrLf + "　 " + "● 圧縮ファイルの解凍"
            End If
        End If

        ' CheckBox3 and CheckBox4 share one install phase. The label says "all fonts" whenever
        ' CheckBox4 is checked, even if CheckBox3 is also checked.
        If CheckBox3.Checked Or CheckBox4.Checked Then
            ProgressBar2.Maximum = ProgressBar2.Maximum + 1
            If CheckBox4.Checked = False Then
                strDlList = strDlList + vbCrLf + "　 " + "● 選択したフォントをインストール"
            Else
                strDlList = strDlList + vbCrLf + "　 " + "● すべてのフォントをインストール"
            End If
        End If

        If CheckBoxOpenWkFolder.Checked Then
            strDlList = strDlList + vbCrLf + "　 （ 最後に作業用フォルダとログを開く ）"
        End If

        MyLogLineOut(strDlList, False)

        ' ダウンロード関連
        If CheckBox1.Checked Or CheckBoxPDF.Checked Then
            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " ダウンロードの準備] "
            LabelDispText.Text = msg + "ダウンロードの準備を開始しました。"
            MyLogLineOut(vbCrLf + System.DateTime.Now.ToString + " " + LabelDispText.Text, False)

            ' The ByRef flag sw is reused throughout as a loop-exit flag and a download-error
            ' flag, and it is reset to False at the end, so the caller always gets False back.
            sw = False
            ProgressBar1.Value = 0
            ' Setting Maximum to the grid row count and then Value to Maximum shows a full bar
            ' during this short step. With zero rows, both are 0.
            ProgressBar1.Maximum = DGVx.Rows.Count
            ProgressBar1.Value = ProgressBar1.Maximum
            Me.Refresh()

            Dim AppName1 As String
            AppName1 = My.Application.Info.AssemblyName
            ' With no folder chosen, the work folder defaults to a folder named after the assembly
            ' inside the user's Documents folder, created if it is missing.
            If UserWorkPath = "" Then
                UserWorkPath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), AppName1)
                If IO.Directory.Exists(UserWorkPath) = False Then
                    Dim di0 As System.IO.DirectoryInfo = IO.Directory.CreateDirectory(UserWorkPath)
                End If
            End If

            sw = False
            Dim i0 As Integer = 0
            ' Descends until it reaches an empty folder: if the current folder holds any file or
            ' entry, a subfolder with the assembly name is created (when absent) and tried next.
            ' For example, a non-empty Documents\App leads to Documents\App\App, which is accepted
            ' if empty. The result is stored back into UserWorkPath and used by every later phase.
            Do
                If Not IO.Directory.EnumerateFiles(UserWorkPath).Any _
                        And Not IO.Directory.EnumerateFileSystemEntries(UserWorkPath).Any Then
                    sw = True
                Else
                    UserWorkPath = IO.Path.Combine(UserWorkPath, AppName1)
                    If IO.Directory.Exists(UserWorkPath) = False Then
                        Dim di1 As System.IO.DirectoryInfo = IO.Directory.CreateDirectory(UserWorkPath)
                    End If
                End If
            Loop Until sw

            LabelDispText.Text = msg + "作業用フォルダ（決定）　：　【 " + UserWorkPath + " 】"
            MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            Me.Refresh()
            LabelDispText.Text = msg + "ダウンロードの準備が終了しました。"
            MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            ProgressBar2.Value = ProgressBar2.Value + 1
            Me.Refresh()
        End If

        If CheckBox1.Checked Then
            ' These are the only extensions that count as a successful font download below. The
            ' comparison is made after ToLower, so case does not matter there.
            Dim Candiate0 As String() = New String() {".zip", ".ttf", ".otf"}
            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " フォント／圧縮ファイルのダウンロード] "
            LabelDispText.Text = msg + "フォントファイルおよび圧縮ファイルのダウンロード作業を開始しました。"
            MyLogLineOut(vbCrLf + System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            Me.Refresh()

            sw = False
            Dim swW As Boolean = False
            ProgressBar1.Value = 0
            ProgressBar1.Maximum = DfU.Length
            For i1 As Integer = 0 To DfU.Length - 1
                sw = False
                Dim StrDlURL As String = DfU(i1)
                Dim StrDlFile As String

                ' Takes the last path segment as the file name after dropping one trailing slash.
                ' For example, ".../fonts/a.zip/" gives "a.zip".
                If StrDlURL.EndsWith("/") Then StrDlURL = StrDlURL.Remove(StrDlURL.Length - 1, 1)
                Dim intStrL As Integer = StrDlURL.LastIndexOf("/") + 1
                StrDlFile = StrDlURL.Substring(intStrL, StrDlURL.Length - intStrL)
                ' 引数があれば、引数と共に１個とカウントされるため除去する
                If StrDlFile.Contains("=") Then
                    Dim intStrP1 As Integer = StrDlFile.LastIndexOf("=") + 1
                    StrDlFile = StrDlFile.Substring(intStrP1, StrDlFile.Length - intStrP1)
                End If
                ' brabetro の場合は stc.zip のものが lzh扱い、しかし lzh を ziplib で解凍できないため綴だけ置き換え
                If StrDlFile.EndsWith("lzh") Then StrDlFile = StrDlFile.Replace("lzh", "zip")

                ' With the all-backup option, every font URL is built from the backup base.
                ' Otherwise brabetroReplace receives the URL, the file name and swW.
                If CheckBoxDAIYO.Checked Then
                    StrDlURL = brabetroURL + brabetroFileName(StrDlFile)
                Else
                    brabetroReplace(StrDlURL, StrDlFile, swW)
                End If
                ' Every download lands flat in UserWorkPath\_downloads under the name from
                ' SaveFileName. The extraction phase scans that folder for archives.
                Dim localFP As String = IO.Path.Combine(UserWorkPath, "_downloads", SaveFileName(StrDlFile))

                ' ダウンロード中メッセージ用　ファイルサイズ
                Dim Flen0 As String = "0"
                ' Finds the grid row whose column 7 holds this archive name and uses its column 5
                ' value as the key into FszDic for the size. If no row matches, the size stays "0"
                ' and is shown as 0.00 MB.
                For i2 As Integer = 0 To DGVx.Rows.Count - 1
                    Dim StrDLZIP As String = DGVx.Item(7, i2).Value
                    If StrDLZIP.EndsWith(".lzh") Then StrDLZIP = StrDLZIP.Replace(".lzh", ".zip")
                    If StrDLZIP = StrDlFile Then
                        Flen0 = FszDic.Item(DGVx.Item(5, i2).Value)
                        Exit For
                    End If
                Next
                ' The string is converted to Long implicitly. A value that is not numeric raises
                ' InvalidCastException here.
                Dim Flen As Long = Flen0
                ' Bytes are divided by 1024 twice and formatted with two decimals. For example,
                ' 3,145,728 bytes gives " (約 3.00 MB)".
                Flen0 = " (約 " + Format(Flen / 1024 / 1024, "#,0.00") + " MB)"

                msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " フォント／圧縮ファイルのダウンロード] ( " + (ProgressBar1.Value + 1).ToString + "/" + ProgressBar1.Maximum.ToString + ") "
                LabelDispText.Text = msg + SaveFileName(StrDlFile) + Flen0 + " をダウンロード中。。。"
                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
                MyLogLineOut(System.DateTime.Now.ToString + " " + msg + " " + StrDlURL, False)

                Try
                    ' The arguments are: no user name or password, the progress dialog shown, a
                    ' 60,000 ms timeout, and overwrite of any existing file. Cancelling in the
                    ' dialog throws, so a user cancel is caught and handled like any other failed
                    ' download.
                    My.Computer.Network.DownloadFile( _
                                StrDlURL, localFP, _
                                "", "", _
                                True, 60000, True, _
                                FileIO.UICancelOption.ThrowException)
                Catch ex As Exception
                    sw = True
                End Try

                ' A download that completes is still counted as a failure when the extension of
                ' StrDlFile is not .zip, .ttf or .otf, or when the saved name has no dot. The file
                ' is left on disk in that case.
                If sw = False Then
                    Dim swC As Boolean = False
                    If SaveFileName(StrDlFile).Contains(".") Then
                        Dim StrDlExt As String = IO.Path.GetExtension(StrDlFile)
                        For i3 As Integer = 0 To Candiate0.Length - 1
                            If StrDlExt.ToLower = Candiate0(i3) Then
                                swC = True
                                Exit For
                            End If
                        Next
                    End If
                    If swC = True Then
                        LabelDispText.Text = msg + SaveFileName(StrDlFile) + " ：ダウンロード成功"
                    Else
                        LabelDispText.Text = msg + SaveFileName(StrDlFile) + " ：◆ダウンロード失敗◆◆◆"
                        FailFNTdldCNT = FailFNTdldCNT + 1
                    End If
                Else
                    ' The partial file is removed so that the extraction scan of _downloads and
                    ' the recursive install scan do not pick it up.
                    If IO.File.Exists(localFP) Then
                        IO.File.Delete(localFP)
                    End If

                    LabelDispText.Text = msg + SaveFileName(StrDlFile) + " ：◆ダウンロード失敗◆"

                    ' Yes retries once from the backup URL into the same local path. No counts the
                    ' file as failed and moves on with no retry.
                    Dim result As DialogResult = _
                        MessageBox.Show("[ " + StrDlFile + " ] のダウンロードが失敗しました。" + vbCrLf + _
                                        "対象のURLが変更された可能性があります。" + vbCrLf + vbCrLf + _
                                        "対象を予備に切り替えて再試行できます。" + vbCrLf + _
                                        "対応措置をお選びください。" + vbCrLf + vbCrLf + _
                                        "はい：　対象を切り替えて再試行し自動処理を継続" + vbCrLf + _
                                        "いいえ：再試行せず手作業で個別にダウンロード", "ダウンロード失敗", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                                        MessageBoxDefaultButton.Button1)
                    ' メッセージボックスを表示し、結果のDialogResultを取得する
                    If result = DialogResult.Yes Then
                        ' sw is cleared so that only the retry's own Catch decides the outcome.
                        sw = False
                        ' The retry URL is the backup base plus the file name, which goes
                        ' through the brabetroFileName mapping used for the all-backup option.
                        StrDlURL = brabetroURL + brabetroFileName(StrDlFile)
                        Try
                            My.Computer.Network.DownloadFile( _
                                        StrDlURL, localFP, _
                                        "", "", _
                                        True, 60000, True, _
                                        FileIO.UICancelOption.ThrowException)
                        Catch ex As Exception
                            sw = True
                        End Try
                        ' When the retry also fails, the partial file is deleted, the user is told
                        ' to download it by hand, and the file counts as one failure, not two.
                        If sw = True Then
                            If IO.File.Exists(localFP) Then
                                IO.File.Delete(localFP)
                            End If

                            MessageBox.Show("[ " + StrDlFile + " ] のダウンロードが失敗しました。" + vbCrLf + vbCrLf + _
                                            "このファイルについては現状では処理できません。" + vbCrLf + _
                                            "手作業で個別にダウンロードしてください。" + vbCrLf + _
                                            "（対象はメモするか終了後ログでの確認をお薦めします。）", "ダウンロード失敗", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            FailFNTdldCNT = FailFNTdldCNT + 1
                        Else
                            ' swW is set only after a successful backup retry and is never reset
                            ' inside this loop. Every later file in this run passes True to
                            ' brabetroReplace.
                            swW = True
                            LabelDispText.Text = msg + SaveFileName(StrDlFile) + " ：ダウンロード成功"
                        End If
                    Else
                        FailFNTdldCNT = FailFNTdldCNT + 1
                    End If
                End If

                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
                ProgressBar1.Value = ProgressBar1.Value + 1
                Me.Refresh()
            Next

            ' ProgressBar2.Value has not been advanced yet, so this closing line still shows the
            ' same phase number as the items above.
            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " フォント／圧縮ファイルのダウンロード] "
            LabelDispText.Text = msg + "フォントファイルおよび圧縮ファイルのダウンロードがすべて終了しました。"
            MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            ProgressBar2.Value = ProgressBar2.Value + 1
            Me.Refresh()
        End If

        ' sw is cleared here because the PDF phase and the later phases may run without the
        ' download phase having reset it.
        sw = False
        If CheckBoxPDF.Checked Then
            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " pdf説明書のダウンロード] "
            LabelDispText.Text = msg + "pdf説明書のダウンロード作業を開始しました。"
            MyLogLineOut(vbCrLf + System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            Me.Refresh()

            ProgressBar1.Value = 0
            ProgressBar1.Maximum = PfU.Length
            ' Mirrors the font loop with these differences: no trailing-slash trim, no lzh rename,
            ' no extension check after success, and the third argument to brabetroReplace is
            ' always False, whatever the font loop set in swW.
            For i35 As Integer = 0 To PfU.Length - 1
                sw = False
                Dim pdfDlURL As String = PfU(i35)
                Dim pdfDlFile As String
                Dim intStrP3 As Integer = pdfDlURL.LastIndexOf("/") + 1
                pdfDlFile = pdfDlURL.Substring(intStrP3, pdfDlURL.Length - intStrP3)
                ' 引数があれば、引数と共に１個とカウントされるため除去する
                If pdfDlFile.Contains("=") Then
                    Dim intStrP1 As Integer = pdfDlFile.LastIndexOf("=") + 1
                    pdfDlFile = pdfDlFile.Substring(intStrP1, pdfDlFile.Length - intStrP1)
                End If

                brabetroReplace(pdfDlURL, pdfDlFile, False)

                Dim ExFDiP As String = IO.Path.Combine(UserWorkPath, "_downloads", SaveFileName(pdfDlFile))
                ' ダウンロード中メッセージ用　ファイルサイズ
                Dim Plen0 As String = PszDic.Item(Pfn(i35))
                Dim Plen As Long = Plen0
                Plen0 = " (約 " + Format(Plen / 1024 / 1024, "#,0.00") + " MB)"
                msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " pdf説明書のダウンロード] ( " + (ProgressBar1.Value + 1).ToString + "/" + ProgressBar1.Maximum.ToString + ") "
                LabelDispText.Text = msg + SaveFileName(pdfDlFile) + Plen0 + " をダウンロード中。。。"
                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
                MyLogLineOut(System.DateTime.Now.ToString + " " + msg + " " + pdfDlURL, False)

                Try
                    My.Computer.Network.DownloadFile(pdfDlURL, ExFDiP, "", "", True, 60000, True, FileIO.UICancelOption.ThrowException)
                Catch ex As Exception
                    sw = True
                End Try

                If sw = False Then
                    LabelDispText.Text = msg + SaveFileName(pdfDlFile) + " ：ダウンロード成功"
                Else
                    If IO.File.Exists(ExFDiP) Then
                        IO.File.Delete(ExFDiP)
                    End If
                    LabelDispText.Text = msg + SaveFileName(pdfDlFile) + " ：◆ダウンロード失敗◆"

                    Dim result As DialogResult = _
                        MessageBox.Show("[ " + pdfDlFile + " ] のダウンロードが失敗しました。" + vbCrLf + _
                                        "対象のURLが変更された可能性があります。" + vbCrLf + vbCrLf + _
                                        "対象を予備に切り替えて再試行できます。" + vbCrLf + _
                                        "対応措置をお選びください。" + vbCrLf + vbCrLf + _
                                        "はい：　対象を切り替えて再試行し自動処理を継続" + vbCrLf + _
                                        "いいえ：再試行せず手作業で個別にダウンロード", "ダウンロード失敗", _
                                        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                                        MessageBoxDefaultButton.Button1)
                    ' メッセージボックスを表示し、結果のDialogResultを取得する
                    If result = DialogResult.Yes Then
                        sw = False
                        ' はい にすると必要に応じて、予備と差し替えてフローを再開する
                        pdfDlURL = brabetroURL + brabetroFileName(pdfDlFile)
                        Try
                            My.Computer.Network.DownloadFile(pdfDlURL, ExFDiP, "", "", True, 60000, True, FileIO.UICancelOption.ThrowException)
                        Catch ex As Exception
                            sw = True
                        End Try

                        If sw = True Then
                            If IO.File.Exists(ExFDiP) Then
                                IO.File.Delete(ExFDiP)
                            End If

                            MessageBox.Show("[ " + pdfDlFile + " ] のダウンロードが失敗しました。" + vbCrLf + vbCrLf + _
                                            "このファイルについては現状では処理できません。" + vbCrLf + _
                                            "手作業で個別にダウンロードしてください。" + vbCrLf + _
                                            "（対象はメモするか終了後ログでの確認をお薦めします。）", "ダウンロード失敗", _
                                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            FailPDFdldCNT = FailPDFdldCNT + 1
                        Else
                            LabelDispText.Text = msg + SaveFileName(pdfDlFile) + " ：ダウンロード成功"
                        End If
                    Else
                        FailPDFdldCNT = FailPDFdldCNT + 1
                    End If
                End If

                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
                ProgressBar1.Value = ProgressBar1.Value + 1
                Me.Refresh()
            Next

            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " pdf説明書のダウンロード] "
            LabelDispText.Text = msg + "pdf説明書のダウンロードがすべて終了しました。"
            MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            ProgressBar2.Value = ProgressBar2.Value + 1
            Me.Refresh()
        End If

        ' 解凍解説スタート
        sw = False
        ' dlFP is declared outside the extraction block so the summary below can read its Length.
        ' ReDim to -1 makes it a zero-length array, not Nothing.
        Dim dlFP As String()
        ReDim dlFP(-1)

        If CheckBox2.Checked Then
            Dim AndDeleteInMsg As String = ""
            Dim AndDeleteOfInfo As String = ""

            If CheckBox2x.Checked Then
                AndDeleteInMsg = "および削除"
                AndDeleteOfInfo = "および削除の"
            End If

            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " 圧縮ファイルの解凍" + AndDeleteInMsg + "] "
            LabelDispText.Text = msg + "圧縮ファイルの解凍" + AndDeleteOfInfo + "作業を開始しました。"
            MyLogLineOut(vbCrLf + System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            Me.Refresh()

            ' ダウンロードした圧縮ファイルを格納して展開する配列
            Dim FF As String() = IO.Directory.GetFiles(IO.Path.Combine(UserWorkPath, "_downloads"), "*", IO.SearchOption.TopDirectoryOnly)

            ' 配列にzipファイルのみを格納する
            For i3 As Integer = 0 To FF.Length - 1
                Dim ext0 As String = IO.Path.GetExtension(FF(i3))
                ' Select Case matches the extension exactly, so only these three spellings are
                ' taken. For example, ".zIP" is skipped.
                Select Case ext0
                    Case ".zip", ".ZIP", ".Zip"
                        ' Grows the array by one slot and keeps the old contents, so the new entry
                        ' goes into the last index.
                        ReDim Preserve dlFP(dlFP.Length)
                        dlFP(dlFP.Length - 1) = FF(i3)
                End Select
            Next

            ProgressBar1.Value = 0
            ProgressBar1.Maximum = dlFP.Length
            For i4 As Integer = 0 To dlFP.Length - 1
                ' swX is cleared before each extraction and read right after MyExtraction. When it
                ' is True, this archive is counted as failed. exFDcnt and exFLcnt are read as the
                ' folder and file counts for the success message.
                swX = False
                Dim fileExt As String = IO.Path.GetExtension(dlFP(i4))
                Dim fileName As String = IO.Path.GetFileName(dlFP(i4))
                ' Each archive is extracted into a folder named after the archive in the work
                ' folder root. This puts the fonts inside the tree that the install phase scans
                ' recursively.
                Dim excta1Dir As String = IO.Path.Combine(UserWorkPath, IO.Path.GetFileNameWithoutExtension(dlFP(i4)))

                Dim fi As New System.IO.FileInfo(dlFP(i4))
                Dim filelen As Long = fi.Length
                Dim flen0 As String = " ( " + Format(filelen / 1024 / 1024, "#,0.00") + " MB)"

                msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " 圧縮ファイルの解凍" + AndDeleteInMsg + "] ( " + (ProgressBar1.Value + 1).ToString + "/" + ProgressBar1.Maximum.ToString + ") "
                LabelDispText.Text = msg + fileName + flen0 + " の解凍をはじめました。"
                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)

                Me.Refresh()

                MyExtraction(dlFP(i4), excta1Dir)
                If swX = False Then
                    Dim ExtInfoMsg As String = "（作業用フォルダ内に、圧縮ファイルと同じ名前の [ " + IO.Path.GetFileNameWithoutExtension(dlFP(i4)) + " ] フォルダを生成し、その中に " _
                            + exFDcnt.ToString + " 件のフォルダ、" + exFLcnt.ToString + " 件のファイル を展開しました。）"
                    MyLogLineOut(ExtInfoMsg, False)
                    LabelDispText.Text = msg + fileName + " の解凍が終了しました。"
                Else
                    LabelDispText.Text = msg + fileName + " ：■解凍失敗■"
                    FailExtractCNT = FailExtractCNT + 1
                End If
                LabelDispText.Refresh()
                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)

                ' Deletion runs whether or not extraction succeeded. A file already gone counts as
                ' a delete failure, not as an error.
                If CheckBox2x.Checked Then
                    msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " 圧縮ファイルの解凍" + AndDeleteInMsg + "] ( " + (ProgressBar1.Value + 1).ToString + "/" + ProgressBar1.Maximum.ToString + ") "
                    If IO.File.Exists(dlFP(i4)) Then
                        IO.File.Delete(dlFP(i4))
                        LabelDispText.Text = msg + fileName + " を削除しました。"
                    Else
                        LabelDispText.Text = msg + fileName + " ：◆削除失敗◆"
                        FailDeleteCNT = FailDeleteCNT + 1
                    End If
                    LabelDispText.Refresh()
                    MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
                End If
                ProgressBar1.Value = ProgressBar1.Value + 1
                Me.Refresh()
            Next

            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " 圧縮ファイルの解凍" + AndDeleteInMsg + "] "
            LabelDispText.Text = msg + "圧縮ファイルの解凍" + AndDeleteOfInfo + "作業がすべて終了しました。"
            MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            ProgressBar2.Value = ProgressBar2.Value + 1
            Me.Refresh()
        End If

        ' The summary uses the target counts DfU.Length, PfU.Length and dlFP.Length against the
        ' failure counters. Those counters are fields that are added to above and are not reset in
        ' this method.
        MyLogLineOut("////////////////////////////// ここまでのまとめ ///////////////////////////", False)
        If CheckBox1.Checked Then MyLogLineOut("　　フォントのダウンロード：対象 [" + DfU.Length.ToString + "] 件、失敗 [" + FailFNTdldCNT.ToString + "] 件", False)
        If CheckBoxPDF.Checked Then MyLogLineOut("　　PDF の　　ダウンロード：対象 [" + PfU.Length.ToString + "] 件、失敗 [" + FailPDFdldCNT.ToString + "] 件", False)
        If CheckBox2.Checked Then MyLogLineOut("　　圧縮ファイルの解凍展開：対象 [" + dlFP.Length.ToString + "] 件、失敗 [" + FailExtractCNT.ToString + "] 件", False)
        If CheckBox2x.Checked Then MyLogLineOut("　　圧縮ファイルの削除　　：失敗 [" + FailDeleteCNT.ToString + "] 件", False)
        MyLogLineOut("///////////////////////////////////////////////////////////////////////////", False)

        ' インストール作業スタート
        ' 「すべてのファイルのみを回ってインストール」をメインで開始する
        sw = False
        Dim swA As Boolean = False
        If CheckBox3.Checked Or CheckBox4.Checked Then
            msg = " [phase " + (ProgressBar2.Value + 1).ToString + "/" + ProgressBar2.Maximum.ToString + " フォントのインストール] "
            LabelDispText.Text = msg + "準備を開始しました。対象となるフォントファイルの情報を集めています。。。"
            MyLogLineOut(vbCrLf + System.DateTime.Now.ToString + " " + LabelDispText.Text, False)

            ProgressBar1.Value = 0
            ' A fixed 0–100 scale is used because gathering takes one step. It jumps to 100 once
            ' the add and update lists are built.
            ProgressBar1.Maximum = 100
            Me.Refresh()

            ' Collects every file under the work folder, including _downloads and every extracted
            ' folder. UserWorkPath must exist here.
            Dim files0 As String() = IO.Directory.GetFiles(UserWorkPath, "*", IO.SearchOption.AllDirectories)
            Dim ItgFonts As String()
            ReDim ItgFonts(-1)

            ' 選択されたフォントを優先して選んだ場合の動作（通知するフォントを「優先」とする）
            If CheckBox3.Checked Then
                For i3 As Integer = 0 To files0.Length - 1
                    Dim fnTgt1 As String = IO.Path.GetFileName(files0(i3))
                    For i4 As Integer = 0 To DGVx.Rows.Count - 1
                        ' A file is chosen when a checked row (column 0) has exactly its file name
                        ' in column 6. The match is case-sensitive. Exit For adds each file once,
                        ' but files with the same name in different folders are each added.
                        If DGVx.Item(0, i4).Value = True And DGVx.Item(6, i4).Value = fnTgt1 Then
                            ReDim Preserve ItgFonts(ItgFonts.Length)
                            ItgFonts(ItgFonts.Length - 1) = IO.Path.GetFullPath(files0(i3))
                            Exit For
                        End If
                    Next
                Next
            End If

            ' すべてのフォントを選んだ場合の動作（選択も無効フォントも、両方まとめて通知するフォントとする）
            If CheckBox4.Checked Then
                For i3 As Integer = 0 To files0.Length - 1
                    sw = False
                    Dim itfn As String = IO.Path.GetFileName(files0(i3))
                    ' Skips file names that start with a dot. Of the rest, only the four extension
                    ' spellings listed below count as fonts, and the match is case-sensitive.
                    If Not itfn.StartsWith(".") Then
                        Dim ext0 As String = IO.Path.GetExtension(files0(i3))
                        Select Case ext0
                            Case ".ttf", ".TTF", ".otf", ".OTF"
                                ' 各項目が確定。なお、ここにあっても選択リストにある場合は除外
                                For i4 As Integer = 0 To ItgFonts.Length - 1
                                    If files0(i3) = ItgFonts(i4) Then
                                        sw = True
                                        Exit For
                                    End If
                                Next
                                If files0(i3).Contains("NotoColorEmoji") Then sw = True
                                ' ここに来たということは非選択の通常フォントであることが確定
                                If sw = False Then
                                    ReDim Preserve ItgFonts(ItgFonts.Length)
                                    ItgFonts(ItgFonts.Length - 1) = files0(i3)
                                End If
                        End Select
                    End If
                Next
            End If

            Dim s0 As String = ""
            Dim swY As Boolean = False
            If ItgFonts.Length > 0 Then
                ' Reads the machine-wide installed-fonts key read-only. Each value name there is a
                ' font display name and its data is a font file name. Both are copied into
                ' parallel arrays at the same index.
                Dim rkSub0 As Microsoft.Win32.RegistryKey = _
                    Microsoft.Win32.Registry.LocalMachine.OpenSubKey( _
                                            "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts", False)

                Dim fNVs0 As String() = rkSub0.GetValueNames

                ' Valueの表示（レジストリ上は[既定]項目）
                ' Value上の、インストールされているフォント名
                Dim FntNms0 As String() = New String(-1) {}
                ' Valueデータの表示（レジストリ上は[データ]項目）
                ' Value上の、インストールされているフォントファイル名
                Dim FntFNs0 As String() = New String(-1) {}
                For Vi As Integer = 0 To fNVs0.Length - 1
                    'fNVs0以外の値を取得する
                    Dim fntFName0 As String = DirectCast(rkSub0.GetValue(fNVs0(Vi)), String)
                    ReDim Preserve FntNms0(FntNms0.Length)
                    FntNms0(FntNms0.Length - 1) = fNVs0(Vi)
                    ReDim Preserve FntFNs0(FntFNs0.Length)
                    FntFNs0(FntFNs0.Length - 1) = fntFName0
                Next
                Dim FntList1 As String()
                Dim FntList2 As String()
                ReDim FntList1(-1)
                ReDim FntList2(-1)
                Dim swB As Boolean = False
                Dim i4 As Integer

                ' Each chosen font goes to FntList2 (update) when its CommonFontFileName equals
                ' that of any registered font file, and otherwise to FntList1 (add). For example,
                ' if 5 fonts are chosen and 2 are already registered, the result is 3 to add and 2
                ' to update, and the two counts always sum to ItgFonts.Length.
                For i3 As Integer = 0 To ItgFonts.Length - 1
                    swB = False
                    For i4 = 0 To FntFNs0.Length - 1
                        If CommonFontFileName(FntFNs0(i4)) = CommonFontFileName(ItgFonts(i3)) Then
                            swB = True
                            Exit For
                        End If
                    Next
                    If swB = True Then
                        ReDim Preserve FntList2(FntList2.Length)
                        FntList2(FntList2.Length - 1) = ItgFonts(i3)
                    Else
                        ReDim Preserve FntList1(FntList1.Length)
                        FntList1(FntList1.Length - 1) = ItgFonts(i3)
                    End If

                Next
                rkSub0.Close()

                Dim FntListText1 As String = ""
                Dim FntListText2 As String = ""
                For i5 As Integer = 0 To FntList1.Length - 1
                    FntListText1 = FntListText1 + FntList1(i5) + vbCrLf
                Next
                For i5 As Integer = 0 To FntList2.Length - 1
                    FntListText2 = FntListText2 + FntList2(i5) + vbCrLf
                Next
                ProgressBar1.Value = ProgressBar1.Maximum
                Me.Refresh()
                ' Both lists are written one path per line, even when a list is empty. These two
                ' files are what the installer receives by path below.
                System.IO.File.WriteAllText(AISLogFN, FntListText1)
                System.IO.File.WriteAllText(MUFLogFN, FntListText2)

                LabelDispText.Text = msg + "準備が整いました。追加：" + FntList1.Length.ToString _
                                   + " 件＋更新：" + FntList2.Length.ToString _
                                   + " 件、計：" + ItgFonts.Length.ToString + " 件"
                MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
                Me.Refresh()

                Dim FrontText As String = "インストールの準備が整いました。" + vbCrLf + vbCrLf

                ' A Maximum above 1 means other phases ran before this one, so the message opens
                ' with an apology for the wait.
                If ProgressBar2.Maximum > 1 Then
                    FrontText = "お待たせしました。" + vbCrLf + FrontText
                End If
                Dim AddOrUpdateText As String = ""
                Dim AddUpdOrs As Boolean = True
                ' AddUpdOrs is always True, so the first branch whose condition is True wins. For
                ' example, 3 to add and 0 to update give "追加の".
                If AddUpdOrs = ((FntList1.Length > 0) And (FntList2.Length > 0)) Then
                    AddOrUpdateText = "追加および更新の"
                ElseIf AddUpdOrs = ((FntList1.Length > 0) And (FntList2.Length = 0)) Then
                    AddOrUpdateText = "追加の"
                ElseIf AddUpdOrs = ((FntList1.Length = 0) And (FntList2.Length > 0)) Then
                    AddOrUpdateText = "更新の"
                ElseIf AddUpdOrs = ((FntList1.Length = 0) And (FntList2.Length = 0)) Then
                    ' ありえない。つまり 件に使われていないので追加も更新も0というあり得ないケース
                End If

                Dim MsgUpda1 As String = FrontText _
                                        + "これより、お使いのシステムへ" + vbCrLf _
                                        + "追加 " + FntList1.Length.ToString _
                                        + " 件＋更新 " + FntList2.Length.ToString _
                                        + " 件、計 " + ItgFonts.Length.ToString _
                                        + " 件のフォントについての" + vbCrLf _
                                        + "インストールを開始できます。" + vbCrLf + vbCrLf _
                                        + "次に表示される「ユーザー アカウント制御」の暗転画面で" + vbCrLf _
                                        + "「許可(A)」を押せば、「管理者権限による承認」となり" + vbCrLf _
                                        + "" + AddOrUpdateText + "インストールが開始されます。" + vbCrLf + vbCrLf & _
                                          "※　ここでは「ＯＫ」を押して、次へ進んでください。" + vbCrLf _
                                        + "※　次で許可しないとインストールは一括キャンセルとなります。" + vbCrLf
                Dim MsgUpda2 As String = vbCrLf + "※　追加のインストール作業は自動で比較的迅速に処理されます。"
                Dim MsgUpda3 As String = vbCrLf + "※　更新のインストール作業は手作業でおこなう必要があります。" + vbCrLf + "※　手作業のために対象フォルダを順に開く補助機能が使えます。"
                If FntList1.Length > 0 Then MsgUpda1 = MsgUpda1 + MsgUpda2
                ' swA is set only when an update list exists, which is the case that needs manual
                ' work after installing.
                If FntList2.Length > 0 Then
                    MsgUpda1 = MsgUpda1 + MsgUpda3
                    swA = True
                End If

                Dim MsgUpdAns As DialogResult = _
                    MessageBox.Show(MsgUpda1, "インストールの開始", _
                                    MessageBoxButtons.OKCancel, MessageBoxIcon.Information, _
                                    MessageBoxDefaultButton.Button1)
                If MsgUpdAns = DialogResult.OK Then
                    Me.Refresh()
                    Dim IstExeName As String = "MiderixFntInstler.exe"
                    Dim procPath As String = IO.Path.Combine(My.Application.Info.DirectoryPath, IstExeName)
                    Dim prc As New System.Diagnostics.Process()
                    prc.StartInfo.FileName = procPath
                    ' Passes four paths as one argument string in a fixed order: main log, add
                    ' list, update list, work folder. Each path is surrounded by line-feed
                    ' characters instead of spaces.
                    prc.StartInfo.Arguments = vbLf + myLogFilePath + vbLf _
                                                  + AISLogFN + vbLf _
                                                  + MUFLogFN + vbLf _
                                                  + UserWorkPath + vbLf
                    prc.EnableRaisingEvents = False
                    Try
                        prc.Start()
                        ' WaitForExit blocks this UI thread until the installer closes, so the
                        ' form does not respond until then.
                        prc.WaitForExit()
                        swY = True
                    Catch ex As System.ComponentModel.Win32Exception
                        swY = False
                    End Try
                    prc.Dispose()

                    If swY = True Then
                        s0 = "フォントのインストール作業がすべて終了しました。"
                    Else
                        s0 = "◆フォントのインストールはユーザー不承認によりすべてキャンセルされました。"
                    End If

                Else
                    s0 = "◆フォントのインストールはユーザー不承認によりすべてキャンセルされました。"
                End If
            Else
                ' swY is set to True when there is nothing to install so that the cancellation
                ' dialog below is not shown.
                s0 = "◆インストールすべきフォントがありません。インストールは実施されませんでした。"
                swY = True
            End If

            LabelDispText.Text = msg + s0
            MyLogLineOut(System.DateTime.Now.ToString + " " + LabelDispText.Text, False)
            ProgressBar2.Value = ProgressBar2.Value + 1
            Me.Refresh()

            ' swY is False only when the user pressed Cancel or the installer could not be
            ' started.
            If swY = False Then
                MessageBox.Show("フォントのインストールは" + vbCrLf _
                                + "ユーザー不承認により" + vbCrLf _
                                + "すべてキャンセルされました。", "インストールのキャンセル通知", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If

        LabelDispText.Text = "### すべての処理が終了しました。 ###"
        MyLogLineOut(vbCrLf + LabelDispText.Text + "　　処理終了：" + System.DateTime.Now.ToString + "　　　今回分の当処理の作業ログは、以上です。", False)
        Me.Refresh()
        sw = False
        '############### メインロジック関連 ここまで ###############

        '############### フォーカス関連のを整える ###############
        ButtonStartDownload.Tag = ""
        Me.TopMost = True
        Me.Refresh()
        Me.Activate()
        '############### フォーカス関連 ここまで ###############

        '############### エンディングメッセージ ###############
        Dim HdMsg1 As String = ""
        Dim OpenWkFolderMsg As String = ""
        If swA = True Then
            HdMsg1 = "お疲れ様でした。"
        Else
            HdMsg1 = "お待たせしました。"
        End If
        If CheckBoxOpenWkFolder.Checked = True Then
            OpenWkFolderMsg = "ご指定により最後に作業用フォルダとログを開いて" + vbCrLf
        End If
        MessageBox.Show(HdMsg1 + vbCrLf + "ご指定の処理が完了しました。" + vbCrLf + vbCrLf + _
                        "今回の処理はすべて終了しました。" + vbCrLf + _
                        OpenWkFolderMsg + _
                        "当処理は終了します。", _
                        "処理終了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        If CheckBoxOpenWkFolder.Checked = True Then
            ' Opening a text file through Process.Start uses the shell's associated program and
            ' can return Nothing. WaitForInputIdle throws InvalidOperationException when that
            ' process has no message loop or has already exited, and the exception is ignored so
            ' that the work folder still opens.
            Dim procZ As Process = System.Diagnostics.Process.Start(myLogFilePath)
            If procZ IsNot Nothing Then
                Try
                    procZ.WaitForInputIdle()
                Catch ex As InvalidOperationException
                End Try
            End If
            ' UserWorkPath here is the folder actually used, possibly the nested one chosen in the
            ' preparation phase.
            Dim procY As Process = System.Diagnostics.Process.Start(UserWorkPath)
        End If
        '############### エンディングメッセージ ここまで ###############

        System.Threading.Thread.Sleep(1000)
        ' ** Form1 をクローズする **
        Me.Activate()
        Me.Refresh()
        ' The run ends the program: the form is closed and disposed, and Application.Exit stops
        ' the message loop, so nothing after MainLogic in the caller can use this form.
        Me.Close()
        Me.Dispose()
        System.Windows.Forms.Application.Exit()
    End Sub

End Class
