''' <summary>
''' Checks whether the internet can be reached. Only then does it download named text files from a
''' fixed web folder, open pages in the browser, or compare this build's version with a list fetched
''' from that folder. Connected tests the local network first and then sends a HEAD request, and the
''' other methods call it before any network use. AppVersions links the rest: it fetches the list
''' through getText, decides whether a newer release exists, and through dialogs opens the installer
''' download or the overview page via webAccess.
''' </summary>
Public Class brabetroNet
    Public Shared Function Connected() As Boolean
        Dim sts As Boolean = False
        ' The adapter check needs no traffic, so the HEAD request runs only when some interface is
        ' up.
        If Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
            If IsInternetConnected() = True Then
                sts = True
            End If
        End If
        Return sts
    End Function

    Public Shared Function IsInternetConnected() As Boolean

        'yahoo.comにリクエストを送る
        Dim url As String = "http://www.yahoo.com"

        '戻り値（接続できたらTrue）
        IsInternetConnected = False

        Dim wr As Net.HttpWebRequest = Nothing
        Dim ws As Net.HttpWebResponse = Nothing

        ' Any failure falls into the empty Catch and leaves the result False, including the
        ' WebException that GetResponse raises for error statuses such as 404.
        Try
            'WebRequestの作成
            wr = CType(Net.WebRequest.Create(url), Net.HttpWebRequest)
            'メソッドは"HEAD"で、必要なことだけ問い合わせる
            wr.Method = "HEAD"

            'サーバーからの応答を受信するためのWebResponseを取得
            ws = CType(wr.GetResponse(), Net.HttpWebResponse)
            ' Writes the numeric status to the console as diagnostic output only.
            Console.WriteLine(CInt(ws.StatusCode))
            '接続OK
            IsInternetConnected = True

        Catch
            '接続NG

        Finally
            '閉じる
            If ws IsNot Nothing Then
                ws.Close()
            End If
        End Try

        Return IsInternetConnected
    End Function

    ''' <summary>
    ''' nettext is emptied first, so callers get an empty string when offline. Example: filename
    ''' AppVersions fetches AppVersions.txt from the fixed folder. Download errors are not caught;
    ''' they reach the caller after the client is disposed.
    ''' </summary>
    Public Shared Sub getText(ByVal filename As String, ByRef nettext As String)

        nettext = ""
        If Connected() = False Then
            Exit Sub
        End If

        Dim targetfile = "http://brabetro.jp/DataTexts/" & filename & ".txt"
        Dim wc As Net.WebClient = New Net.WebClient()
        Try
            wc.Encoding = System.Text.Encoding.UTF8
            nettext = wc.DownloadString(targetfile)
        Finally
            wc.Dispose()
        End Try

    End Sub

    Public Shared Sub webAccess(ByVal targetURL As String)
        '製作者サイトにアクセスする
        If Connected() = False Then
            MessageBox.Show("インターネットに接続されていることを確認してから" & vbCrLf &
                            "もう一度操作してください。", "インターネットに接続されていません",
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Passes the URL to the shell, which opens it in the default browser.
            Process.Start(targetURL)
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when a newer version is listed and the user chooses to download it. Being
    ''' offline, finding no matching line or answering No returns False.
    ''' </summary>
    Public Shared Function AppVersions() As Boolean
        '当アプリのバージョンの新旧を判定してバージョンアップを促す

        Dim bv As Boolean = False
        If Connected() = False Then
            Return bv
        End If

        'まず最新バージョンの情報を取得する
        Dim btxt As String = ""
        getText("AppVersions", btxt)

        'このアプリの製品名と現在のバージョン　（assebmly.info から取得）
        Dim an As String = My.Application.Info.AssemblyName
        Dim ds As String = My.Application.Info.Description
        Dim mj As Integer = My.Application.Info.Version.Major
        Dim mi As Integer = My.Application.Info.Version.Minor

        Dim new_v As String = ""
        Dim new_p As String = ""
        If btxt <> "" Then
            ' Each line is expected to hold four tab-separated fields: product name, major, minor
            ' and a release label. The first line whose name equals this assembly's name decides
            ' the result, and other lines are skipped.
            Dim sp1 As String() = btxt.Split(vbLf)
            Dim i As Integer
            For i = 0 To sp1.Length - 1
                If sp1(i) <> "" Then
                    Dim ln As String = sp1(i)
                    If ln.StartsWith(vbLf) Then ln = ln.Remove(0, 1)
                    Dim sp2 As String() = ln.Split(vbTab)
                    If sp2.Length = 4 Then
                        If sp2(0) = an Then
                            ' Example: the installed version is 1.05 and the listed line has major
                            ' 1 and minor 07. Val gives 1, which equals mj, so the text "07" is
                            ' compared as a string with "05". It is greater, so bv is set. A
                            ' higher major sets bv without looking at the minor.
                            Select Case Val(sp2(1))
                                Case Is < mj
                                    '新しいバージョンではないので終了
                                Case mj
                                    Select Case sp2(2)
                                        Case Is < mi.ToString("00")
                                            '新しいバージョンではないので終了
                                        Case mi.ToString("00")
                                            '新しいバージョンではないので終了
                                        Case Is > mi.ToString("00")
                                            bv = True
                                            '新しいバージョンあり！
                                    End Select
                                Case Is > mj
                                    bv = True
                                    '新しいバージョンあり！
                            End Select
                            ' Built from the matched line even when it is not newer, but shown
                            ' only when bv is True.
                            new_v = sp2(1) & "." & sp2(2)
                            new_p = "（" & sp2(3) & " 公開版）"
                            Exit For
                        End If
                    End If
                End If
            Next
        End If

        Dim frs As String = ""
        If Form1.Merchandised = True Then
            frs = "　当アプリのバージョンアップは [無料] となっています。" & vbCrLf
        Else
            frs = "　当アプリと同じく、バージョンアップも [無料] です。" & vbCrLf
        End If

        If bv = True Then
            Dim msg As String = ds & " を" & vbCrLf &
                                "いつもご愛用いただき、誠にありがとうございます。" & vbCrLf & vbCrLf &
                                "さて、当アプリ [" & an & "] は" & vbCrLf &
                                "このたび バージョンアップ して" & vbCrLf &
                                "最新版を 製作者サイト [brabetro.jp] に 公開いたしました。" & vbCrLf & vbCrLf &
                                "　　　　最新バージョン： " & new_v & "　　　←　" & mj.ToString & "." & mi.ToString("00") & vbCrLf &
                                "　　　　　" & new_p & "　　　（お使いのバージョン）" & vbCrLf & vbCrLf &
                                frs &
                                "　この機会に、作業を一時中断して バージョンアップしておくと" & vbCrLf &
                                "　最新版となった当アプリを、すぐに使い始めることができます。" & vbCrLf & vbCrLf &
                                "いますぐバージョンアップするため、当アプリを一旦終了して" & vbCrLf &
                                "製作者サイトから 当アプリの最新版をダウンロードしますか？" & vbCrLf & vbCrLf &
                                "（ [はい] を選ぶと、[brabetro.jp] にある最新版インストーラの" & vbCrLf &
                                "　　　　ダウンロードを開始して、当アプリは一旦終了します。）" & vbCrLf & vbCrLf &
                                "●ダウンロードされるファイルは、.zip形式の圧縮ファイルです。" & vbCrLf &
                                "　インストーラは、圧縮ファイルを展開(解凍)した中にあります。" & vbCrLf & vbCrLf &
                                "（ブラウザに現れる白いページは、ダウンロード用のダミーです。" & vbCrLf &
                                "　　　ダウンロード後は不要ですので消すようにしてください。）" & vbCrLf & vbCrLf &
                                "●展開したインストーラ(.exe)は、ダブルクリックで起動します。" & vbCrLf &
                                "　起動後の暗転画面に表示される「ユーザーアカウント制御」では" & vbCrLf &
                                "　「許可」が与えられた場合のみ、インストール画面へ進みます。"
            Dim ans As DialogResult = MessageBox.Show(msg, "バージョンアップ情報", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ' Yes keeps bv True and opens the installer download, named from the assembly name
            ' with its spaces removed.
            If ans = DialogResult.Yes Then
                bv = True
                webAccess("http://brabetro.jp/Downloads/Softwares/" & an.Replace(" ", "") & "_Install.zip")
            Else
                ' Declining clears bv, so the caller sees False, and a second dialog offers the
                ' overview page instead.
                bv = False
                Dim wk As DialogResult = MessageBox.Show("今回のバージョンアップは回避されました。" & vbCrLf &
                                                         "　当アプリ " & ds & vbCrLf &
                                                         "　は、従来版（version " & mj.ToString & "." & mi.ToString("00") & "）のまま、処理を続けます。" & vbCrLf & vbCrLf &
                                                         "念のため WEBブラウザに 当アプリの紹介ページを表示しますか？" & vbCrLf &
                                                         "　　（インストーラは紹介ページからもダウンロードできます。）" & vbCrLf & vbCrLf &
                                                         "　はい・・・・紹介ページを表示して、次へ進む" & vbCrLf &
                                                         "　いいえ・・・紹介ページを表示せずに次へ進む",
                                                         "バージョンアップはキャンセルされました",
                                                         MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                If wk = DialogResult.Yes Then
                    webAccess("http://brabetro.jp/Overview/" & an.Replace(" ", "") & ".html")
                End If
            End If
        End If

        Return bv
    End Function

End Class
