' Resets the main application by deleting its per-user config file, but only after checking
' install data that Settings keeps in the registry. Form1_Load reads those values and compares the
' stored install date with the creation time of the app's AppData folder. It also checks any
' registration key against the stored serial. A failed check calls Uninstall, which writes a
' marker to the registry and starts Uninstall.exe. The OK button waits until no process runs the
' main exe from this tool's folder, deletes the config file, then offers to start the main app
' from the registered path.
Imports System.IO
Imports System.Runtime.InteropServices

Public Class Form1
    Public MyAppName As String = "Frame Capture"
    ''' <summary>
    ''' Folder this tool runs from. The main exe and Uninstall.exe are both looked up here.
    ''' </summary>
    Private myAppFolder As String = My.Application.Info.DirectoryPath
    Private Initialized As Boolean = False
    Private _InstPath As String = ""
    Private _InstDate As String = ""
    Private _SerialNo As String = ""
    Private _RegistKey As String = ""
    Private _Condition As String = ""
    ''' <summary>
    ''' Filled by CheckRegisteredKey with the part of the serial after the hyphen. It is prepended
    ''' to the expected password there.
    ''' </summary>
    Private serOrigiNo As String = ""

    <DllImport("user32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hWnd As HandleRef, ByVal Msg As UInteger, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Validates the registry data before the form is usable. The OK button stays disabled until
    ''' CheckBox1 is ticked.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Recycler : " & MyAppName & " の再生用ツール"
        Label1.Text = "[ " & MyAppName & " ] の" & vbCrLf & "補助設定値を初期化して再生します。"
        LabelLabel.Text = "【 " & MyAppName & " 】 をご利用いただき、ありがとうございます。"
        Me.ButtonOK.Enabled = False
        Me.LabelActive.Visible = False

        Dim CreateD As DateTime

        Dim UserAppDataPath As String = Path.Combine( _
                                  Path.Combine( _
                                    Environment.GetFolderPath( _
                                      Environment.SpecialFolder.ApplicationData), _
                                          Application.CompanyName), _
                                              MyAppName)

        ' Directory.GetCreationTime does not throw for a missing folder; it returns a fixed
        ' placeholder time, which then fails the install-date comparison below.
        CreateD = IO.Directory.GetCreationTime(UserAppDataPath)

        ' Set before the checks below: MyAppsWorking, MyAppConfigDelete and Uninstall all return at
        ' once while this is False.
        Initialized = True

        If Settings.regkeyExist() Then
            Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
            Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
            Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
            Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
            Settings.LoadFromRegistrySTR("99_Condition", _Condition)

            ' A previously written "HACKED" condition sends every later run straight to Uninstall
            ' again.
            If _Condition = "HACKED" Then
                Call Uninstall()
            End If
            If _InstPath = "" Or _InstDate = "" Or _SerialNo = "" Or _Condition = "" Then
                Call Uninstall()
            End If
            ' CreateD.ToString uses the current culture's format, so the stored date matches only
            ' when it was written as the same text under the same culture.
            If _InstDate <> CreateD.ToString Then
                Call Uninstall()
            End If
            ' An empty key skips the check, so only a non-empty key can send the run to Uninstall
            ' here.
            If _RegistKey <> "" Then
                If CheckRegisteredKey(_RegistKey, _SerialNo) Then
                Else
                    Call Uninstall()
                End If
            End If
        Else
            ' A missing registry key means the main app's setup was not run first. The tool
            ' reports this and exits.
            MessageBox.Show("処理の順番が間違っています。" & vbCrLf & "当処理は終了します。", Application.ProductName & " 処理順序エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()
        End If
        ' Deletion can only be requested when the config file exists at load time, because the
        ' checkbox is what enables OK.
        If MyAppConfigExist() Then
            CheckBox1.Enabled = True
            CheckBox1.Select()
        Else
            CheckBox1.Enabled = False
        End If
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If Not MyAppConfigExist() Then
            MessageBox.Show("補助設定値の初期化対象となる" & vbCrLf & "当アプリの設定ファイルは存在していません。", "設定ファイル未確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' The OK button and the warning label follow the checkbox state.
    ''' </summary>
    Private Sub CheckBoxS_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            Me.ButtonOK.Enabled = True
            Me.LabelActive.Visible = True
        Else
            Me.ButtonOK.Enabled = False
            Me.LabelActive.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' If the checkbox is cleared, nothing is deleted, but the completion message still appears.
    ''' </summary>
    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        If CheckBox1.Checked Then
            MyAppsWorking()
            MyAppConfigDelete()
        End If
        ' Checked again after deletion, because the main app may have been started meanwhile;
        ' launching is offered only when it is not running.
        If Not MyAppIsStillWorking() Then
            Dim dR As DialogResult = MessageBox.Show("ご指定の処理が完了しました。" & vbCrLf & vbCrLf & "当アプリ本体を起動しますか？", "処理終了", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If dR = Windows.Forms.DialogResult.Yes Then
                Dim pp As Process = Process.Start(_InstPath)
            End If
        Else
            MessageBox.Show("ご指定の処理が完了しました。", "処理終了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Application.Exit()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Dim dR As DialogResult = MessageBox.Show("キャンセルボタンが押されました。" & vbCrLf & "リサイクラーを中止してよろしいですか？", "キャンセルの確認", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If dR = Windows.Forms.DialogResult.No Then Exit Sub
        ' Environment.Exit ends the process at once, so the close call after it does not run.
        Environment.Exit(0)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Blocks until no process has the main exe path as its main module. Each pass closes the
    ''' waiting form before the message box, and pressing OK rechecks. There is no way out of the
    ''' loop except closing the main app.
    ''' </summary>
    Private Sub MyAppsWorking()
        If Not Initialized Then Exit Sub
        Dim UnavailableChecking As Boolean
        Dim fullPathApp As String = ""
        Do
            UnavailableChecking = False
            FormWaiting.Show()
            FormWaiting.Refresh()
            fullPathApp = myAppFolder & "\" & MyAppName & ".exe"

            If GetProcessesByFileName(fullPathApp).Length > 0 Then
                UnavailableChecking = True
            End If
            If UnavailableChecking = True Then
                FormWaiting.Close()
                MessageBox.Show("当アプリ本体が動作中です。" & vbCrLf & "現状では初期化できません。" & vbCrLf & vbCrLf & "動作中の当アプリ本体を終了させてから" & vbCrLf & "［ＯＫ］を押してください。", "初期化前の確認", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Loop While UnavailableChecking = True
        FormWaiting.Close()
    End Sub

    Private Function MyAppIsStillWorking() As Boolean
        Dim Working As Boolean = False
        Dim fullPathApp As String

        fullPathApp = myAppFolder & "\" & MyAppName & ".exe"

        If GetProcessesByFileName(fullPathApp).Length > 0 Then
            Working = True
        End If

        Return Working
    End Function

    ''' <summary>
    ''' Compares each running process's main module path to searchExePath with ordinal,
    ''' case-sensitive equality, so the casing of the built path must match the actual file path.
    ''' </summary>
    Public Shared Function GetProcessesByFileName(ByVal searchExePath As String) As Process()
        'ArrayList ‚ðì¬‚·‚é
        Dim objList As New ArrayList()
        Dim path As String
        Dim p As Process
        Dim ex As Exception
        '‚·‚×‚Ä‚Ì“®ì’†‚̃Aƒvƒ‚ðŽæ“¾‚·‚é
        For Each p In System.Diagnostics.Process.GetProcesses()
            Try
                ' MainModule throws for processes this tool cannot inspect or that have ended. Those
                ' get an empty path and are never matched.
                path = p.MainModule.FileName
            Catch ex
                path = ""
            End Try
            '—ñ‹“‚³‚ꂽ‚à‚Ì‚Ør‚é
            If (0 < path.Length) AndAlso (searchExePath.Equals(path)) Then
                objList.Add(p)
            End If
        Next
        'List‚ðProcess[]‚É•ÏŠ·‚·‚é
        Return CType(objList.ToArray(GetType(Process)), Process())
    End Function

    ''' <summary>
    ''' The AppData\CompanyName\MyAppName\MyAppName.config path is built the same way here, in
    ''' MyAppConfigDelete and, without the file name, in Form1_Load. A change must be made in all of
    ''' them.
    ''' </summary>
    Private Function MyAppConfigExist() As Boolean
        Dim MyAppConfigFile As String
        Dim UserAppDataPath As String = Path.Combine( _
                        Path.Combine( _
                        Environment.GetFolderPath( _
                        Environment.SpecialFolder.ApplicationData), _
                        Application.CompanyName), _
                        MyAppName)
        MyAppConfigFile = UserAppDataPath & "\" & MyAppName & ".config"

        Return File.Exists(MyAppConfigFile)
    End Function

    Private Sub MyAppConfigDelete()
        If Not Initialized Then Exit Sub
        Dim MyAppConfigFile As String
        Dim UserAppDataPath As String = Path.Combine( _
                        Path.Combine( _
                        Environment.GetFolderPath( _
                        Environment.SpecialFolder.ApplicationData), _
                        Application.CompanyName), _
                        MyAppName)
        MyAppConfigFile = UserAppDataPath & "\" & MyAppName & ".config"

        ' My.Computer.FileSystem.DeleteFile throws if the file is gone, for example if it was
        ' removed after the form loaded.
        My.Computer.FileSystem.DeleteFile(MyAppConfigFile)
    End Sub

    Private Sub Uninstall()
        If Not Initialized Then Exit Sub
        MessageBox.Show("不正行為を検出しました" & vbCrLf & "当アプリは利用できません。", MyAppName & " " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' Writing the marker makes every later run of Form1_Load call Uninstall too.
        Settings.SaveToRegistrySTR("99_Condition", "HACKED")

        Dim Conf As Process = Process.Start(myAppFolder & "\" & "Uninstall.exe")
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Packs the date as a yyyymmdd integer and the time as an hhmmss integer, for example 12:34:56
    ''' becomes 123456. Each gets a fixed offset and is formatted as at least seven lowercase hex
    ''' digits, time first, then date.
    ''' </summary>
    Private Sub MyValidKey(ByVal dt As Date, ByRef valiK As String)
        Dim Notadaynumber As Integer = dt.Year * 10000 + dt.Month * 100 + dt.Day
        Dim epochdaysNo As Integer
        Dim Noatimenumber As Integer = dt.Hour * 10000 + dt.Minute * 100 + dt.Second
        Dim epochtimeNo As Integer
        epochdaysNo = Notadaynumber + 50365128
        epochtimeNo = Noatimenumber + 72518704
        Dim ValidationKey As String
        ValidationKey = epochtimeNo.ToString("x7") & epochdaysNo.ToString("x7")
        valiK = ValidationKey
    End Sub

    ''' <summary>
    ''' The serial must look like "【 kind_date-number 】". The date part goes through MyValidKey, and
    ''' number plus that result forms the expected password. ANGOU is unscrambled and compared with
    ''' it.
    ''' </summary>
    Private Function CheckRegisteredKey(ByVal ANGOU As String, ByVal serial As String) As Boolean
        Dim SerialNo As String = serial
        '登録時のマスクを擬似再生しつつ、暗号化されたオリジナル処理番号の組み立て
        If SerialNo.StartsWith("【 ") And SerialNo.EndsWith(" 】") Then
            SerialNo = SerialNo.TrimStart("【")
            SerialNo = SerialNo.TrimEnd("】")
            SerialNo = SerialNo.Trim
        Else
            Return False
        End If
        Dim strKind As String = ""
        Dim strDate As String = ""
        If SerialNo.Contains("_") And SerialNo.Contains("-") Then
            Dim iUcore As Integer = SerialNo.IndexOf("_")
            Dim iHyhena As Integer = SerialNo.IndexOf("-")
            strKind = SerialNo.Substring(0, iUcore)
            ' The text between the first underscore and the first hyphen must parse with CDate
            ' under the current culture; otherwise CDate throws rather than returning False.
            strDate = SerialNo.Substring(iUcore + 1, iHyhena - iUcore - 1)
            serOrigiNo = SerialNo.Substring(iHyhena + 1, SerialNo.Length - iHyhena - 1)
        Else
            Return False
        End If
        Dim pass As String = ""
        MyValidKey(CDate(strDate), pass)
        pass = serOrigiNo & pass
        '登録時のパスワード作成パターンに沿ってオリジナルな処理番号を切り出しながら
        'パスワードの再現を試みる
        Dim MaskPattern() As Integer = {8, 2, 2, 3, 2, 2, 2, 8, 5, 2, 3, 3, 2, 3, 5, 3, 2, 5, 2, 2, 3, 8, 3}
        Dim Shattered(MaskPattern.Length - 2) As String
        Dim P As Integer = -1
        For i As Integer = 0 To MaskPattern.Length - 2
            ' Positions advance by each mask value plus one, starting at -1: 8, 11, 14, and so on.
            ' After 22 steps the last position is 98, so ANGOU needs at least 99 characters or
            ' Substring throws.
            P += MaskPattern(i) + 1
            Shattered(i) = ANGOU.Substring(P, 1)
        Next
        Dim repro As String = ""
        For i As Integer = 0 To Shattered.Length - 1
            repro = repro & Shattered(i)
        Next
        '登録時のパスワードをジャンブルするパターンに沿って
        'オリジナルな処理番号の復元を試みる
        Dim Mazed() As String = New String(21) {}
        For i As Integer = 0 To Shattered.Length - 1
            ' J2I maps 0 to 21 onto each slot of Mazed exactly once; for example, the character
            ' taken at ANGOU position 8 lands in slot J2I(0) = 1.
            Mazed(J2I(i)) = Shattered(i)
        Next
        Dim s As String
        Dim truepass As String = ""
        For Each s In Mazed
            truepass = truepass & s
        Next

        ' truepass is always 22 characters, so a match needs pass to be 22 characters long, too.
        If truepass = pass Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Fixed 22-entry lookup table; any j outside 0 to 21 throws IndexOutOfRangeException.
    ''' </summary>
    Private Function J2I(ByVal j As Integer) As Integer
        Dim glyphs As Integer() = { _
                    1, _
                    3, _
                    19, _
                    6, _
                    14, _
                    7, _
                    18, _
                    4, _
                    16, _
                    8, _
                    15, _
                    9, _
                    11, _
                    0, _
                    17, _
                    20, _
                    12, _
                    21, _
                    10, _
                    2, _
                    13, _
                    5 _
            }
        Return glyphs(j)
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens an information web page in the default browser through the shell.
        System.Diagnostics.Process.Start("https://brabetro.example/Introduction/Recycler.html")
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' The page name is the app name with its spaces removed.
        System.Diagnostics.Process.Start("https://brabetro.example/Overview/" & Me.MyAppName.Replace(" ", "") & ".html")
    End Sub

End Class
