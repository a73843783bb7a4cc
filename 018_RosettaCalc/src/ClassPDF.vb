Imports System
Imports System.Windows.Forms
Imports System.Net
Imports System.Diagnostics
Imports System.IO

''' <summary>
''' Shared helpers for showing a PDF manual: PDF_class drives the dialogs, download and launch, and
''' the two private functions check the server and the local file.
''' </summary>
Public Class ClassPDF

    ''' <summary>
    ''' Shows the manual in pdfName, first getting it from the server if needed. When MSW is False,
    ''' the server is contacted only if there is no local copy. When MSW is True, the server is
    ''' always checked and the local copy is overwritten. Each path that does not exit early ends at
    ''' the launch block below, which opens the local file.
    ''' </summary>
    Public Shared Sub PDF_class(ByVal pdfName As String, ByVal MSW As Boolean)

        ' pdfName is used as given for both the local path and the URL, so it must be a bare file
        ' name with its extension. An example is "x.pdf", which maps to
        ' AppRoamPath\Descriptions\x.pdf and to the same name on the server.
        Dim fileName As String = Form1.AppRoamPath & "\Descriptions\" & pdfName
        Dim fullUrl As String = "http://manuals.example/Documents/" & pdfName
        Dim result As DialogResult

        If MSW = False Then
            ' If a local copy already exists, this path does no network work and goes straight to
            ' the launch block.
            If System.IO.File.Exists(fileName) = False Then
                ' PDF_NetCheck codes: "1" means a 200 response; "8" means another status returned
                ' without an exception; "9" means a protocol error; "0" means any other
                ' WebException. Both "0" and "8" are reported as a connection problem.
                Select Case PDF_NetCheck(fullUrl)
                    Case "0", "8"
                        MessageBox.Show("[ " & pdfName & " ] は" & vbCrLf _
                                         & "現状ではインストールされていません。" & vbCrLf & vbCrLf _
                                         & "インターネット上のサイトにリリースされている可能性がありますが" & vbCrLf _
                                         & "確認したところ、インターネット接続に問題があるようです。" & vbCrLf & vbCrLf _
                                         & "インターネット接続をご確認のうえ、もう一度お試しください。" _
                                         , "接続をご確認ください" _
                                         , MessageBoxButtons.OK _
                                         , MessageBoxIcon.Information)
                        Exit Sub
                    Case "1"
                        ' Yes downloads and then opens the file, No shows the server copy in the
                        ' browser, and Cancel stops.
                        result = MessageBox.Show("[ " & pdfName & " ] は" & vbCrLf _
                                 & "現状ではインストールされていませんが" & vbCrLf _
                                 & "自動処理でインターネットからダウンロードして所定の場所に" & vbCrLf _
                                 & "インストールされると、pdfとして通常表示できます。" & vbCrLf & vbCrLf _
                                 & "自動で一連の処理をおこなってもよろしいですか？" & vbCrLf & vbCrLf _
                                 & "　はい　　　：自動インストールして通常表示する" & vbCrLf _
                                 & "　いいえ　　：事前にブラウザで表示して確認する" & vbCrLf _
                                 & "　キャンセル：なにもしない" _
                                 , "pdfが取得できます" _
                                 , MessageBoxButtons.YesNoCancel _
                                 , MessageBoxIcon.Information _
                                 , MessageBoxDefaultButton.Button1)
                        Select Case result
                            Case DialogResult.Yes
                                Try
                                    ' Arguments are: no user name or password, show the progress
                                    ' UI, a 60000 ms timeout, overwrite an existing file, and no
                                    ' exception when the user cancels that UI. Because of the last
                                    ' one, a cancelled download returns normally without a file,
                                    ' and the loop below handles that case.
                                    My.Computer.Network.DownloadFile(fullUrl, fileName, "", "", True, 60000, True,
                                                                     Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                                Catch ex As Exception
                                    ' Any download failure is shown and ends the method before the
                                    ' launch, so a partial file is never opened from here.
                                    MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
                                    Exit Sub
                                End Try
                                'ファイルの書き込みが完了するのを待つ
                                Dim documentDownLoadStat As Boolean = False
                                ' Polls for the file until it exists. Each pass that finds it
                                ' missing asks again: OK checks once more, and Cancel leaves
                                ' without launching.
                                Do
                                    If System.IO.File.Exists(fileName) = False Then
                                        Dim resultDownload As DialogResult = MessageBox.Show("説明書のインストール完了まで、もうしばらくお待ちください。" & vbCrLf & vbCrLf _
                                                 & "ダウンロードとインストールの完了後にＯＫボタンを押すと" & vbCrLf _
                                                 & "説明書を表示できます。" _
                                          , "説明書の取得中" _
                                          , MessageBoxButtons.OKCancel _
                                          , MessageBoxIcon.Information _
                                          , MessageBoxDefaultButton.Button1)
                                        If resultDownload = DialogResult.Cancel Then
                                            documentDownLoadStat = True
                                            MessageBox.Show("処理はキャンセルされました。", "キャンセルボタンが押されました。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                            Exit Sub
                                        End If
                                    Else
                                        documentDownLoadStat = True
                                    End If
                                Loop Until documentDownLoadStat = True
                            Case DialogResult.No
                                ' No opens the remote URL with the default handler and returns
                                ' without downloading.
                                Process.Start(fullUrl)
                                Exit Sub
                            Case DialogResult.Cancel
                                MessageBox.Show("処理はキャンセルされました。", "キャンセルボタンが押されました。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                        End Select
                    ' A protocol error means the server answered with an error status, which is
                    ' shown as "not released yet".
                    Case "9"
                        MessageBox.Show("申し訳ありません。" & vbCrLf _
                                         & "[ " & pdfName & " ] は" & vbCrLf _
                                         & "まだリリースされていません。" & vbCrLf _
                                         & "リリースまで、もうしばらくお待ちください。" _
                                         , "pdfはまだありません" _
                                         , MessageBoxButtons.OK _
                                         , MessageBoxIcon.Information)
                        Exit Sub
                End Select
            End If
        Else
            ' Update mode: the server is checked even when a local copy exists, so a new version
            ' can replace it.
            Select Case PDF_NetCheck(fullUrl)
                Case "0", "8"
                    MessageBox.Show("[ " & pdfName & " ] は" & vbCrLf _
                                     & "インターネット上のサイトにリリースされている可能性がありますが" & vbCrLf _
                                     & "確認したところ、インターネット接続に問題があるようです。" & vbCrLf & vbCrLf _
                                     & "インターネット接続をご確認のうえ、もう一度お試しください。" _
                                     , "接続をご確認ください" _
                                     , MessageBoxButtons.OK _
                                     , MessageBoxIcon.Information)
                    Exit Sub
                Case "1"
                    result = MessageBox.Show("[ " & pdfName & " ] は" & vbCrLf _
                                     & "自動処理でインターネットからダウンロードして所定の場所で" & vbCrLf _
                                     & "上書き更新されると、通常表示できます。" & vbCrLf & vbCrLf _
                                     & "自動で一連の処理をおこなってもよろしいですか？" & vbCrLf & vbCrLf _
                                     & "　はい　　　：自動で上書き更新して通常表示する" & vbCrLf _
                                     & "　いいえ　　：事前にブラウザで表示して確認する" & vbCrLf _
                                     & "　キャンセル：なにもしない" _
                                     , "pdfが更新できます" _
                                     , MessageBoxButtons.YesNoCancel _
                                     , MessageBoxIcon.Information _
                                     , MessageBoxDefaultButton.Button1)
                    Select Case result
                        Case DialogResult.Yes
                            ' Only an existing file that cannot be renamed triggers the wait. A
                            ' missing file goes straight to the download.
                            If System.IO.File.Exists(fileName) = True AndAlso CheckFileUsing(fileName) Then
                                ' Repeats the prompt while the file is still locked, so the
                                ' download starts only after the viewer releases it or the user
                                ' cancels.
                                Do
                                    Dim resultOverWrite As DialogResult = MessageBox.Show("インストール済み pdf の上書き更新が選択されました。" & vbCrLf & vbCrLf _
                                             & "　次のＯＫボタンでダウンロードが開始されると" & vbCrLf _
                                             & "　従来版の pdf は上書きで更新されます。" & vbCrLf & vbCrLf _
                                             & "現在、[ " & pdfName & " ] は" & vbCrLf _
                                             & "他で開いているため、閉じられるのを待っています。" & vbCrLf & vbCrLf _
                                             & "更新対象の pdf を先に閉じてから、ＯＫを押してください。" _
                                             , "pdfの更新をはじめます" _
                                             , MessageBoxButtons.OKCancel _
                                             , MessageBoxIcon.Exclamation _
                                             , MessageBoxDefaultButton.Button1)
                                    If resultOverWrite = DialogResult.Cancel Then
                                        MessageBox.Show("処理はキャンセルされました。", "キャンセルボタンが押されました。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Exit Sub
                                    End If
                                Loop While CheckFileUsing(fileName) = True
                            End If

                            Try
                                ' The overwrite flag is True, so the older local copy is replaced
                                ' in place.
                                My.Computer.Network.DownloadFile(fullUrl, fileName, "", "", True, 60000, True,
                                                                  Microsoft.VisualBasic.FileIO.UICancelOption.DoNothing)
                            Catch ex As Exception
                                MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
                                Exit Sub
                            End Try
                            'ファイルの書き込みが完了するのを待つ
                            Dim documentDownLoadStat As Boolean = False
                            Do
                                If System.IO.File.Exists(fileName) = False Then
                                    Dim resultDownload As DialogResult = MessageBox.Show("説明書のインストール完了まで、もうしばらくお待ちください。" & vbCrLf & vbCrLf _
                                             & "ダウンロードと上書き更新の完了後にＯＫボタンを押すと" & vbCrLf _
                                             & "説明書を表示できます。" _
                                      , "説明書の取得中" _
                                      , MessageBoxButtons.OKCancel _
                                      , MessageBoxIcon.Information _
                                      , MessageBoxDefaultButton.Button1)
                                    If resultDownload = DialogResult.Cancel Then
                                        documentDownLoadStat = True
                                        MessageBox.Show("処理はキャンセルされました。", "キャンセルボタンが押されました。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                        Exit Sub
                                    End If
                                Else
                                    documentDownLoadStat = True
                                End If
                            Loop Until documentDownLoadStat = True
                        Case DialogResult.No
                            Process.Start(fullUrl)
                            Exit Sub
                        Case DialogResult.Cancel
                            MessageBox.Show("処理はキャンセルされました。", "キャンセルボタンが押されました。", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Exit Sub
                    End Select
                Case "9"
                    MessageBox.Show("申し訳ありません。" & vbCrLf _
                                     & "[ " & pdfName & " ] は" & vbCrLf _
                                     & "まだリリースされていません。" & vbCrLf _
                                     & "リリースまで、もうしばらくお待ちください。" _
                                     , "pdfはまだありません" _
                                     , MessageBoxButtons.OK _
                                     , MessageBoxIcon.Information)
                    Exit Sub
            End Select
        End If

        ' Reached only when the local file exists or the user confirmed the download. The file is
        ' launched by its name.
        Dim info As New ProcessStartInfo()
        Dim proc As New Process()

        Try
            With info
                .FileName = fileName
                .CreateNoWindow = False
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            proc.StartInfo = info
            ' Process.Start returns False when no new process is created, for example when an
            ' existing process is reused. That case is reported as a start failure.
            If proc.Start() = False Then
                MessageBox.Show("起動に失敗しました。", "エラー", MessageBoxButtons.OK)
            End If
        Catch ex As System.ComponentModel.Win32Exception
            ' A Win32Exception here covers cases such as a file that cannot be opened or has no
            ' associated program.
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        Catch ex As InvalidOperationException
            MessageBox.Show(ex.Message, "エラー", MessageBoxButtons.OK)
        End Try

    End Sub

    ''' <summary>
    ''' Sends a request to url and turns the outcome into a one-character code. The codes are "1"
    ''' for 200 OK, "8" for another status returned normally, "9" for an HTTP error status and "0"
    ''' for any other WebException. Other exception types are not caught and reach the caller. The
    ''' response body is never read; only the status is used.
    ''' </summary>
    Private Shared Function PDF_NetCheck(ByVal url As String) As String
        Dim pdfStatus As String = ""

        ' WebRequest.Create builds an HttpWebRequest for an http URL. The cast fails for other
        ' schemes.
        Dim req As HttpWebRequest = CType(WebRequest.Create(url), HttpWebRequest)
        Dim res As HttpWebResponse = Nothing

        Try
            'データを取得
            res = CType(req.GetResponse(), HttpWebResponse)
            'ステータスコードが「200 OK」の時
            If res.StatusCode = HttpStatusCode.OK Then
                'ステータスが OK の場合
                pdfStatus = "1"

            Else
                '200 OK 以外
                pdfStatus = "8"
            End If
            '応答したURIを表示する
            Console.WriteLine(res.ResponseUri)
            'ステータスコードとその説明を表示する
            Console.WriteLine("{0}:{1}", res.StatusCode, res.StatusDescription)

        Catch ex As WebException
            ' HttpWebRequest throws a ProtocolError for error statuses such as 404. The attached
            ' response is logged and closed before the method returns "9".
            If ex.Status = WebExceptionStatus.ProtocolError Then
                'プロトコルエラーの時、詳しい情報を取得するために、Responseを取得する
                Dim errres As HttpWebResponse = CType(ex.Response, HttpWebResponse)
                Console.WriteLine(errres.ResponseUri)
                Console.WriteLine("{0}:{1}", errres.StatusCode, errres.StatusDescription)
                errres.Close()

                pdfStatus = "9"
            Else
                'プロトコル・エラー以外
                Console.WriteLine(ex.Message)
                ' No HTTP response was received, for example on a DNS failure, refused connection
                ' or timeout.
                pdfStatus = "0"
            End If
        Finally
            ' Closes a successful response on every path, including after an exception thrown
            ' while logging.
            If res IsNot Nothing Then
                res.Close()
            End If
        End Try
        'success 1
        'not 200 OK 8
        'protocol error 9
        'other error 0
        Console.WriteLine(pdfStatus)
        Return pdfStatus
    End Function

    ''' <summary>
    ''' Returns True when the file exists but cannot be renamed, which is taken to mean another
    ''' process has it open. The test renames the file and then renames it back: a.pdf becomes
    ''' a.pdf.BK and then a.pdf again. A missing file returns False.
    ''' </summary>
    Private Shared Function CheckFileUsing(ByVal vstrFilePath As String) As Boolean
        Dim objFileInfo As FileInfo
        Dim strFileName As String

        ''FileInfoオブジェクトを作成する
        objFileInfo = New FileInfo(vstrFilePath)

        ' The name is saved first because MoveTo repoints objFileInfo, so Name becomes the ".BK"
        ' name after the first move.
        strFileName = objFileInfo.Name

        ''FileInfoが存在しなければFalse
        If Not objFileInfo.Exists Then
            ' A file that does not exist cannot be locked, and the caller then downloads without
            ' waiting.
            Return False
        End If

        ' Any failure in either move counts as in use. This includes an existing leftover ".BK"
        ' file, because MoveTo throws when the target exists. If only the second move fails, the
        ' file is left under its ".BK" name.
        Try
            ''FileInfoオブジェクトと同じディレクトリに、バックアップ用にリネーム
            objFileInfo.MoveTo(System.IO.Path.Combine(objFileInfo.DirectoryName, objFileInfo.Name + ".BK"))
            ''もとの名前に戻す
            objFileInfo.MoveTo(System.IO.Path.Combine(objFileInfo.DirectoryName, strFileName))

            ''ファイルをロックできたならFalse
            Return False
        Catch ex As Exception
            ''失敗したら、開かれている
            Return True
        End Try
    End Function

End Class
