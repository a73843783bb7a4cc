' Builds the font list window when the form loads, and controls how it opens and closes. Load
' shows a splash, checks the version and works out a short OS label. It then checks the single
' launcher argument and chooses between the bundled recommended-font text and a downloaded copy,
' asking the user when they differ or the download fails. The chosen tab-separated text is parsed
' into a DataTable and several dictionaries keyed by font name, with each row kept or dropped by
' osVerHIT, and shown through a DataView sorted by font name with five button columns appended.
' Once the form is shown, a confirmation dialog repeats until approved or refused, and closing is
' blocked while the download button's Tag reads "PUSHED".
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "メンバー定義"


#End Region


#Region "フォームイベント処理"

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' The splash is shown modally, so the rest of Load waits until it closes. Label1 is hidden
        ' here and shown instead on the closing splash in Form1_FormClosing.
        Dim splash As New SplashScreen1
        splash.TopMost = True
        splash.Label1.Visible = False
        splash.Timer1.Interval = 2500
        splash.Timer1.Start()
        splash.ShowDialog()

        ' A True result from AppVersions ends startup. Cancelled makes the closing splash show the
        ' update wording, and Form1_Shown is detached so the listing and confirmation dialog never
        ' run for a form that is already closing.
        If AppVersions() Then
            'クリティカルエラーありの場合はここで終了
            Cancelled = True
            RemoveHandler Me.Shown, AddressOf Form1_Shown
            Me.Close()
            Me.Dispose()
            Exit Sub
        End If


        '内部参照用バージョン情報取得
        With System.Environment.OSVersion
            ' Maps the NT version to the label that osVerHIT matches: major 10 or more gives "10",
            ' 6.2 and above "8", 6.1 "7", 6.0 "Vista" and anything below 6 "XP". For example 6.3
            ' yields "8". On a non-NT platform osVer is left as it was.
            If .Platform = PlatformID.Win32NT Then
                If .Version.Major >= 6 Then
                    If .Version.Major >= 10 Then
                        osVer = "10"
                    ElseIf .Version.Minor >= 1 Then
                        If .Version.Minor >= 2 Then
                            osVer = "8"
                        Else
                            osVer = "7"
                        End If
                    Else
                        osVer = "Vista"
                    End If
                Else
                    osVer = "XP"
                End If
            End If
        End With

        '■操作部分の初期化
        SplitContainer1.Panel1Collapsed = False
        ' Only Panel1 of the split container is visible at start.
        SplitContainer1.Panel2Collapsed = True

        'コマンドライン引数の読み込み
        Dim CmdList() As String = {}
        ' GetCommandLineArgs puts the executable path at index 0, so a length of 1 means no
        ' argument and a length of 2 means exactly one.
        CmdList = Environment.GetCommandLineArgs()

        'CheckBox向けアイコンサイズへの変換（アプリアイコンから）
        Dim icoUniChF As Icon = My.Resources.UniCharFinder
        ' The Icon constructor that takes a Size picks the image in the icon closest to 16x16; it
        ' becomes a bitmap for the launcher check boxes further down.
        Dim icoUniChFs16 As New Icon(icoUniChF, New Size(16, 16))

        Dim icoRosCal As Icon = My.Resources.RosettaCalcAppli
        Dim icoRosCals16 As New Icon(icoRosCal, New Size(16, 16))

        ' The tooltip texts of the two radio buttons are saved in ttt1 and ttt2 as they stand at
        ' load.
        ttt1 = ToolTip1.GetToolTip(RadioButton1)
        ttt2 = ToolTip1.GetToolTip(RadioButton2)

        'ランチャーを通じて呼び出された時の処理（初期設定）
        Select Case CmdList.Length

            ' Launched without arguments, neither launcher check box is ticked here and Commander
            ' is not assigned.
            Case 1
                '起動元自動設定なし（通常起動）その１
                'とくに設定無し
            Case 2
                ' Only "UniCharFinder" and "RosettaCalc" are accepted. The argument is stored in
                ' Commander and ticks the matching check box, while any other single argument
                ' shows the error and ends the application.
                Select Case CmdList(1)
                    Case "UniCharFinder"
                        Commander = CmdList(1)
                        CheckBox_UniCharFinder.Checked = True
                    Case "RosettaCalc"
                        Commander = CmdList(1)
                        CheckBox_RosettaCalc.Checked = True
                    Case Else
                        '利用条件が整わないため終了
                        MessageBox.Show("利用条件が満たされていません。" & vbCrLf & "当処理は利用できません。", "コマンドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Me.Visible = False
                        Me.Close()
                        Me.Dispose()

                        ' Application.Exit ends the message loops once the form is closed, and
                        ' Exit Sub skips the rest of Load.
                        System.Windows.Forms.Application.Exit()
                        Exit Sub
                End Select


            ' Two or more arguments are refused the same way as an unknown one.
            Case Else
                '不正起動１                
                MessageBox.Show("利用条件が満たされていません。" & vbCrLf & "当処理は利用できません。", "コマンドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Visible = False
                Me.Close()
                Me.Dispose()

                System.Windows.Forms.Application.Exit()
                Exit Sub
        End Select

        '連携元メニュー用チェックボックスの微調整
        CheckBox_UniCharFinder.TextImageRelation = TextImageRelation.ImageBeforeText
        CheckBox_RosettaCalc.TextImageRelation = TextImageRelation.ImageBeforeText
        '----------------------------------
        CheckBox_UniCharFinder.Image = icoUniChFs16.ToBitmap()
        CheckBox_RosettaCalc.Image = icoRosCals16.ToBitmap()

        '機能仕様に合わせたチェックボックス微調整
        CheckBox3.TextImageRelation = TextImageRelation.TextBeforeImage
        ' The 16-pixel bitmaps sit before the text of the two launcher boxes, while CheckBox3 and
        ' CheckBox4 put their image after the text.
        CheckBox4.TextImageRelation = TextImageRelation.TextBeforeImage
        ' The shield image goes on CheckBox3 and CheckBox4 only on NT 6.0 or later; on earlier
        ' systems their images are left unchanged.
        If (System.Environment.OSVersion.Platform = PlatformID.Win32NT) Then
            If Environment.OSVersion.Version.Major >= 6 Then
                CheckBox3.Image = shieldBitmap
                CheckBox4.Image = shieldBitmap
            End If
        End If

        Call CheckBoxControl()      '整合性を保つ

        Dim appName As String = "JalraNix"

        'リンクラベルのポイント
        LinkLabel1x.Links.Add(0, 10, "https://brabetro.example/")
        LinkLabel2x.Links.Add(0, 2, "https://brabetro.example/Overview/" & appName.Replace(" ", "") & ".html")        '概要
        LinkLabel3x.Links.Add(0, 2, "https://brabetro.example/Details/" & appName.Replace(" ", "") & "_Detail.html")  '機能
        LinkLabel4x.Links.Add(0, 3, "https://brabetro.example/About/co-operation.html")

        'ローミングデータのパス
        AppRoamPath = System.IO.Path.Combine(System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName & "\" & Application.ProductName)

        '初期化
        DataGridViewEx1.Columns.Clear()
        ' Any previous DataSet reference is dropped before a new one is built, so the table named
        ' "データ" always starts empty here.
        If (Me.dtSet1 Is Nothing) Then
        Else
            dtSet1 = Nothing
        End If

        'データセットにデータテーブルを追加
        dtSet1 = New DataSet
        Me.dtTbl1 = dtSet1.Tables.Add("データ")

        'データテーブルに項目列を追加
        'データテーブルの全行を削除
        dtTbl1.Rows.Clear()

        'データテーブルの全列をクリア
        Me.dtTbl1.Columns.Clear()

        ' These seventeen columns form a layout that the parser and grid rely on by index: 0 is
        ' the check flag, 1 to 13 receive the first thirteen fields of a data line, and 14 to 16
        ' are display columns. Changing the order shifts every index used below and in the grid
        ' setup.
        Me.dtTbl1.Columns.Add(New DataColumn("対象", GetType(System.Boolean)))
        Me.dtTbl1.Columns.Add(New DataColumn("Uni0", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("Uni1", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("Ros0", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("Ros1", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("FontName", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("FontFileName", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("ZippedFileName", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("DLFileURL", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("pdfDocURL", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("DLpageURL", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("FntDscURL", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("SiteURL", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("Developer", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("フォント名", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("作成／提供者名", GetType(System.String)))
        Me.dtTbl1.Columns.Add(New DataColumn("圧縮", GetType(System.String)))


        'データのキャプチャ
        Dim recommendedFonts As String = My.Resources.RecommendedFonts
        Dim RFfromNet As String = ""

        Dim netCheckSkip As Boolean = False
        ' The loop repeats only while netCheckSkip is False, which only the Yes answer to the
        ' retry prompt leaves in place; every other branch sets it True or leaves Load.
        Do
            ' An empty RFfromNet after getText is treated as a failed download.
            getText("RecommendedFonts", RFfromNet)
            'データ取得エラー時はネット側へのアクセスを再試行する。
            If RFfromNet = "" Then
                Select Case MessageBox.Show("推奨フォントをダウンロードするためのデータに関して" & vbCrLf &
                                            "[brabetro.example] に置かれた最新データが確認できません。" & vbCrLf & vbCrLf &
                                            "　当処理にはインターネット接続が必要です。" & vbCrLf &
                                            "　もう一度確認しますか？" & vbCrLf & vbCrLf &
                                            "はい・・・・接続を確かめて、もう一度確認する。" & vbCrLf &
                                            "いいえ・・・初期データを使って処理を継続する。" & vbCrLf &
                                            "キャンセル・今回は確認せず、当処理を終了する。", "インターネット接続をご確認ください", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                    ' Continue Do goes to the Loop While test; with netCheckSkip False the test
                    ' holds and the download is tried again.
                    Case DialogResult.Yes
                        netCheckSkip = False
                        Continue Do
                    ' With netCheckSkip True the loop ends here and the bundled text is used
                    ' unchanged.
                    Case DialogResult.No
                        'ネット側へのアクセスを再試行しない
                        netCheckSkip = True
                        MessageBox.Show("今回は当アプリ保有の初期データを使って処理をおこないますが" & vbCrLf &
                                        "フォントのダウンロード等にはインターネット接続が必要です。" & vbCrLf &
                                        "接続を再度確認した上で処理を進めてください。" & vbCrLf & vbCrLf &
                                        "このデータは当アプリ開発終了時点に確認しており安全ですが" & vbCrLf &
                                        "一部または全部のデータが古くなっている可能性があります。" & vbCrLf & vbCrLf &
                                        "推奨フォントのダウンロード元ＵＲＬが変更された等により" & vbCrLf &
                                        "処理の進行に支障が出る場合がありますのでご注意ください。", "初期データが適用されました", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Continue Do
                    ' Cancel leaves Load entirely. Shown is detached first so the listing and
                    ' confirmation steps do not run on the closing form.
                    Case DialogResult.Cancel
                        'ネット側へのアクセスを再試行しない
                        netCheckSkip = True
                        MessageBox.Show("キャンセル（当処理の終了）が選択されました。" & vbCrLf &
                                        "現状では当処理は利用できません。" & vbCrLf & vbCrLf &
                                        "またのご利用をお待ちしています。", "当処理はキャンセルされました", MessageBoxButtons.OK, MessageBoxIcon.Error)

                        RemoveHandler Me.Shown, AddressOf Form1_Shown
                        Me.Close()
                        Me.Dispose()
                        Exit Sub
                End Select
            Else
                'データが取り出せたらネット側へのアクセスを再試行しない。
                netCheckSkip = True
                ' The bundled resource uses CRLF. Turning every LF or CRLF ending into CRLF lets a
                ' download with the same content compare equal, so no checks or prompts follow.
                RFfromNet = RFfromNet.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
                ' Equal texts need no prompt, and the bundled copy is used. When they differ, the
                ' download must pass netRecommendCheck before its date is compared; a failed check
                ' keeps the bundled data with the (A) notice.
                If recommendedFonts <> RFfromNet Then
                    'ネットからのデータとアプリ保有のデータが異なる場合
                    If netRecommendCheck(RFfromNet) Then
                        ' Both dates are the ten characters after the first "【", in year/month/day
                        ' form with slashes. The download date was already shape-checked but is
                        ' parsed again with TryParse, so a day 30 in February, which passes
                        ' netRecommendCheck's range test, falls to the (B) notice.
                        Dim RFfetchDate As Date = DateTime.Parse(recommendedFonts.Substring(recommendedFonts.IndexOf("【") + 1, 10))
                        Dim RFfromNetDate As String = RFfromNet.Substring(RFfromNet.IndexOf("【") + 1, 10)

                        Dim rfnDate As Date
                        If System.DateTime.TryParse(RFfromNetDate, rfnDate) Then
                            'データチェック大丈夫
                            If Date.Compare(RFfetchDate, rfnDate) < 0 Then
                                'アプリ保有より新しい場合
                                Dim res As System.Windows.Forms.DialogResult = MessageBox.Show("推奨フォントをダウンロードするためのデータに関して" & vbCrLf &
                                                                                               "[brabetro.example] に置かれた最新データを確認しました。" & vbCrLf &
                                                                                               "（" & RFfromNetDate & " 版）" & vbCrLf & vbCrLf &
                                                                                               "　最新の状況を反映し、処理の進行をスムーズに保つため" & vbCrLf &
                                                                                               "　ダウンロードには常に最新のデータの利用をお奨めします。" & vbCrLf & vbCrLf &
                                                                                               "最新のデータを適用してよろしいですか？", "最新データ適用の確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                                ' Only Yes replaces recommendedFonts. Either way the loop then
                                ' ends, because netCheckSkip was already set True for this branch.
                                If res = System.Windows.Forms.DialogResult.Yes Then
                                    recommendedFonts = RFfromNet
                                    MessageBox.Show("推奨フォントをダウンロードするためのデータには" & vbCrLf &
                                                    "最新のデータが適用されました。" & vbCrLf & vbCrLf &
                                                    "[OK] を押して次へ進んでください。", "最新データを適用しました", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Else
                                    MessageBox.Show("今回は当アプリ保有の初期データを使って処理をおこないます。" & vbCrLf & vbCrLf &
                                                    "このデータは当アプリの最終更新時に確認しており安全ですが" & vbCrLf &
                                                    "一部または全部のデータが古くなっている可能性があります。" & vbCrLf & vbCrLf &
                                                    "推奨フォントのダウンロード元ＵＲＬが変更された等により" & vbCrLf &
                                                    "処理の進行に支障が出る場合がありますのでご注意ください。", "初期データが適用されました", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                                End If
                            Else
                                MessageBox.Show("推奨フォントをダウンロードするためのデータに関して　◆◆◆" & vbCrLf &
                                                "[brabetro.example] に置かれたデータよりも 　　　　　　　　◆◆◆" & vbCrLf &
                                                "当アプリ保有の初期データのほうが新しくなっています。◆◆◆" & vbCrLf & vbCrLf &
                                                "今回は当アプリ保有の初期データを使って処理をおこないます。" & vbCrLf & vbCrLf &
                                                "このデータは当アプリ開発終了時点に確認しており安全ですが" & vbCrLf &
                                                "一部または全部のデータが古くなっている可能性があります。" & vbCrLf & vbCrLf &
                                                "推奨フォントのダウンロード元ＵＲＬが変更された等により" & vbCrLf &
                                                "処理の進行に支障が出る場合がありますのでご注意ください。", "初期データを適用します", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                            End If

                        Else
                            MessageBox.Show("推奨フォントをダウンロードするためのデータに関して" & vbCrLf &
                                            "[brabetro.example] に置かれた最新データを確認しましたが" & vbCrLf &
                                            "調べたところデータが壊れている可能性があるため" & vbCrLf &
                                            "今回は当アプリ保有の初期データを使って処理をおこないます。" & vbCrLf & vbCrLf &
                                            "このデータは当アプリ開発終了時点に確認しており安全ですが" & vbCrLf &
                                            "一部または全部のデータが古くなっている可能性があります。" & vbCrLf & vbCrLf &
                                            "推奨フォントのダウンロード元ＵＲＬが変更された等により" & vbCrLf &
                                            "処理の進行に支障が出る場合がありますのでご注意ください。", "初期データを適用します(B)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                    Else
                        MessageBox.Show("推奨フォントをダウンロードするためのデータに関して" & vbCrLf &
                                        "[brabetro.example] に置かれた最新データを確認しましたが" & vbCrLf &
                                        "調べたところデータが壊れている可能性があるため" & vbCrLf &
                                        "今回は当アプリ保有の初期データを使って処理をおこないます。" & vbCrLf & vbCrLf &
                                        "このデータは当アプリ開発終了時点に確認しており安全ですが" & vbCrLf &
                                        "一部または全部のデータが古くなっている可能性があります。" & vbCrLf & vbCrLf &
                                        "推奨フォントのダウンロード元ＵＲＬが変更された等により" & vbCrLf &
                                        "処理の進行に支障が出る場合がありますのでご注意ください。", "初期データを適用します(A)", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                Else
                    '一致の場合
                End If
            End If
        Loop While netCheckSkip = False

        'テンプレートを元にデータを読み込む
        Dim TextSet() As String = recommendedFonts.Split(vbCr)
        Dim result() As String
        Dim intI As Integer
        Dim intJ As Integer
        Dim strWork As String
        For intI = 1 To TextSet.Length - 1
            If TextSet(intI) <> "" Then

                strWork = TextSet(intI)
                If strWork.StartsWith(vbLf) Then
                    strWork = strWork.Remove(0, 1)
                End If
                result = strWork.Split(vbTab)

                ' Lines without any tab are not treated as data rows.
                If result.Length > 1 Then
                    '書き込み前にOSバージョン履歴を確認し書き込みを行うかどうか決定。
                    If osVerHIT(result(20)) AndAlso result(4) <> "" Then
                        FszDic.Add(result(4), result(13))
                        PszDic.Add(result(4), result(14))
                        LscDic.Add(result(4), result(15))
                        MscDic.Add(result(4), result(16))
                        fnEDic.Add(result(4), result(18))
                        fn2Dic.Add(result(4), result(19))


                        ' NewRow gives a fresh row with the table's columns each time, so the
                        ' shared dtRow1 field holds only the row being built.
                        dtRow1 = dtTbl1.NewRow

                        '対象チェックの初期化
                        dtRow1(0) = False

                        ' Fields 0 to 12 go to columns 1 to 13, so field 4 lands in FontName
                        ' (column 5), field 6 in ZippedFileName (column 7) and field 12 in
                        ' Developer (column 13).
                        For intJ = 0 To 12
                            dtRow1(1 + intJ) = result(intJ)
                        Next intJ

                        'データを挿入
                        dtRow1(14) = dtRow1(5)          'フォント名

                        ' The two visible text columns copy FontName and Developer, so sorting and
                        ' display use those values.
                        dtRow1(15) = dtRow1(13)         '作成／提供者名

                        ' The 圧縮 column shows the archive's extension when a zipped file name
                        ' exists, for example ".zip" for "x.zip". It shows "－" when only a font
                        ' file name is given, and stays empty when neither is.
                        If dtRow1(7).ToString <> "" Then
                            dtRow1(16) = Path.GetExtension(dtRow1(7).ToString)
                        ElseIf dtRow1(6).ToString <> "" Then
                            dtRow1(16) = "－"
                        Else
                            dtRow1(16) = ""
                        End If

                        'データテーブルに行を追加
                        dtTbl1.Rows.Add(dtRow1)

                    End If
                End If
            End If
        Next intI

        Try
            'データビューの設定と追加
            dtView1 = New DataView(dtSet1.Tables("データ"), "", "フォント名", DataViewRowState.CurrentRows)

            ' Binding the view gives the grid the table's columns at indexes 0 to 16, which the
            ' code below addresses by number.
            DataGridViewEx1.DataSource = dtView1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            System.Threading.Thread.CurrentThread.Abort()
        End Try

        With DataGridViewEx1
            'そのままでは表示する必要のないカラムを非表示
            For intI = 1 To 13
                .Columns(intI).Visible() = False
            Next

            '特殊な表示調整その１
            .Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(14).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' The five button columns are appended after the bound ones, taking indexes 17 (Site)
            ' to 21 (個別DL). Because UseColumnTextForButtonValue is set, each button shows its
            ' column's Text.
            Dim btnSITE As New DataGridViewDisableButtonColumn()
            Dim btnDisc As New DataGridViewDisableButtonColumn()
            Dim btnPage As New DataGridViewDisableButtonColumn()
            Dim btnPDF As New DataGridViewDisableButtonColumn()
            Dim btnDL As New DataGridViewDisableButtonColumn()

            btnSITE.Name = "Site"
            btnDisc.Name = "説明"
            btnPage.Name = "page"
            btnPDF.Name = "pdf"
            btnDL.Name = "個別DL"


            btnSITE.UseColumnTextForButtonValue = True
            btnDisc.UseColumnTextForButtonValue = True
            btnPage.UseColumnTextForButtonValue = True
            btnPDF.UseColumnTextForButtonValue = True
            btnDL.UseColumnTextForButtonValue = True

            btnSITE.Text = "Go"
            btnDisc.Text = "Go"
            btnPage.Text = "Go"
            btnPDF.Text = "Go"
            btnDL.Text = "<DL>"

            .Columns.Add(btnSITE)       'データグリッドビューにボタンカラム追加
            .Columns.Add(btnDisc)       'データグリッドビューにボタンカラム追加
            .Columns.Add(btnPage)       'データグリッドビューにボタンカラム追加
            .Columns.Add(btnPDF)        'データグリッドビューにボタンカラム追加
            .Columns.Add(btnDL)         'データグリッドビューにボタンカラム追加

            '大項目調整（フォーム作成後でないと効かない部分）
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            '個別調整
            .Columns(0).Width = 60
            ' In Fill mode the width is shared out by FillWeight, and 250 gives the font name
            ' column a larger share than the default weight of 100.
            .Columns(14).FillWeight = 250

            .Columns(15).Width = 120
            .Columns(16).Width = 50
            .Columns(17).Width = 40
            .Columns(18).Width = 40
            .Columns(19).Width = 40
            .Columns(20).Width = 40
            .Columns(21).Width = 60

            '特殊な表示調整その２
            .Columns(16).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(16).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(17).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(18).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(19).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(20).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(21).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' These three text columns are read-only, so among the visible bound columns only the
            ' 対象 check box can be edited.
            .Columns(14).ReadOnly = True
            .Columns(15).ReadOnly = True
            .Columns(16).ReadOnly = True
        End With

        ' Initialized becomes True only after the table and grid columns exist; reading settings,
        ' applying them and filtering rows all run after it.
        Initialized = True

        ReadSetteiXML()
        settingsInn()

        dtvRowFiltering()

    End Sub


    ''' <summary>
    ''' Returns True only when the downloaded text has a well-formed date between "【" and "】" and
    ''' every data line passes these checks: the expected field count, URL fields 7 to 11 empty or
    ''' matching the http pattern, fields 4, 12 and 18 not empty, and fields 13 and 14 empty or
    ''' accepted by CInt. The first failure returns False.
    ''' </summary>
    Private Function netRecommendCheck(ByVal recoN As String) As Boolean
        '日付処理
        If recoN.Contains("【") = False Or recoN.Contains("】") = False Then
            Return False
        End If

        ' Exactly ten characters must sit between the first "【" and the first "】"; with "【" at
        ' index 0, the "】" has to be at index 11.
        If recoN.IndexOf("【") + 11 <> recoN.IndexOf("】") Then
            Return False
        End If

        Dim recoD As String = recoN.Substring(recoN.IndexOf("【") + 1, 10)

        ' These are string comparisons, which work because each part has a fixed width. The year
        ' must compare at or above "2017", both separators must be "/", the month "01" to "12" and
        ' the day "01" to "31". A day of 31 passes here for any month; Form1_Load's TryParse
        ' rejects an impossible date.
        Select Case True
            Case recoD.Substring(0, 4) < "2017"
                Return False
            Case recoD.Substring(4, 1) <> "/"
                Return False
            Case recoD.Substring(5, 2) < "01"
                Return False
            Case recoD.Substring(5, 2) > "12"
                Return False
            Case recoD.Substring(7, 1) <> "/"
                Return False
            Case recoD.Substring(8, 2) < "01"
                Return False
            Case recoD.Substring(8, 2) > "31"
                Return False
        End Select

        Dim res As Boolean = True
        ' Lines are split and trimmed exactly as in Form1_Load, so the lines checked are the same
        ' ones Form1_Load reads.
        Dim TextSet() As String = recoN.Split(vbCr)
        Dim result() As String
        Dim intI As Integer
        Dim strWork As String
        For intI = 1 To TextSet.Length - 1
            If TextSet(intI) <> "" Then

                strWork = TextSet(intI)
                If strWork.StartsWith(vbLf) Then
                    strWork = strWork.Remove(0, 1)
                End If
                result = strWork.Split(vbTab)

                If result.Length > 1 Then
                    '値のチェック
                    If result.Length = TBL_Length Then
                        For intJ = 0 To result.Length - 1
                            ' Fields 7 to 11 are the ones Form1_Load copies into DLFileURL through
                            ' SiteURL.
                            If 7 <= intJ And intJ <= 11 Then   'urlの場合
                                If result(intJ) <> "" Then
                                    If result(intJ).StartsWith("http") Then
                                        '先頭がhttpから始まってる。
                                        If System.Text.RegularExpressions.Regex.IsMatch(result(intJ), "\As?https?://[-_.!~*'()a-zA-Z0-9;/?:@&=+$,%#]+\z") Then
                                            'パスとして構成が適正なURL形態
                                        Else
                                            'パスとして構成が適正でないURL形態
                                            res = False
                                            Exit For
                                        End If
                                    Else
                                        'httpから始まってないのは勘弁
                                        res = False
                                        Exit For
                                    End If
                                End If
                            End If


                            If result(4) = "" Or result(12) = "" Or result(18) = "" Then
                                'Fontfilenameにほか必須項目が空になっている場合
                                res = False
                                Exit For
                            End If

                            ' val1 only receives the conversion result. A value CInt cannot
                            ' convert, such as "abc", throws and fails the check, while "3.6"
                            ' converts and passes.
                            Dim val1 As Integer = 0

                            If result(13) <> "" Then
                                Try
                                    val1 = CInt(result(13))
                                Catch ex As Exception
                                    res = False
                                    Exit For
                                End Try
                            End If

                            If result(14) <> "" Then
                                Try
                                    val1 = CInt(result(14))
                                Catch ex As Exception
                                    res = False
                                    Exit For
                                End Try
                            End If

                        Next intJ
                    Else
                        '項目数が合わない場合
                        res = False
                        Exit For
                    End If
                End If
            End If
            ' An Exit For inside the inner field loop leaves only that loop; this test then stops
            ' the outer line loop as well.
            If res = False Then
                Exit For
            End If
        Next

        Return res


    End Function

    ''' <summary>
    ''' Accepts a row when its OS code is empty or listed for the current osVer label. Each label
    ''' accepts one letter for each number 1 to 4; for "7", "1B", "2B", "3A" and "4A" pass while
    ''' "2A" and "3B" do not. If osVer holds none of the five labels, only an empty code passes.
    ''' </summary>
    Private Function osVerHIT(ByVal TBL21 As String) As Boolean

        If TBL21 = "" Then
            Return True
        End If

        Select Case osVer
            Case "XP"
                Select Case TBL21
                    Case "1A", "2A", "3A", "4A"
                        Return True
                End Select

            Case "Vista"
                Select Case TBL21
                    Case "1B", "2A", "3A", "4A"
                        Return True
                End Select

            Case "7"
                Select Case TBL21
                    Case "1B", "2B", "3A", "4A"
                        Return True
                End Select

            Case "8"
                Select Case TBL21
                    Case "1B", "2B", "3B", "4A"
                        Return True
                End Select

            Case "10"
                Select Case TBL21
                    Case "1B", "2B", "3B", "4B"
                        Return True
                End Select

        End Select

        Return False
    End Function

    ''' <summary>
    ''' Runs after Load finishes and the window is first displayed. The row filter is reapplied and
    ''' the grid styling set, and the form is repainted so the list is visible beneath the
    ''' confirmation dialog that follows.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        dtvRowFiltering()
        dgvVisualSet()

        Me.Refresh()

        Diag1_Proc()
    End Sub

    ''' <summary>
    ''' Shows Dialog1 repeatedly until an answer ends the loop. OK ends it normally, and Yes waits
    ''' 200 ms and shows the dialog again. Any other result, including closing the dialog, shows the
    ''' refusal message, closes the form and exits the application.
    ''' </summary>
    Private Sub Diag1_Proc()
        Dim resb As Boolean = False
        Do
            Dim res2 As System.Windows.Forms.DialogResult = Dialog1.ShowDialog()
            If res2 = System.Windows.Forms.DialogResult.OK Then
                '承認、次へ
                resb = True
            ElseIf res2 = System.Windows.Forms.DialogResult.Yes Then
                '保留(仮に)
                Threading.Thread.Sleep(200)
            Else
                '不承認

                MessageBox.Show("確認事項が承認されませんでした。" & vbCrLf & "当処理は終了します。", "確認事項の不承認", MessageBoxButtons.OK, MessageBoxIcon.Error)

                Me.Close()
                Me.Dispose()

                System.Windows.Forms.Application.Exit()
                resb = True

            End If

        Loop While resb = False
    End Sub

    ''' <summary>
    ''' Reopens the same confirmation dialog on demand; a refusal there also ends the application.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Call Diag1_Proc()
    End Sub

    ''' <summary>
    ''' Closing is refused while ButtonStartDownload's Tag reads "PUSHED". Otherwise settings are
    ''' saved first, then the closing splash is shown modally with Label1 visible, using the update
    ''' wording when Load set Cancelled.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'ダウンロード処理中の場合
        If ButtonStartDownload.Tag.ToString = "PUSHED" Then
            e.Cancel = True
        Else
            e.Cancel = False


            'すべてのデータグリッドビュー対応XMLファイルへの書き込み処理
            SaveSetteiXML()

            Dim splash As New SplashScreen1
            splash.TopMost = True

            'アップデート時は表示を変える
            If Cancelled Then
                splash.LabelLicence.Text = "バージョンアップ用に" & vbCrLf & "臨時終了中"
                splash.LabelLicence.Visible = True
            End If

            splash.Label1.Visible = True
            splash.Timer1.Start()
            splash.ShowDialog()
        End If
    End Sub

#End Region

End Class
