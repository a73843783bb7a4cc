''' <summary>
''' Checks for a companion font-download tool at one fixed install path and either launches it or
''' offers to open its introduction web page. The single shared method works entirely through modal
''' message boxes: one Yes/No question, then one OK notice whose wording depends on the answer. On
''' every branch, the closing notice tells the user to restart this application so newly installed
''' fonts are picked up. Nothing is returned and no state is kept between calls.
''' </summary>
Public Class ClassAPP
    Public Shared Sub JalraNix()
        ' This is the standard folder for installed programs; it is combined below with the
        ' company name and the tool's name.
        Dim prgFilesPath = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)

        ' CompanyName comes from this assembly's attributes, so changing it in the project
        ' settings changes where the tool is searched for.
        Dim CoName = My.Application.Info.CompanyName
        Dim AsmName = My.Application.Info.AssemblyName

        Dim AppStemName = "JalraNix"
        Dim AppFileName = AppStemName & ".exe"

        ' The tool is looked for only at ProgramFiles\CompanyName\JalraNix\JalraNix.exe. In
        ' a 32-bit process on 64-bit Windows, ProgramFiles resolves to the x86 folder.
        Dim AppPth = System.IO.Path.Combine(prgFilesPath,
                                            CoName,
                                            AppStemName,
                                            AppFileName)

        ' The page address is built from the same stem name, so renaming the tool also changes
        ' which page is opened.
        Dim InfPgeLnk = "https://software.example/Overview/" & AppStemName & ".html"

        Dim RsltYN As DialogResult

        ' Only the file's existence is checked; a file that exists but cannot start makes
        ' Process.Start throw later.
        If (System.IO.File.Exists(AppPth) = False) Then

            ' The default button is No (Button2), so pressing Enter declines opening the browser.
            RsltYN = MessageBox.Show(
                "推奨フォントをまとめてダウンロードできる、当方提供アプリ" & vbCrLf &
                "[" & AppStemName & "] が 所定の場所にインストールされていません。" & vbCrLf &
                vbCrLf &
                "（所定の場所とは異なる場所にインストールが済んでいる場合は" & vbCrLf &
                "　インストールされた場所から、手動にて起動してください。）" & vbCrLf &
                vbCrLf &
                "対象アプリは完全無料のフリーソフトとしてご提供しています。" & vbCrLf &
                vbCrLf &
                "対象アプリをダウンロード・インストールできるようにするため" & vbCrLf &
                "[software.example] にある対象アプリの紹介WEBページを開きますか？",
                "対象アプリが見当たりません",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Exclamation,
                MessageBoxDefaultButton.Button2
            )

            If RsltYN = DialogResult.Yes Then

                ' Passing a URL to Process.Start relies on the shell to open it in the default
                ' browser; the notice below appears at once, without waiting for the page to load.
                System.Diagnostics.Process.Start(InfPgeLnk)
                MessageBox.Show(
                     "ご利用のWEBブラウザを使って、当方提供アプリ" & vbCrLf &
                     "[" & AppStemName & "] の紹介ページを開きました。" & vbCrLf &
                     vbCrLf &
                     "（回線の状況等により、表示に時間がかかる場合があります。）" & vbCrLf &
                     vbCrLf &
                     "このアプリをインストールして利用すると" & vbCrLf &
                     "推奨フォントをまとめてダウンロード・インストールでき、" & vbCrLf &
                     "表示できない文字のフォントを探すなどの手間が省けます。" & vbCrLf &
                     vbCrLf &
                     "フォントをインストールした後、当アプリ [" & AsmName & "] に" & vbCrLf &
                     "フォントを認識させるには、当アプリを再起動してください。",
                     "[" & AppStemName & "] ページを表示しました",
                     MessageBoxButtons.OK,
                     MessageBoxIcon.Information
                 )
            Else
                MessageBox.Show(
                     "推奨フォントは他の手段で入手してください。" & vbCrLf &
                     vbCrLf &
                     "フォントをインストールした後、当アプリ [" & AsmName & "] に" & vbCrLf &
                     "フォントを認識させるには、当アプリを再起動してください。",
                     "処理はキャンセルされました",
                     MessageBoxButtons.OK,
                     MessageBoxIcon.Information
                 )
            End If

        Else
            ' Here the default is Yes (Button1), the reverse of the missing-tool prompt, so
            ' pressing Enter launches the tool.
            RsltYN = MessageBox.Show(
                "推奨フォントまとめてダウンロードできる、" & vbCrLf &
                "当方提供アプリ [" & AppStemName & "] を起動できます。" & vbCrLf &
                vbCrLf &
                "対象アプリを起動してよろしいですか？",
                "関連アプリ起動前の確認",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Information,
                MessageBoxDefaultButton.Button1
            )

            If RsltYN = DialogResult.Yes Then

                ' The tool is started but not waited for, so the notice below shows while it is
                ' still running.
                Dim PrcLstInf = System.Diagnostics.Process.Start(AppPth)
                MessageBox.Show(
                     "推奨フォントのダウンロード用アプリを起動しました。" & vbCrLf &
                     vbCrLf &
                     "フォントをインストールした後、当アプリ [" & AsmName & "] に" & vbCrLf &
                     "フォントを認識させるには、当アプリを再起動してください。",
                     "[" & AppStemName & "] を起動しました",
                     MessageBoxButtons.OK,
                     MessageBoxIcon.Information
                 )

            Else
                MessageBox.Show(
                     "推奨フォントは他の手段で入手してください。" & vbCrLf &
                     vbCrLf &
                     "フォントをインストールした後、当アプリ [" & AsmName & "] に" & vbCrLf &
                     "フォントを認識させるには、当アプリを再起動してください。",
                     "処理はキャンセルされました",
                     MessageBoxButtons.OK,
                     MessageBoxIcon.Information
                 )
            End If
        End If
    End Sub
End Class
