''' <summary>
''' Network helpers: a connectivity test, fetching text files from a fixed web site, opening pages
''' in the browser, and an update check. Connected first asks whether any network adapter is up and
''' only then sends a HEAD request, and getText, webAccess and AppVersions call it before going
''' online. AppVersions downloads the version list through getText and looks for this assembly's
''' line. When that line names a newer version, it offers to open the installer download or, failing
''' that, the overview page, both through webAccess.
''' </summary>
Public Class brabetroNet
    Public Shared Function Connected() As Boolean
        ' GetIsNetworkAvailable only reports an adapter that is up, which does not prove internet
        ' access, so the HTTP probe runs too; doing the cheap test first avoids waiting on a
        ' request when no adapter is up.
        Dim judge As Boolean = False
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
            If IsInternetConnected() Then judge = True
        End If
        Return judge
    End Function

    Public Shared Function IsInternetConnected() As Boolean

        Dim targetUrl As String = "http://www.yahoo.com"
        IsInternetConnected = False

        Dim request As System.Net.HttpWebRequest = Nothing
        Dim response As System.Net.HttpWebResponse = Nothing

        Try
            ' HEAD asks for headers only. GetResponse throws WebException for error statuses,
            ' timeouts and name-lookup failures, and the empty Catch turns any exception into
            ' False.
            request =
              CType(System.Net.WebRequest.Create(targetUrl), System.Net.HttpWebRequest)
            request.Method = "HEAD"

            response = CType(request.GetResponse(), System.Net.HttpWebResponse)
            ' Writes the numeric status code, e.g. 200, to the console; nothing reads it.
            Console.WriteLine(CInt(response.StatusCode))

            IsInternetConnected = True
        Catch
        Finally
            ' Closing the response in Finally frees the connection whether the probe succeeded or
            ' not.
            If response IsNot Nothing Then
                response.Close()
            End If
        End Try

    End Function


    Public Shared Sub getText(ByVal filename As String, ByRef nettext As String)
        Dim RunMode As Boolean = True
        If RunMode = False Then
            Dim MyExePath As String = Reflection.Assembly.GetExecutingAssembly.Location
            If MyExePath.Contains("Debug") Then
                Dim FlPath As String
                Dim MDcount As Integer = 0
                Do
                    MyExePath = MyExePath.Substring(0, MyExePath.LastIndexOf("\"))
                    If MyExePath.EndsWith("Projects") Then Exit Do
                    MDcount += 1
                    If MDcount > 5 Then Exit Do
                Loop

                FlPath = MyExePath & "\" & filename & "_Debug.txt"
                If System.IO.File.Exists(FlPath) Then

                Else
                    Exit Sub
                End If
                Dim sr As System.IO.StreamReader = New System.IO.StreamReader(FlPath)
                nettext = sr.ReadToEnd()
                sr.Close()
                nettext = nettext.Replace(vbCr, "")
                Exit Sub
            End If
        End If

        '以下インターネットからの取得処理
        nettext = ""
        ' nettext is reset to "" before this check, so an offline caller gets an empty string
        ' instead of its earlier value.
        If Not Connected() Then
            Exit Sub
        End If

        '最初にデータを読み込む
        'レスポンスのメッセージボディをダウンロードする
        Dim uriStr = "http://brabetro.jp/DataTexts/" & filename & ".txt" '製作者サイトの呼び出し元
        ' The address is filename plus .txt under a fixed folder of the site. Without the Encoding
        ' line, DownloadString would decode the body with the WebClient default encoding.
        Using wc As New System.Net.WebClient()
            wc.Encoding = System.Text.Encoding.UTF8 '★UTF-8で読みこむ時は、この1行が必要！
            ' A download failure (an error status or a timeout) leaves nettext "", as offline does.
            Try
                ' Only WebException is caught; any other exception reaches the caller.
                nettext = wc.DownloadString(uriStr)
            Catch ex As System.Net.WebException
            End Try
        End Using
    End Sub

    Public Shared Sub webAccess(ByVal targetURL As String)
        ' Re-checks connectivity on every call, so each link costs one HEAD request; when offline
        ' the user gets a warning and no browser is started.
        If brabetroNet.Connected = False Then
            MessageBox.Show("インターネットに接続されていることを確認してから" & vbCrLf & _
            "もう一度操作してください。", _
            "インターネットに接続されていません", _
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            System.Diagnostics.Process.Start(targetURL)
        End If
    End Sub

    ''' <summary>
    ''' 最新バージョン情報を取得して通知する基本コード
    ''' </summary>
    Public Shared Function AppVersions() As Boolean

        '処理用
        Dim AppVers As Boolean = False

        Dim QvTxt As Boolean

        Dim CorrectVer As Boolean = False

        ' Returns at once when offline, before any text is fetched.
        If brabetroNet.Connected = False Then Return AppVers

        Dim topicName As String
        topicName = ""

        ' Expected format: one line per app, with four tab-separated fields: assembly name, major,
        ' minor and a kind label shown in the dialog.
        getText("AppVersions", topicName)

        Dim myAssmblyName As String =
            My.Application.Info.AssemblyName
        Dim myProductName As String =
            My.Application.Info.ProductName
        Dim myCompanyName As String =
            My.Application.Info.CompanyName
        Dim myCopyright As String =
            My.Application.Info.Copyright
        Dim myDescription As String =
            My.Application.Info.Description

        Dim myAppVersionMajor As Integer =
            My.Application.Info.Version.Major
        Dim myAppVersionMinor As Integer =
            My.Application.Info.Version.Minor
        Dim myAppVersionBuild As Integer =
            My.Application.Info.Version.Build
        Dim myAppVersionRevision As Integer =
            My.Application.Info.Version.Revision

        Dim myMajorRevision As Int16 =
            My.Application.Info.Version.MajorRevision
        Dim myMinorRevision As Int16 =
            My.Application.Info.Version.MinorRevision

        QvTxt = False

        If QvTxt = True Then
            MessageBox.Show(topicName & vbCrLf & _
                           myAssmblyName & vbTab & _
                           myAppVersionMajor.ToString & "." & _
                                myAppVersionMinor.ToString("00") & vbCrLf & _
                           myAppVersionMajor.ToString & " " & _
                                myAppVersionMinor.ToString("00") & " " & _
                                myAppVersionBuild.ToString & " " & _
                                myAppVersionRevision.ToString & vbCrLf & _
                           myMajorRevision.ToString & " " & myMinorRevision.ToString & vbCrLf & _
                            myAssmblyName & vbCrLf & _
                            myProductName & vbCrLf & _
                            myCompanyName & vbCrLf & _
                            myCopyright & vbCrLf & _
                            myDescription)
        End If

        Dim OCversionNo As String = ""
        Dim OCversionKind As String = ""

        Dim PrepareSPL() As String
        Dim PrepSplit As String

        Dim en_VersionTags() As String
        If topicName <> "" Then

            ' Splits on LF only; empty lines are skipped and lines without exactly four fields are
            ' ignored.
            PrepareSPL = topicName.Split(vbLf)
            For gsn = 0 To PrepareSPL.Length - 1
                If PrepareSPL(gsn) <> "" Then
                    PrepSplit = PrepareSPL(gsn)
                    If PrepSplit.StartsWith(vbLf) Then PrepSplit = PrepSplit.Remove(0, 1)

                    en_VersionTags = PrepSplit.Split(vbTab)
                    If en_VersionTags.Length = 4 Then
                        ' The first line naming this assembly decides, and Exit For stops the
                        ' search there; its version is kept for the message even when it is not
                        ' newer.
                        If en_VersionTags(0) = myAssmblyName Then
                            If QvTxt = True Then
                                MessageBox.Show("HIT!")
                            End If
                            ' The major is compared as a number and the minor as text. Minor
                            ' uses the "00" form, so a published "07" is newer than a running 1.05.
                            Select Case Val(en_VersionTags(1))
                                ' Val reads the leading number of the field, so a published major
                                ' of 2 against a running 1 offers the update whatever the minor
                                ' is, and a smaller major never does.
                                Case Is < myAppVersionMajor
                                Case myAppVersionMajor
                                    Select Case en_VersionTags(2)
                                        Case Is < myAppVersionMinor.ToString("00")
                                        Case myAppVersionMinor.ToString("00")
                                        Case Is > myAppVersionMinor.ToString("00")
                                            CorrectVer = True
                                    End Select
                                Case Is > myAppVersionMajor
                                    CorrectVer = True
                            End Select
                            OCversionNo = en_VersionTags(1) & "." & en_VersionTags(2)
                            OCversionKind = "（" & en_VersionTags(3) & " 公開版）"
                            Exit For
                        End If
                    End If
                End If
            Next
        End If

        Dim GFMsg As String = ""

        ' Merchandised on Form1 picks which wording of the free-update line goes into the message.
        If Form1.Merchandised = True Then
            GFMsg = "　当アプリのバージョンアップは [無料] となっています。" & vbCrLf
        Else
            GFMsg = "　当アプリと同じく、バージョンアップも [無料] です。" & vbCrLf
        End If

        ' Nothing is shown unless a newer version was found.
        If CorrectVer = True Then

            Dim msg As String =
             myDescription & " を" & vbCrLf & _
            "いつもご愛用いただき、誠にありがとうございます。" & vbCrLf & vbCrLf & _
            "さて、当アプリ [" & myAssmblyName & "] は" & vbCrLf & _
            "このたび バージョンアップ して" & vbCrLf & _
            "最新版を 製作者サイト [brabetro.jp] に 公開いたしました。" & vbCrLf & vbCrLf & _
                "　　　　最新バージョン： " & OCversionNo & _
                    "　　　←　" & myAppVersionMajor.ToString & "." & _
                                myAppVersionMinor.ToString("00") & vbCrLf & _
                "　　　　　" & OCversionKind & _
                    "　　　（お使いのバージョン）" & vbCrLf & vbCrLf & _
                          GFMsg & _
                "　この機会に バージョンアップしておくと" & vbCrLf & _
                "　最新版となった当アプリを、すぐにも使い始めることができます。" & vbCrLf & vbCrLf & _
            "バージョンアップするため、製作者サイト[brabetro.jp] から" & vbCrLf & _
            "当アプリの最新版をダウンロードしますか？" & vbCrLf & vbCrLf & _
            "（ [はい] を選ぶと、[brabetro.jp] にある最新版インストーラの" & vbCrLf & _
                "　　　　ダウンロードを開始しします。）" & vbCrLf & vbCrLf & _
            "●ダウンロードされるファイルは、.zip形式の圧縮ファイルです。" & vbCrLf & _
            "　インストーラは、圧縮ファイルを展開(解凍)した中にあります。" & vbCrLf & vbCrLf & _
            "（ブラウザに現れる白いページは、ダウンロード用のダミーです。" & vbCrLf & _
                "　　　ダウンロード後は不要ですので消すようにしてください。）" & vbCrLf & vbCrLf & _
            "●展開したインストーラ(.exe)は、ダブルクリックで起動します。" & vbCrLf & _
            "　起動後の暗転画面に表示される「ユーザーアカウント制御」では" & vbCrLf & _
            "　「許可」が与えられた場合のみ、インストール画面へ進みます。"

            Dim rchAns As DialogResult = _
            MessageBox.Show(msg, _
            "バージョンアップ情報", _
            MessageBoxButtons.YesNo, _
            MessageBoxIcon.Information, _
            MessageBoxDefaultButton.Button1)

            If rchAns = DialogResult.Yes Then
                ' The installer address is built from the assembly name with spaces removed, e.g.
                ' "My App" gives MyApp_Install.zip.
                webAccess("https://brabetro.jp/Downloads/Softwares/" & myAssmblyName.Replace(" ", "") & "_Install.zip")
            Else

                Dim msgNo As String = _
                "今回のバージョンアップは回避されました。" & vbCrLf & _
                "　当アプリ " & _
                myDescription & vbCrLf & _
                "　は、従来版（version " & myAppVersionMajor.ToString & "." & _
                                myAppVersionMinor.ToString("00") & _
                "）のまま、処理を続けます。" & vbCrLf & vbCrLf & _
                "念のため WEBブラウザに 当アプリの紹介ページを表示しますか？" & vbCrLf & _
                "　　（インストーラは紹介ページからもダウンロードできます。）" & vbCrLf & vbCrLf & _
                "　はい・・・・紹介ページを表示して、次へ進む" & vbCrLf & _
                "　いいえ・・・紹介ページを表示せずに次へ進む"

                Dim ChkNo As DialogResult = _
                MessageBox.Show(msgNo, _
                "バージョンアップはキャンセルされました", _
                MessageBoxButtons.YesNo, _
                MessageBoxIcon.Information, _
                MessageBoxDefaultButton.Button1)
                ' Declining the update leads to this second prompt; Yes here opens the overview
                ' page built from the same space-less name.
                If ChkNo = DialogResult.Yes Then
                    webAccess("https://brabetro.jp/Overview/" & myAssmblyName.Replace(" ", "") & ".html")
                End If

            End If
        End If

        Return AppVers
    End Function
End Class
