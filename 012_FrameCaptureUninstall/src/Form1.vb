' Uninstalls the application after checking its registry record and registration state. Load
' copies the registry values into the underscore fields. If the record is marked, incomplete, or
' its install date no longer matches the app data folder's creation time, Load calls UnInstall at
' once. Shown then picks a confirmation path from the registration key, and only after that path
' is the OK button enabled. OK waits until none of the related executables is running, then
' UnInstall clears the app data folder, marks the registry, starts the delete script found beside
' the install folder and exits the application.
Imports System.IO

Public Class Form1

    Public MyAppName As String = "Frame Capture"
    ''' <summary>
    ''' Holds no trailing backslash, so every path built from it adds "\" before the file name.
    ''' </summary>
    Public myAppFolder As String = My.Application.Info.DirectoryPath   '(last "\" not included)
    Private InstalledMainPath As String = ""
    ''' <summary>
    ''' Set once the labels and buttons are prepared; UnInstall, MyAppsWorking and the OK handler
    ''' return without acting while it is False.
    ''' </summary>
    Private Initialized As Boolean = False

    ''' <summary>
    ''' Filled from the registry in Load and read in Shown to choose which confirmation dialog, if
    ''' any, is shown.
    ''' </summary>
    Dim _InstPath As String = "", _InstDate As String = "", _SerialNo As String = "", _RegistKey As String = "", _Condition As String = ""

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Text = "Uninstall : " & MyAppName & " の削除ツール"
        Label1.Text = "[ " & MyAppName & " ] の" & vbCrLf & "アンインストール（削除）をおこないます。"
        ButtonOK.Enabled = False
        LabelDeleteStart.Visible = False

        Initialized = True

        '----- 2015.11.01 変更 -----

        Dim myAppDataFolder As String = Path.Combine( _
                                    Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
                                    Application.CompanyName), MyAppName)

        ' Compared below with the stored 01_Installed Date through DateTime.ToString, so both
        ' sides must be formatted the same way for the check to pass.
        Dim CDat As DateTime = Directory.GetCreationTime(myAppDataFolder) 'インストール時に記録されたフォルダ作成日時 


        If Settings.regkeyExist() Then       'ClickOnceでは不必要なコードだが、メインアプリが.exeの場合に必要

            Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
            Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
            Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
            Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
            Settings.LoadFromRegistrySTR("99_Condition", _Condition)

            ' Each of the three checks below can remove the installation without asking the user;
            ' a 99_Condition of HACKED is enough on its own.
            If _Condition = "HACKED" Then
                Call UnInstall()
            End If

            ' The registration key is left out of this test, because an empty key only means the
            ' app is unregistered, which Shown handles.
            If _InstPath = "" Or _InstDate = "" Or _SerialNo = "" Or _Condition = "" Then    'レジストリキーの情報が破壊されている場合（登録は失われました）
                Call UnInstall()
            End If

            If _InstDate <> CDat.ToString Then                  'レジストリキーの情報が書き換えられている場合（登録は失われました）
                Call UnInstall()
            End If

            '----- 2015.11.01 変更 -----

        Else
            MessageBox.Show("処理の順番が間違っています。" & vbCrLf & "安全のため当処理は終了します。", _
                            Application.ProductName & " 処理順序エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Without the registry key nothing is read, and the tool ends after the error message.
            Application.Exit()
            Exit Sub
        End If

    End Sub

    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        Me.Refresh()

        myAppFolder.Contains("Debug")

        ' An empty key means unregistered: the three-button dialog uses Button3, so Cancel is the
        ' default answer.
        If _RegistKey = "" Then

            Dim results As DialogResult = MessageBox.Show("[ " & MyAppName & " ] を" & vbCrLf & "アンインストール（削除）しようとしています。" & vbCrLf & vbCrLf & _
                        "当アプリは「シェアウェア登録」をすれば、利用期限が解除され" & vbCrLf & _
                        "期限を気にせず継続してご利用いただくことができます。" & vbCrLf & vbCrLf & _
                        "削除後に再インストールすることも可能ですが" & vbCrLf & _
                        "当処理によりアンインストール（削除）してしまう前なら" & vbCrLf & _
                        "シェアウェア登録（レジストレーション）へと進むこともできます。" & vbCrLf & vbCrLf & vbCrLf & _
                        "本当にアンインストールしてしまってよろしいですか？" & vbCrLf & vbCrLf & _
                        "　はい　　　：このまま、アンインストール（削除）を続ける" & vbCrLf & _
                        "　いいえ　　：削除せず、登録（レジストレーション）へ進む" & vbCrLf & _
                        "　キャンセル：当処理を中止する", MyAppName & " : 削除前のご確認", _
                        MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information, _
                        MessageBoxDefaultButton.Button3)
            Select Case results
                Case Windows.Forms.DialogResult.Yes
                    'DialogResult.Yes（または「はい」ボタンが押された）ときの処理
                    GoTo SkipReasonMessage
                ' No starts Registration.exe from the application folder and ends the uninstaller
                ' instead of deleting anything.
                Case Windows.Forms.DialogResult.No
                    'DialogResult.No（または「いいえ」ボタンが押された）ときの処理
                    Dim p As System.Diagnostics.Process = _
                        System.Diagnostics.Process.Start(myAppFolder & "\Registration.exe")
                    Application.Exit()
                    GoTo SkipReasonMessage
                Case Windows.Forms.DialogResult.Cancel
                    'DialogResult.Cancel（または「キャンセル」ボタンが押された）ときの処理
                    MessageBox.Show("アンインストールはキャンセルされました。", _
                                "キャンセルボタンが押されました", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Application.Exit()
                Case Windows.Forms.DialogResult.Abort
                    'DialogResult.Abort（または「中止」ボタンが押された）ときの処理
                Case Windows.Forms.DialogResult.Retry
                    'DialogResult.Retry（または「再試行」ボタンが押された）ときの処理
                Case Windows.Forms.DialogResult.Ignore
                    'DialogResult.Ignore（または「無視」ボタンが押された）ときの処理
                Case Else
                    GoTo SkipReasonMessage
            End Select

        Else
            ' When a key is stored it must match the serial; a key that fails the check starts
            ' UnInstall immediately, with no dialog.
            If CheckRegisteredKey(_RegistKey, _SerialNo) Then

                ' Only an activated registration gets this warning, which defaults to No; a valid
                ' key with any other condition goes straight on to enabling OK.
                If _Condition = "Activated" Then
                    Dim results As DialogResult = MessageBox.Show("[ " & MyAppName & " ] を" & vbCrLf & "アンインストール（削除）しようとしています。" & vbCrLf & vbCrLf & _
                                "当アプリの「シェアウェア登録」および「有効化」は" & vbCrLf & _
                                "正常におこなわれています。" & vbCrLf & vbCrLf & _
                                "削除をおこなうと、お客様の権利も失われることになります。" & vbCrLf & _
                                "アンインストールはキャンセルされるようお薦めします。" & vbCrLf & vbCrLf & _
                                "それでも削除しますか？", MyAppName & " : 削除前のご確認", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                    If results = Windows.Forms.DialogResult.No Then
                        MessageBox.Show("アンインストールはキャンセルされました。", _
                                    "キャンセルボタンが押されました", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Application.Exit()
                    End If
                End If


            Else
                Call UnInstall()
                Exit Sub
            End If
        End If

' Reached by each path that lets the user continue; focus is put on Cancel rather than on the
' now-enabled OK button.
SkipReasonMessage:
        LabelDeleteStart.Visible = True
        ButtonOK.Enabled = True
        Me.Refresh()
        ButtonCancel.Focus()

    End Sub

    Private Sub ButtonOK1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonOK.Click
        If Not Initialized Then Exit Sub
        ' Blocks until none of the related executables is running before any file is touched.
        Call MyAppsWorking()        'プロセスの再チェック

        UnInstall()                 'アンインストール処理（開始）

        Me.Close()                  'フォームを閉じる
    End Sub

    Private Sub MyAppsWorking()

        If Not Initialized Then Exit Sub

        Dim cnt As Boolean = False
        Dim errMsg As String = ""

        ' Repeats until a scan finds nothing; each time something is found the user is told, and
        ' the scan reruns after they press OK.
        Do
            cnt = False

            FormWaiting.Show()
            FormWaiting.Refresh()

            If GetProcessesByFileName(myAppFolder, MyAppName).Length > 0 Then
                cnt = True
                FormWaiting.Close()
                MessageBox.Show("当アプリもしくは関連ツールが動作中です。" & vbCrLf & _
                    "現状ではアンインストールできません。" & vbCrLf & vbCrLf & _
                    "動作中の当該プログラムを終了させてから" & vbCrLf & _
                    "［ＯＫ］を押してください。", "アンインストール時の確認", _
                    MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Loop While (cnt)

        FormWaiting.Close()

    End Sub

    ''' <summary>
    ''' Returns the processes whose main module path equals myfolder\&lt;name&gt;.exe for myapp and
    ''' the three tool names, ignoring case. For example, myapp "Frame Capture" matches a process
    ''' whose module is &lt;myfolder&gt;\frame capture.exe.
    ''' </summary>
    Public Shared Function GetProcessesByFileName(ByVal myfolder As String, ByVal myapp As String) As Process()
        Dim myProcesses() As String = New String() {myapp, "Registration", "Activation", "Recycler"}

        Dim s0 As String = ""
        Dim processFileName As String
        Dim al As ArrayList = New ArrayList()
        ' すべてのプロセスを調べ、一致するものがあればArrayListに追加する
        For Each p As Process In Process.GetProcesses()
            Try
                ' A process whose module path cannot be read gets an empty name and is skipped, so
                ' it is never reported.
                processFileName = p.MainModule.FileName
            Catch ex As Exception
                ' p.MainModule.FileName は管理者権限でないと取得中に例外が発生する
                processFileName = ""
            End Try

            ' processFileName が取得できなかった場合は、処理をスキップする
            If processFileName.Length > 0 Then
                ' The four names differ, so a process can match at most one of them and is added
                ' at most once.
                For Each S As String In myProcesses
                    s0 = myfolder & "\" & S & ".exe"

                    ' 大文字と小文字を無視して比較する
                    s0 = s0.ToLower

                    If s0.Equals(processFileName.ToLower) Then
                        ' 見つかった
                        al.Add(p)
                    End If
                Next
            End If
        Next
        ' Converts the ArrayList to a typed array, which is empty when nothing matches.
        Return CType(al.ToArray(GetType(Process)), Process())
    End Function

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        MessageBox.Show("アンインストールはキャンセルされました。", _
                        "キャンセルボタンが押されました", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes only the per-user data itself and leaves the program files to the external delete
    ''' script.
    ''' </summary>
    Private Sub UnInstall()

        If Not Initialized Then Exit Sub

        '--------------------------------------------
        '--------------------------------------------

        '********************************************
        '*    基本　ファイルの削除　（ファイル数小）
        Dim DirToDelete1 As String = _
        (System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & _
         "\" & Application.CompanyName & "\" & MyAppName)

        ' Nothing is deleted here if the app data folder does not exist. Files are deleted first, then the
        ' subfolders. The folder itself is kept.
        If Directory.Exists(DirToDelete1) Then
        ' Attributes are reset to Normal first, because deleting a read-only file throws.
        For Each FileToDelete As String In _
        My.Computer.FileSystem.GetFiles(DirToDelete1, FileIO.SearchOption.SearchAllSubDirectories, "*.*")

            If File.GetAttributes(FileToDelete) <> FileAttributes.Normal Then
                File.SetAttributes(FileToDelete, FileAttributes.Normal)
            End If
            My.Computer.FileSystem.DeleteFile(FileToDelete)
        Next

        'フォルダの削除
        Dim fn As String
        ' Errors are swallowed so that one folder that cannot be deleted does not stop the others.
        For Each fn In My.Computer.FileSystem.GetDirectories(DirToDelete1)
            Try
                Directory.Delete(fn, True)  'File.Deleteだとエラーになる
            Catch ex As Exception
            End Try
        Next
        End If

        'Application Pathの取得
        Dim p As String = My.Application.Info.DirectoryPath

        '--------------------------------------------
        '*** レジストリ操作
        Settings.SaveToRegistrySTR("99_Condition", "Uninstalled")

        '****   削除スクリプト起動 ****

        '--------------------------------------------
        '*** Directoryクラスで上(の上)にあたるディレクトリ名を取得するには、
        Dim MyParent As DirectoryInfo = Directory.GetParent(p)

        Dim DirToDele As String
        ' The script is looked for one level above the application folder, named from MyAppName,
        ' e.g. <parent>\Frame Capture_DeleteScript.vbs.
        DirToDele = MyParent.ToString() & "\" & MyAppName & "_DeleteScript.vbs"

        If Not IO.File.Exists(DirToDele) Then
            'ファイルが存在しないとき
            MessageBox.Show("インストール時に作成したスクリプトが見つかりません。" & vbCrLf & _
                                "アンインストールは失敗しました。" & vbCrLf & vbCrLf & _
                                "アンインストールを終了します。" & vbCrLf & _
                                "削除作業は手動で行う必要があります。", "削除用スクリプトの不在", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            '--------------------------------------------
            If Settings.regkeyExistUNINSTALLER() Then Settings.DeleteFromRegistryUNINSTALLER()

            '****   スクリプトの起動　**** 
            Dim p1 As System.Diagnostics.Process = Process.Start(DirToDele)
        End If

        ' UnInstall ends the application on both branches, including when the script is missing.
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Builds the 14-character hex key: the time as HHMMSS plus one offset, then the date as
    ''' YYYYMMDD plus another, each as lower-case hex. For 12:34:56, VT = 123456. Both sums stay
    ''' between 16^6 and 16^7, so "x7" always gives exactly seven digits.
    ''' </summary>
    Private Sub MyValidKey(ByVal dt As Date, ByRef valiK As String)

        Dim VK As Integer
        Dim VD, VT As Integer
        VD = dt.Year * 10000 + dt.Month * 100 + dt.Day
        VT = dt.Hour * 10000 + dt.Minute * 100 + dt.Second
        VK = VD + 50365128        'VKの値で、キーの長さが調節される
        Dim s3 As Integer = VT + 72518704
        valiK = s3.ToString("x7") & VK.ToString("x7")

    End Sub

    Private Function CheckRegisteredKey(ByVal ANGOU As String, ByVal serial As String) As Boolean

        Dim s As String = serial
        ' The serial must be wrapped as "【 ... 】" with the inner spaces; the brackets and spaces
        ' are stripped before parsing, otherwise the key is rejected.
        If s.StartsWith("【 ") And s.EndsWith(" 】") Then
            s = s.TrimStart("【"c)
            s = s.TrimEnd("】"c)
            s = s.Trim()
        Else
            Return False
        End If

        Dim idYYYYMMDD As String = "" : Dim idHHMMSS As String = "" : Dim dataRS As String = ""
        ' Splits at the first "_" and the first "-". For example, "A_12:34:56-B" gives idHHMMSS
        ' "12:34:56" and dataRS "B".
        If s.Contains("_") And s.Contains("-") Then
            Dim n1 As Integer = s.IndexOf("_"), n2 As Integer = s.IndexOf("-")
            idYYYYMMDD = s.Substring(0, n1)
            idHHMMSS = s.Substring(n1 + 1, n2 - n1 - 1)
            dataRS = s.Substring(n2 + 1, s.Length - n2 - 1)
        Else
            Return False
        End If

        Dim valid_Key As String = ""
        ' CDate of a time-only string leaves the date at DateTime's minimum, so the date half is
        ' always built from VD = 10101.
        MyValidKey(CDate(idHHMMSS), valid_Key)
        ' The expected value is dataRS followed by 14 hex characters; since the rebuilt string
        ' below has 22 characters, only an 8-character dataRS can match.
        valid_Key = dataRS & valid_Key

        '********************************************************************************

        '順列番号テーブルの用意
        Dim sao() As Integer = {8, 2, 2, 3, 2, 2, 2, 8, 5, 2, 3, 3, 2, 3, 5, 3, 2, 5, 2, 2, 3, 8, 3}

        ' Picks 22 characters from ANGOU at cumulative positions. ei starts at -1 and grows by
        ' sao(cnt)+1, giving positions 8, 11, 14 and so on up to 98. ANGOU therefore needs at
        ' least 99 characters or Substring throws. The last entry of sao is never read.
        Dim vl(21) As String : Dim ei As Integer = -1

        For cnt As Integer = 0 To sao.Length - 2
            ei = ei + sao(cnt) + 1
            vl(cnt) = ANGOU.Substring(ei, 1)
            '順列番号に従いLeftから１文字抽出
        Next

        Dim str As String = ""              '暗号鍵（ANGOUへの再変換）は、すでに持っていない
        For cnt As Integer = 0 To vl.Length - 1
            str = str & vl(cnt)             '取り出した１文字を結合し暗号鍵の形に戻し
        Next

        Dim valid_u(21) As String
        For cnt As Integer = 0 To vl.Length - 1
            ' junidx is a permutation of 0 to 21, so each extracted character lands in its own
            ' slot and every slot is filled exactly once.
            valid_u(J2I(cnt)) = vl(cnt)     '逆順列番号テーブルに従い並べ替える
        Next

        str = ""
        For cnt As Integer = 0 To valid_u.Length - 1
            str = str & valid_u(cnt)        '取り出した１文字を結合し暗号鍵の形に戻し
        Next

        ' The key is valid only when the reordered characters reproduce dataRS plus the key
        ' computed from the serial's time.
        If str = valid_Key Then
            '-------
            Return True
            '-------
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Maps an extraction index to its target slot, e.g. J2I(0) = 1 and J2I(13) = 0.
    ''' </summary>
    Private Function J2I(ByVal j As Integer) As Integer
        Dim junidx() As Integer = {1, 3, 19, 6, 14, 7, 18, 4, 16, 8, 15, 9, 11, 0, 17, 20, 12, 21, 10, 2, 13, 5}
        Return junidx(j)
    End Function

    ''' <summary>
    ''' Opens the vendor's uninstall help page in the default browser.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("https://vendor.example/Introduction/Uninstall.html")
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        ' The page name is MyAppName with its spaces removed, e.g. FrameCapture.html.
        Process.Start("https://vendor.example/Overview/" & MyAppName.Replace(" ", "") & ".html")
    End Sub

End Class
