' Runs a shareware registration dialog. On load it reads the install path, install date, serial
' number, registration key and condition through Settings. It calls Uninstall if the condition is
' HACKED, if any of four of those values is empty, or if the stored install date differs from the
' creation time of the app's data folder. On show, a stored registration key is checked against
' the serial by CheckRegisteredKey, which relies on MyValidKey and J2I, and a failed check also
' calls Uninstall. Copying the serial enables OK. OK, or closing after a copy, ends the process
' with code 1; Cancel, or closing before a copy, ends it with code 0.
Imports System.IO
Imports System.Diagnostics
Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

Public Class Form1

    Public MyAppName As String = "Frame Capture"
    ''' <summary>
    ''' Set once Copy is clicked. FormClosing uses it to pick the exit code, and the link handler
    ''' uses it to decide whether focus goes back to Copy.
    ''' </summary>
    Dim BTNC As Boolean = False
    Dim myAppFolder As String = My.Application.Info.DirectoryPath                                       'このアプリの実行フォルダパス

    Dim Initialized As Boolean = False

    '-=アクセッサ=-
    Dim _InstPath As String = ""
    ''' <summary>
    ''' Filled from Settings in Form1_Load and read again in Form1_Shown; they stay empty when
    ''' regkeyExist is false.
    ''' </summary>
    Dim _InstDate As String = ""
    Dim _SerialNo As String = ""
    Dim _RegistKey As String = ""
    Dim _Condition As String = ""

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Text = "Registration : " & MyAppName & " のシェアウェア登録用ツール"            '2015/12/17

        Label1.Text = "ご利用の [ " & MyAppName & " ] の" & vbCrLf & "シリアル番号をコピーしてください。"
        LabelLabel.Text = "【 " & MyAppName & " 】 をご利用いただき、ありがとうございます。"

        ButtonOK.Enabled = False                                'コピーが操作されるまではＯＫボタンは無効
        LabelKANRYOU.Visible = False                            'コピーが操作されるまでは注意表示は消えたまま

        LabelSerialNumber.Text = "(インストール未了)"           '必ず変わることになるテキスト

        '-=アクセッサから読んで、読める場合は一致チェック=-
        '   （あらかじめ読むための処理はしておきます）

        Dim InstDate As DateTime                    'ファイル日時取得用

        ' The creation time of this folder, turned into text by ToString, must equal the stored
        ' install date string exactly, so any difference in text format also counts as a mismatch.
        Dim regkeyFolderPath As String = Path.Combine(Environment.GetFolderPath(
                    Environment.SpecialFolder.ApplicationData),
                    Application.CompanyName, MyAppName)
        InstDate = Directory.GetCreationTime(regkeyFolderPath)      'フォルダの作成日時を取得する

        ' Set before the checks below, which call Uninstall; Uninstall does nothing while it is False.
        Initialized = True

        If Settings.regkeyExist Then                                'レジストリが アクセッサsetting.vbを含めて正常であること

            Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
            Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
            Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
            Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
            Settings.LoadFromRegistrySTR("99_Condition", _Condition)
            '  @>>>>> 2016/01/04
            If _Condition = "HACKED" Then
                Uninstall()
            End If
            '
            If _InstPath = "" Or _InstDate = "" Or _SerialNo = "" Or _Condition = "" Then
                Uninstall()
            End If

            '2016/03/05
            If _InstDate <> InstDate.ToString Then
                Uninstall()
            End If

            LabelSerialNumber.Text = _SerialNo      'シリアル番号の表示

            LabelSerialNumber.Refresh()

        Else '値がないとき、「設定がおかしい」ことになる

            '  @>>>>> 2015/12/28
            MessageBox.Show("処理の順番が間違っています。" & vbCrLf &
                            "当処理は終了します。",
                             Application.ProductName & " 処理順序エラー",
                             MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Closing here raises FormClosing, which ends the process with code 0 because nothing
            ' has been copied yet.
            Me.Close()
            '

        End If

    End Sub

    Private Sub Form1_Shown(ByVal sender As Object,
                            ByVal e As System.EventArgs) Handles MyBase.Shown

        ' An empty key skips the check, so an unregistered install goes straight to the copy step.
        If _RegistKey <> "" Then
            '登録キーの値があるとき（チェックサムを持つはず） '

            If CheckRegisteredKey(_RegistKey, _SerialNo) Then               '@>>>>2015/12/18 2015/12/22

                If _Condition = "Activated" Then
                    MessageBox.Show("シェアウェア登録は正常におこなわれています。" & vbCrLf &
                                    "現時点で本来おこなうべき処理ではありません。",
                                     Application.ProductName & " 既済処理の通知",
                                     MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                Uninstall()
            End If

        End If

        '-=本体のアクセッサに対する書き込みは まだ=-
        'アクセッサに値を書き込むのは、本ツールのオーナーガイダンスを読み終わってからのことになる

        ButtonCopy.Select()                                                 'キャレットをコピー・ボタンに

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Environment.Exit ends the process on this line, so the exit code tells whether Copy was
        ' clicked.
        If BTNC Then                                '@>>>>2015/08/31
            Environment.Exit(1)
        Else
            Environment.Exit(0)
        End If
        '  @>>>>> 2016/01/04
        Dim ps As Process() = Process.GetProcessesByName(MyAppName)
        If ps.Length > 0 Then AppActivate(ps(0).Id)
        '

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        MessageBox.Show("ご登録ありがとうございます。" & vbCrLf &
                        "「登録キー」が届くまでしばらくお待ちください。",
                         "仮登録の完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' OK is enabled only after Copy, so code 1 here always follows a copied serial.
        Environment.Exit(1)                                     'この終了で、次の作業の準備ができた
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Dim ans As DialogResult
        ans = MessageBox.Show("キャンセルボタンが押されました。" & vbCrLf &
                              "レジストレーションを中止してよろしいですか？",
                              "キャンセルの確認",
                              MessageBoxButtons.YesNo,
                              MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        ' No is the default button, so pressing Enter keeps the registration dialog open.
        If ans = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Environment.Exit(0)
    End Sub

    Private Sub ButtonCopy_Click(sender As Object, e As EventArgs) Handles ButtonCopy.Click
        BTNC = True
        If BTNC Then
            LabelKANRYOU.Visible = True
            ButtonOK.Enabled = True
            ButtonOK.Select()
        End If
        ' Copies the label text as shown. For a serial that passes CheckRegisteredKey, that text
        ' includes the bracket marks.
        Clipboard.SetText(LabelSerialNumber.Text)
    End Sub

    Private Sub ButtonDesc_Click(sender As Object, e As EventArgs) Handles ButtonDesc.Click  '2015/08/30
        Dialog1.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        Process.Start("https://brabetro.jp/Introduction/Registration.html")

        If Not BTNC Then                                'まだコピーされていないときに 移動処理をした
            ButtonCopy.Select()
        End If

    End Sub

    Private Sub Uninstall()
        ' Acts once Form1_Load has set Initialized, before its checks.
        If Initialized = False Then Exit Sub

        MessageBox.Show(
            "不正行為を検出しました" & vbCrLf &
            "当アプリは利用できません。",
            MyAppName & " " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)

        ' Storing HACKED makes every later load call Uninstall again, whatever the other values
        ' are; then Uninstall.exe is started from the app folder and the form closes.
        Settings.SaveToRegistrySTR("99_Condition", "HACKED")
        Dim pk As Process = Process.Start(myAppFolder + "\Uninstall.exe")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Packs the date as the integer year*10000+month*100+day and the time as
    ''' hour*10000+minute*100+second, adds a fixed offset to each, and writes both as lowercase hex
    ''' of at least 7 digits, time part first. For example, 13:45:09 gives H_Mi_S = 134509 before
    ''' its offset.
    ''' </summary>
    Private Sub MyValidKey(ByVal dt As DateTime, ByRef valiK As String)

        Dim Y_M_D As Integer = dt.Year * 10000 + dt.Month * 100 + dt.Day
        Dim y2 As Integer
        Dim H_Mi_S As Integer = dt.Hour * 10000 + dt.Minute * 100 + dt.Second

        y2 = Y_M_D + &H30082C8                                      'フォーマット合わせ２個
        Dim y3 As Integer = H_Mi_S + &H4528C30
        Dim yx As String = y3.ToString("x7") + y2.ToString("x7")    '最大１４桁の「16進」フォーマット
        valiK = yx

    End Sub

    Private Function CheckRegisteredKey(ByVal ANGOU As String, serial As String) As Boolean
        '-=登録キーフォーマットチェック=-

        '  @>>>>> 2015/12/18
        Dim B(), C() As String

        '  @>>>>> 2015/12/21

        Dim SER As String = serial
        ' The serial must look like "【 name_datetime-suffix 】". The bracket marks are trimmed
        ' first, then the spaces next to them.
        If SER.StartsWith("【 ") And SER.EndsWith(" 】") Then
            '■シリアル番号の検査
            SER = SER.TrimStart("【"c).TrimEnd("】"c)
            SER = SER.Trim                          '前後スペースを削る
        Else
            Return False
        End If

        Dim S1, S2, S3 As String
        S1 = "" : S2 = "" : S3 = ""
        ' The split uses the first "_" and the first "-": S2 lies between them and must parse with
        ' CDate, and S3 is everything after the "-".
        If SER.Contains("_") And SER.Contains("-") Then
            Dim R1 As Integer = SER.IndexOf("_")
            Dim R2 As Integer = SER.IndexOf("-")
            S1 = SER.Substring(0, R1)
            S2 = SER.Substring(R1 + 1, R2 - R1 - 1)
            S3 = SER.Substring(R2 + 1, SER.Length - R2 - 1)
        Else
            Return False
        End If
        'S1 = Frame Capture（アプリケーション名）
        'S2 = 日時の文字列

        '■日付データから「作成日メタデータを生成」し、一致を調べます
        Dim metaS As String = ""
        MyValidKey(CDate(S2), metaS)                'S2の文字列を日時に変換
        ' Res always has 22 characters, so metaS can match only when it is also 22 long, for
        ' example an 8-character S3 followed by two 7-digit hex parts.
        metaS = S3 + metaS

        ' Pos starts at -1 and advances by Skip(m)+1, so the picked indices are 8, 11, 14, 18 and
        ' so on. The loop uses only the first 22 entries, and the last index is 98, so a key
        ' shorter than 99 characters makes Substring throw.
        Dim Skip() As Integer = {8, 2, 2, 3, 2, 2, 2, 8, 5, 2, 3, 3, 2, 3, 5, 3, 2, 5, 2, 2, 3, 8, 3}
        ReDim B(21)
        Dim Pos As Integer = -1
        For m As Integer = 0 To Skip.Length - 2
            Pos = Pos + Skip(m) + 1
            B(m) = ANGOU.Substring(Pos, 1)
        Next

        Dim Res As String = ""
        For n As Integer = 0 To B.Length - 1
            Res &= B(n)
        Next

        ReDim C(21)
        ' The o-th picked character goes to position J2I(o). The table holds each of 0 to 21
        ' exactly once, so every slot of C is filled.
        For o As Integer = 0 To B.Length - 1
            C(J2I(o)) = B(o)
        Next

        Res = ""
        For p As Integer = 0 To C.Length - 1
            Res &= C(p)
        Next

        If Res = metaS Then
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Maps 0 to 21 through a fixed permutation; any j outside that range throws.
    ''' </summary>
    Private Function J2I(ByVal j As Integer) As Integer
        Dim C() As Integer = {1, 3, 19, 6, 14, 7, 18, 4, 16, 8, 15, 9, 11, 0, 17, 20, 12, 21, 10, 2, 13, 5}
        Return C(j)
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://brabetro.jp/Introduction/Registration.html")
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' The page name is MyAppName with its spaces removed.
        Process.Start("https://brabetro.jp/Overview/" & MyAppName.Replace(" ", "") & ".html")
    End Sub

End Class
