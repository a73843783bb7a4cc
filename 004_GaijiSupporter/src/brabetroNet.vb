' Provides shared helpers for network checks, text download, opening URLs and an update check.
' Connected checks that a network interface is up and then sends a live HEAD request. getText,
' webAccess and AppVersions all go through Connected before doing anything online. AppVersions
' fetches the version list through getText and parses it as LF-separated lines. Each line holds
' tab-separated fields: assembly name, major, minor and publication label. When a newer version is
' found, the user is offered a download or the overview page, and both are opened through
' webAccess.
Imports System.Net
Imports System.Net.NetworkInformation

Public Class brabetroNet

    ''' <summary>
    ''' インターネットへの接続が可能か否かを調べる
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function Connected() As Boolean

        Dim returnValue As Boolean = False

        ' AndAlso short-circuits, so no HTTP request is sent when no network interface is
        ' available.
        If NetworkInterface.GetIsNetworkAvailable AndAlso IsInternetConnected() Then
            returnValue = True
        End If

        Return returnValue

    End Function


    ''' <summary>
    ''' 実際にwww.yahoo.comへ接続しテストしてみる
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function IsInternetConnected() As Boolean

        Dim returnValue As Boolean = False
        Dim webURL As String = "http://www.yahoo.com"

        Dim request As HttpWebRequest = Nothing
        Dim response As HttpWebResponse = Nothing
        Try
            ' A HEAD request fetches only the status and headers, which is enough to prove the
            ' server is reachable.
            request = DirectCast(WebRequest.Create(webURL), HttpWebRequest)
            request.Method = "HEAD"
            ' GetResponse throws a WebException for failed connections, timeouts and error
            ' statuses. The empty Catch turns any of these into a False result, so True means a
            ' successful response arrived.
            response = DirectCast(request.GetResponse(), HttpWebResponse)
            Console.WriteLine(response.StatusCode)
            returnValue = True
        Catch
        Finally
            ' Closing the response releases the connection, including on the success path.
            If response IsNot Nothing Then
                response.Close()
            End If
        End Try

        Return returnValue

    End Function


    ''' <summary>
    ''' Fills nettext with the text for filename, or leaves it empty when offline. A download
    ''' failure is not caught here and propagates to the caller.
    ''' </summary>
    Public Shared Sub getText(ByVal filename As String, ByRef nettext As String)

        Dim dbg As Boolean = True
        ' Runs only when dbg is False. When the assembly path contains "Debug", the text comes
        ' from a local file and not from the server.
        If Not dbg Then
            Dim root As String = System.Reflection.Assembly.GetExecutingAssembly.Location
            If (root.Contains("Debug")) Then
                ' デバッグ動作であれば、プロジェクトルートに置いてある"XXXX_Debug.txt"を返す
                For i As Integer = 0 To 5
                    ' Cuts one trailing path segment per pass, for at most six passes, stopping at
                    ' a folder ending in "Projects". For example,
                    ' ...\Projects\App\bin\Debug\App.exe reaches ...\Projects after four cuts.
                    root = root.Substring(0, root.LastIndexOf("\"))
                    If root.EndsWith("Projects") Then
                        Exit For
                    End If
                Next
                Dim tmpmpath As String = root & "\" & filename & "_Debug.txt"
                If Not System.IO.File.Exists(tmpmpath) Then
                    Exit Sub
                End If
                Dim tmpReader As New System.IO.StreamReader(tmpmpath)
                nettext = tmpReader.ReadToEnd()
                tmpReader.Close()
                ' Carriage returns are removed so the text is LF-only, matching how AppVersions
                ' splits lines on vbLf.
                nettext = nettext.Replace(vbCr, "")

                Exit Sub
            End If
        End If

        ' Cleared before the connectivity check, so an offline call always yields an empty string.
        nettext = ""

        If Connected() = False Then
            Exit Sub
        End If

        ' The remote file name is filename plus ".txt". For example, AppVersions requests
        ' "AppVersions.txt".
        Dim neturl As String = "http://app-author.example/DataTexts/" & filename & ".txt"

        Dim wc As WebClient = New WebClient
        Try
            ' UTF-8 is set as the encoding used to decode the downloaded text, which contains
            ' Japanese.
            wc.Encoding = System.Text.Encoding.UTF8
            nettext = wc.DownloadString(neturl)
        Finally
            wc.Dispose()
        End Try

    End Sub


    Public Shared Sub webAccess(ByVal targetURL As String)

        ' Connectivity is checked first, and a warning is shown instead of launching the browser
        ' when offline.
        If Not brabetroNet.Connected Then
            MessageBox.Show("インターネットに接続されていることを確認してから" & vbCrLf & "もう一度操作してください。", "インターネットに接続されていません", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' .NET4.0から Startメソッドのパラメータに URL文字列も指定可能となった。
        Process.Start(targetURL)

    End Sub


    ''' <summary>
    ''' ret is never assigned after this line, so every path returns False. The outcome reaches the
    ''' user only through the message boxes.
    ''' </summary>
    Public Shared Function AppVersions() As Boolean
        '「製作者サイトに製作した時点で入力したバージョン一覧」と同期を取る
        Dim ret As Boolean = False
        Dim NewVerFlg As Boolean = False

        ' When offline it returns at once without showing anything. getText then checks Connected
        ' again, so this path sends two HEAD requests.
        If brabetroNet.Connected = False Then Return ret

        Dim tmpnetText As String = ""
        getText("AppVersions", tmpnetText)

        Dim MyAsmName As String = My.Application.Info.AssemblyName
        Dim MyPrdName As String = My.Application.Info.ProductName
        Dim MyCmpName As String = My.Application.Info.CompanyName
        Dim MyCpyRight As String = My.Application.Info.Copyright
        Dim MyDescript As String = My.Application.Info.Description

        Dim vMaj As Integer = My.Application.Info.Version.Major
        Dim vMin As Integer = My.Application.Info.Version.Minor
        Dim vBld As Integer = My.Application.Info.Version.Build
        Dim vRev As Integer = My.Application.Info.Version.Revision
        Dim vMajRev As Short = My.Application.Info.Version.MajorRevision
        Dim vMonRev As Short = My.Application.Info.Version.MinorRevision


        ' ==================================================================================
        Dim dbgFlg As Boolean = False
        If dbgFlg Then
            MessageBox.Show(tmpnetText & vbCrLf & MyAsmName & vbTab & vMaj.ToString & "." & vMin.ToString("00") & vbCrLf & _
                            vMaj.ToString & " " & vMin.ToString("00") & " " & vBld.ToString & " " & vRev.ToString & vbCrLf & _
                            vMajRev.ToString & " " & vMonRev.ToString & vbCrLf & _
                            MyAsmName & vbCrLf & MyPrdName & vbCrLf & MyCmpName & vbCrLf & MyCpyRight & vbCrLf & MyDescript)
        End If


        ' ==================================================================================
        Dim HaveText As String = ""
        Dim tmpVer As String = ""
        Dim tmpPub As String = ""
        Dim mylines() As String
        Dim myitems() As String
        Dim lvText As String

        If tmpnetText <> "" Then
            ' Splitting on LF works because getText's server text has CR removed only in the
            ' local-file branch, so server lines may still end with CR. The last field is then the
            ' one that carries it.
            mylines = tmpnetText.Split(vbLf)
            For i As Integer = 0 To mylines.Length - 1
                If mylines(i) <> "" Then
                    lvText = mylines(i)
                    If lvText.StartsWith(vbLf) Then
                        lvText = lvText.Remove(0, 1)
                    End If

                    myitems = lvText.Split(vbTab)
                    ' Only lines with exactly four tab-separated fields are considered, and the
                    ' first one whose name equals the assembly name is used.
                    If myitems.Length = 4 Then
                        If myitems(0) = MyAsmName Then

                            If dbgFlg Then
                                MessageBox.Show("HIT!")
                            End If

                            ' The major version is compared as a number. The minor version is
                            ' compared as a string, so server minor values must keep the same
                            ' digit count as the local ones.
                            Select Case Val(myitems(1))
                                ' Val gives 0 for non-numeric text, so such a line counts as an
                                ' older major version. For example, a server major of 2 against a
                                ' local 1 sets NewVerFlg. An equal major goes on to the minor
                                ' check, where "05" against local 4, formatted as "04", is newer.
                                Case Is < vMaj
                                Case Is = vMaj
                                    Select Case myitems(2)
                                        Case Is < vMin.ToString("00")
                                        Case Is = vMin.ToString("00")
                                        Case Is > vMin.ToString("00")
                                            NewVerFlg = True
                                        Case Else
                                    End Select
                                Case Is > vMaj
                                    NewVerFlg = True
                                Case Else
                            End Select

                            ' The displayed version and publication label come from the matching
                            ' line whether or not it is newer.
                            tmpVer = myitems(1) & "." & myitems(2)
                            tmpPub = "（" & myitems(3) & " 公開版）"

                            Exit For
                        End If
                    End If
                End If
            Next
        End If

        ' ==================================================================================
        HaveText = ""
        ' Picks the wording of the note, and both variants say the upgrade is free.
        If Form1.Merchandised Then
            HaveText = "　当アプリのバージョンアップは [無料] となっています。" & vbCrLf
        Else
            HaveText = "　当アプリと同じく、バージョンアップも [無料] です。" & vbCrLf
        End If

        Dim DlgResult As DialogResult

        ' A dialog appears only when a newer version was found, and up-to-date or unmatched cases
        ' stay silent.
        If NewVerFlg Then

            DlgResult = MessageBox.Show(MyDescript & " を" & vbCrLf & _
                            "いつもご愛用いただき、誠にありがとうございます。" & vbCrLf & _
                            "" & vbCrLf & _
                            "さて、当アプリ [" & MyAsmName & "] は" & vbCrLf & _
                            "このたび バージョンアップ して" & vbCrLf & _
                            "最新版を 製作者サイト [app-author.example] に 公開いたしました。" & vbCrLf & _
                            "" & vbCrLf & _
                            "　　　　最新バージョン： " & tmpVer & "　　　←　" & vMaj.ToString & "." & vMin.ToString("00") & vbCrLf & _
                            "　　　　　" & tmpPub & "　　　（お使いのバージョン）" & vbCrLf & _
                            "" & vbCrLf & _
                            HaveText & "　この機会に バージョンアップしておくと" & vbCrLf & _
                            "　最新版となった当アプリを、すぐにも使い始めることができます。" & vbCrLf & _
                            "" & vbCrLf & _
                            "バージョンアップするため、製作者サイト[app-author.example] から" & vbCrLf & _
                            "当アプリの最新版をダウンロードしますか？" & vbCrLf & _
                            "" & vbCrLf & _
                            "（ [はい] を選ぶと、[app-author.example] にある最新版インストーラの" & vbCrLf & _
                            "　　　　ダウンロードを開始しします。）" & vbCrLf & _
                            "" & vbCrLf & _
                            "●ダウンロードされるファイルは、.zip形式の圧縮ファイルです。" & vbCrLf & _
                            "　インストーラは、圧縮ファイルを展開(解凍)した中にあります。" & vbCrLf & _
                            "" & vbCrLf & _
                            "（ブラウザに現れる白いページは、ダウンロード用のダミーです。" & vbCrLf & _
                            "　　　ダウンロード後は不要ですので消すようにしてください。）" & vbCrLf & _
                            "" & vbCrLf & _
                            "●展開したインストーラ(.exe)は、ダブルクリックで起動します。" & vbCrLf & _
                            "　起動後の暗転画面に表示される「ユーザーアカウント制御」では" & vbCrLf & _
                            "　「許可」が与えられた場合のみ、インストール画面へ進みます。" _
                            , "バージョンアップ情報" _
                            , MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            If DlgResult = System.Windows.Forms.DialogResult.Yes Then
                ' Spaces are removed from the assembly name to form the zip name, e.g. "My App"
                ' becomes "MyApp_Install.zip".
                webAccess("https://app-author.example/Downloads/Softwares/" & MyAsmName.Replace(" ", "") & "_Install.zip")
            Else
                ' Declining the download leads to a second prompt offering the overview page.
                ' webAccess checks connectivity again before opening it.
                DlgResult = MessageBox.Show("今回のバージョンアップは回避されました。" & vbCrLf & _
                            "　当アプリ " & MyDescript & vbCrLf & _
                            "　は、従来版（version " & vMaj.ToString & "." & vMin.ToString("00") & "）のまま、処理を続けます。" & vbCrLf & _
                            "" & vbCrLf & _
                            "念のため WEBブラウザに 当アプリの紹介ページを表示しますか？" & vbCrLf & _
                            "　　（インストーラは紹介ページからもダウンロードできます。）" & vbCrLf & _
                            "" & vbCrLf & _
                            "　はい・・・・紹介ページを表示して、次へ進む" & vbCrLf & _
                            "　いいえ・・・紹介ページを表示せずに次へ進む" _
                            , "バージョンアップはキャンセルされました" _
                            , MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                If DlgResult = System.Windows.Forms.DialogResult.Yes Then
                    webAccess("https://app-author.example/Overview/" & MyAsmName.Replace(" ", "") & ".html")
                End If
            End If

        End If

        Return ret

    End Function

End Class
