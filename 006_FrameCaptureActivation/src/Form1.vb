Option Strict On
Option Explicit On

Public Class Form1

  '名称と略称。
  Public MyAppName As String = "Frame Capture"
  ''' <summary>
  ''' Prefix that Button1_Click requires somewhere in the chosen key file's full path, together with
  ''' serOrigiNo and ".regkey".
  ''' </summary>
  Public MyAppShort As String = "frc_"
  ''' <summary>
  ''' Folder of the running executable, used to start the main application executable and
  ''' Uninstall.exe from the same place.
  ''' </summary>
  Private myAppFolder As String = My.Application.Info.DirectoryPath

  ''' <summary>
  ''' Holds the Downloads folder path, set in Form1_Load only when that folder exists next to My
  ''' Documents. RadioButtonS_CheckedChanged copies it into TextBox1 when RadioButton2 is selected.
  ''' </summary>
  Private vertualD As String = ""
  Private Initialized As Boolean = False

  ''' <summary>
  ''' Values read from the registry in Form1_Load. _SerialNo is both shown in LabelSerialNumber and
  ''' passed as the serial to CheckRegisteredKey. _RegistKey is the stored key that Form1_Shown
  ''' re-checks.
  ''' </summary>
  Private _InstPath As String = ""
  Private _InstDate As String = ""
  Private _SerialNo As String = ""
  Private _RegistKey As String = ""
  Private _Condition As String = ""

  'アクティベーション終了後カーソルを当アプリに戻す。
  Private SLAVE As Boolean = False

  ''' <summary>
  ''' Filled only as a side effect of CheckRegisteredKey with the part of the serial after the first
  ''' "-". Button1_Click's filename check therefore depends on Form1_Shown having run that check on
  ''' a stored key.
  ''' </summary>
  Private serOrigiNo As String = ""

  Sub New()
    ' この呼び出しは、Windows フォーム デザイナで必要です。
    InitializeComponent()

    ' InitializeComponent() 呼び出しの後で初期化を追加します。

  End Sub

  'Form は Load イベントでアンインストール実行です。


  Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    Dim cmds As String()
    cmds = Environment.GetCommandLineArgs()
    ' Any argument beyond the executable path means another process started this tool. That
    ' changes the success path in ButtonOK_Click and makes Form1_FormClosing return focus to the
    ' main application.
    If cmds.Length > 1 Then
      SLAVE = True
    End If

    Text = "Activation : " & MyAppName & " の有効化ツール（利用期限の解除）"
    Label1.Text = "[ " & MyAppName & " ] の" & vbCrLf & "アクティベーション（有効化）をおこないます。"

    LabelLabel.Text = "【 " & MyAppName & " 】 をご登録いただき、ありがとうございます。"

    '最初の検索場所を取得
    TextBox1.Text = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

    Dim di As System.IO.DirectoryInfo
    '親ディレクトリのDirectoryInfoオブジェクト
    di = System.IO.Directory.GetParent(TextBox1.Text)
    '親ディレクトリのパスを取得（Parentの標準プロパティはToStringをオーバーライドしている）
    If System.IO.Directory.Exists(di.ToString() & "\Downloads") Then
      vertualD = di.ToString() & "\Downloads"
      RadioButton1.Visible = True
      RadioButton2.Visible = True
      RadioButton1.Enabled = True
      RadioButton2.Enabled = True
      ' Setting Checked raises RadioButtonS_CheckedChanged, which overwrites TextBox1 with
      ' vertualD, so Downloads becomes the starting folder. In the other branch, RadioButton1
      ' restores My Documents.
      RadioButton2.Checked = True
    Else
      RadioButton1.Visible = False
      RadioButton2.Visible = False
      RadioButton1.Enabled = False
      RadioButton2.Enabled = False
      RadioButton1.Checked = True
    End If
    ' Stays disabled until Button1_Click accepts a key file name.
    ButtonOK.Enabled = False

    LabelActive.Visible = False


    LabelSerialNumber.Text = "(インストール未了)"

    Dim createdDate As DateTime
    Dim regKeyPath As String
    ' Per-user AppData\CompanyName\AppName folder. Its creation time is checked against the stored
    ' install date below, and Activation writes the key files into the same folder.
    regKeyPath = IO.Path.Combine(Environment.GetFolderPath( _
        Environment.SpecialFolder.ApplicationData), Application.CompanyName, MyAppName)

    createdDate = IO.Directory.GetCreationTime(regKeyPath)

    ' Set before the checks below, which call Uninstall; Uninstall does nothing while it is False.
    Initialized = True

    ' Without the registry key the installer has not run yet, so the tool reports an order error
    ' and exits.
    If Settings.regkeyExist() Then
      Settings.LoadFromRegistrySTR("00_Installed AppPath", _InstPath)
      Settings.LoadFromRegistrySTR("01_Installed Date", _InstDate)
      Settings.LoadFromRegistrySTR("02_Serial Number", _SerialNo)
      Settings.LoadFromRegistrySTR("55_Registration Key", _RegistKey)
      Settings.LoadFromRegistrySTR("99_Condition", _Condition)

      If _Condition = "HACKED" Then Uninstall()
      If _InstPath = "" Or _InstDate = "" Or _SerialNo = "" Or _Condition = "" Then Uninstall()
      ' Compares strings made with DateTime.ToString's default format, so the stored date must
      ' have been written in that same format and culture to match.
      If _InstDate <> createdDate.ToString Then Uninstall()

      LabelSerialNumber.Text = _SerialNo
      LabelSerialNumber.Refresh()

    Else
      MessageBox.Show("処理の順番が間違っています。" & vbCrLf & "当処理は終了します。", _
                      Application.ProductName & " 処理順序エラー", _
                      MessageBoxButtons.OK, _
                      MessageBoxIcon.Error)
      Application.Exit()
    End If

  End Sub

  Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
    Dim _checkKey As String

    ' With no stored key there is nothing to verify yet, and serOrigiNo is left unset.
    If _RegistKey = "" Then
    Else
      _checkKey = _RegistKey     '登録キー

      ' A stored key that verifies while the condition is "Activated" means activation is already
      ' complete, so the tool exits. A key that fails verification leads to Uninstall.
      If CheckRegisteredKey(_checkKey, _SerialNo) = True Then
        If _Condition = "Activated" Then
          MessageBox.Show("シェアウェア登録は正常におこなわれており" & vbCrLf & _
                          "現時点でおこなうべき処理ではありません。" & vbCrLf & vbCrLf & _
                          "誤操作防止のため、当処理は終了します。", _
                          Application.ProductName & " 処理順序エラー", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Error)
          Application.Exit()
        End If

      Else
        Uninstall()

      End If
    End If

    Button1.Select()

  End Sub

  Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    '起動したプロセスにアクティブを移す
    If SLAVE = True Then
      Dim ps As System.Diagnostics.Process()
      ' The process name has no ".exe", so this finds the main executable that ButtonOK_Click can
      ' start as MyAppName & ".exe". Only the first match is brought to the front.
      ps = System.Diagnostics.Process.GetProcessesByName(MyAppName)
      If ps.Length > 0 Then
        AppActivate(ps(0).Id)
      End If
    End If

  End Sub

  ''' <summary>
  ''' Shared by both radio buttons, so it runs for the one being cleared and for the one being set.
  ''' Either way TextBox1 ends up with the folder of the checked button.
  ''' </summary>
  Private Sub RadioButtonS_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged

    If RadioButton1.Checked Then
      TextBox1.Text = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

    Else
      TextBox1.Text = vertualD
    End If


  End Sub

  Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    Dim dlgResult As DialogResult

    Dim PrevPath As String
    PrevPath = TextBox1.Text

    ' FormWaiting stays open only while the file dialog is up.
    FormWaiting.Show()

    With OpenFileDialog1

      .Title = "登録キーの選択：　ご購入後ダウンロードして保存した [登録キー] のファイルを選択します。"
      .FileName = "Registered_" & MyAppName & "_Key.txt"
      .InitialDirectory = PrevPath
      .CheckFileExists = True


      .Filter = "登録キー (*.regkey)|*.regkey|All files (*.*)|*.*"

    End With

    'ダイアログを表示する
    dlgResult = OpenFileDialog1.ShowDialog()
    FormWaiting.Close()

    'K06:　登録キーファイルの名前にシリアル番号が使われている。

    Dim isYes As Boolean = False
    If DialogResult.OK = dlgResult Then

      ' The tests run on the full path, not just the file name, and are case-sensitive. A rejected
      ' or cancelled choice leaves TextBox1 unchanged.
      If OpenFileDialog1.FileName.Contains(MyAppShort) And OpenFileDialog1.FileName.Contains(serOrigiNo) And _
          OpenFileDialog1.FileName.Contains(".regkey") Then
        isYes = True
      End If

      If isYes Then
        '登録キーファイルの名前が正しい。

        TextBox1.Text = OpenFileDialog1.FileName
        ' TextBox1 now holds the key file path that Activation reads.
        ButtonOK.Enabled = True

        LabelActive.Visible = True
      Else
        '登録キーファイルの名前が 正しく無い。適用を除外する。

        MessageBox.Show("当アプリの登録キー以外は指定できません。", _
                        "ファイル指定エラー", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Exclamation)
        ButtonOK.Enabled = False
        LabelActive.Visible = False

      End If
    End If


  End Sub

  Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click

    Dim ActOK As Boolean = False

    ' Activation reports through its ByRef argument. ActOK starts False, so an early return inside
    ' Activation counts as failure.
    Activation(ActOK)

    If ActOK = True Then

      If SLAVE Then
        MessageBox.Show("おめでとうございます！" & vbCrLf & vbCrLf & _
                       "アクティベーションが正常に終了しました。" & vbCrLf & _
                       "一切の利用制限は解除されました。" & vbCrLf & vbCrLf & _
                       "これで利用期限を気にすることなく" & vbCrLf & _
                       "すべて自由にご利用いただけます。" & vbCrLf & _
                       "この度は誠にありがとうございました。" & vbCrLf & vbCrLf & _
                       "これより当アプリ本体の処理に戻ります。", _
                        "アクティベーション成功", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
        ' Ends the process with exit code 1 right away, so Me.Close below is not reached on this
        ' path.
        Environment.Exit(1)

      Else
        Dim res As DialogResult

        res = MessageBox.Show("おめでとうございます！" & vbCrLf & vbCrLf & _
                       "アクティベーションが正常に終了しました。" & vbCrLf & _
                       "一切の利用制限は解除されました。" & vbCrLf & vbCrLf & _
                       "これで利用期限を気にすることなく" & vbCrLf & _
                       "すべて自由にご利用いただけます。" & vbCrLf & _
                       "この度は誠にありがとうございました。" & vbCrLf & vbCrLf & _
                       "当アプリ本体はいつでも利用可能です。" & vbCrLf & _
                       "これから当アプリ本体の処理に移行しますか？", _
                        "アクティベーション成功", _
                        MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Information, _
                        MessageBoxDefaultButton.Button1)

        If res = Windows.Forms.DialogResult.Yes Then

          MessageBox.Show("これより当アプリ本体の処理に移行します。" & vbCrLf & _
                          "この度は誠にありがとうございました。", _
                          "アクティベーションの終了", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)
          Dim p As Process
          ' Starts the main executable from this tool's own folder.
          p = Process.Start(myAppFolder & "\" & MyAppName & ".exe")

        Else
          MessageBox.Show("アクティベーションを終了します。" & vbCrLf & _
                          "この度は誠にありがとうございました。", _
                          "アクティベーションの終了", _
                          MessageBoxButtons.OK, _
                          MessageBoxIcon.Information)

        End If
      End If
      Me.Close()

    Else
      Dim res As DialogResult

      res = MessageBox.Show("アクティベーションに失敗しました。" & vbCrLf & vbCrLf & _
                     "当アプリのものと異なる登録キーが選択された可能性があります。" & vbCrLf & _
                     "アクティベーションを中止しますか？", _
                      "アクティベーション不成功", _
                      MessageBoxButtons.YesNo, _
                      MessageBoxIcon.Warning, _
                      MessageBoxDefaultButton.Button2)

      ' Answering No leaves the form open so another key file can be chosen.
      If res = Windows.Forms.DialogResult.Yes Then
        Environment.Exit(0)
        Me.Close()
      End If


    End If

  End Sub

  Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
    Dim res As DialogResult

    res = MessageBox.Show("キャンセルボタンが押されました。" & vbCrLf & _
                   "アクティベーションを中止してよろしいですか？", _
                    "キャンセルの確認", _
                    MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Warning, _
                    MessageBoxDefaultButton.Button2)

    If res = DialogResult.No Then
      Exit Sub
    Else
      ' Environment.Exit does not return, so the Close call after it never runs.
      Environment.Exit(0)
      Me.Close()
    End If

  End Sub

  ''' <summary>
  ''' Sets sw True only after every check passes and both key files and registry values are written.
  ''' Each failure shows a message and sets sw False.
  ''' </summary>
  Private Sub Activation(ByRef sw As Boolean)

    If Not Initialized Then Exit Sub

    If Not System.IO.File.Exists(TextBox1.Text) Then
      MessageBox.Show("ご指定のファイルは存在しません。", _
                      "ファイル指定エラー", _
                      MessageBoxButtons.OK, _
                      MessageBoxIcon.Warning)
      sw = False
      Exit Sub
    End If

    Dim destName As String

    '登録キーファイルを読み込む。
    Dim sr1 As New IO.StreamReader(TextBox1.Text, System.Text.Encoding.GetEncoding("Unicode"))

    Dim stremStr1 As String
    stremStr1 = sr1.ReadToEnd()
    sr1.Close()

    Dim str_In() As String
    ' Splitting only at CR leaves a leading LF on the second element, which the Replace calls
    ' below remove. Element 0 must equal the serial shown in LabelSerialNumber, and element 1 is
    ' the key itself.
    str_In = stremStr1.Split(ControlChars.Cr) '改行コード

    '登録キーファイルのシリアル番号と、申込時の画面のシリアル番号が一致しなければならない。
    If str_In(0) <> LabelSerialNumber.Text Then
      MessageBox.Show("ご指定の登録キーは、当アプリのものではありません。" & vbCrLf & vbCrLf & _
                      "間違った登録キーファイルを入手している可能性があります。" & vbCrLf & _
                      "ファイル名をご確認の上、メールでお問い合わせください。", _
                      "ファイル指定エラー", _
                      MessageBoxButtons.OK, _
                      MessageBoxIcon.Warning)
      sw = False
      Exit Sub
    End If

    'str_In(1)から署名を取り出して確認する。
    '正しければ、登録キーファイルを保管し、登録キーと状態を書き込む。
    str_In(1) = str_In(1).Replace(ControlChars.Cr, "")
    str_In(1) = str_In(1).Replace(ControlChars.Lf, "")

    If CheckRegisteredKey(str_In(1), _SerialNo) = False Then
      MessageBox.Show("ご指定の登録キーは、当アプリのものではありません。" & vbCrLf & vbCrLf & _
              "間違った登録キーファイルを入手している可能性があります。" & vbCrLf & _
              "ファイル名をご確認の上、メールでお問い合わせください。", _
              "ファイル指定エラー", _
              MessageBoxButtons.OK, _
              MessageBoxIcon.Warning)
      sw = False
      Exit Sub
    End If

    'カレント ユーザー ファイル（アプリケーション データ）
    ' 「アプリケーション データ」のパスを取得する。  
    Dim parentCompanyPath As String
    '事業者名
    parentCompanyPath = IO.Path.Combine(Environment.GetFolderPath( _
           Environment.SpecialFolder.ApplicationData), Application.CompanyName, MyAppName)


    '当アプリ登録キーファイルを登録キーフォルダに書き込む。
    Dim destFilePath As String
    ' The whole key file content is saved under the fixed name AppName.regkey and then made
    ' read-only.
    destFilePath = parentCompanyPath & "\" & MyAppName & ".regkey" '書き込むファイルが既に存在している場合は、上書きする
    'ファイルを書き込む

    Dim sW1 As New System.IO.StreamWriter(destFilePath, _
        False, _
        System.Text.Encoding.GetEncoding("Unicode"))
    sW1.Write(stremStr1)
    '閉じる
    sW1.Close()
    'destFilePathを読み取り専用にする
    System.IO.File.SetAttributes(destFilePath, _
        System.IO.FileAttributes.ReadOnly)

    Dim refihleName As String
    refihleName = IO.Path.GetFileName(TextBox1.Text)

    '元の登録キーファイルも同じフォルダにコピーする
    'コピー先も同じファイル名で、上書きする
    destName = parentCompanyPath & "\" & refihleName

    'もしコピー先が既に存在していれば、読み取り専用属性を解除する
    If System.IO.File.Exists(destName) Then
      System.IO.File.SetAttributes(destName, _
        System.IO.FileAttributes.Normal)
    End If
    '上書きコピー
    System.IO.File.Copy(TextBox1.Text, destName, True)
    'コピー先のファイルを読み取り専用にする
    System.IO.File.SetAttributes(destName, _
        System.IO.FileAttributes.ReadOnly)

    ' The registry values are written last, so an activation that fails earlier leaves the
    ' condition unchanged.
    Settings.SaveToRegistrySTR("55_Registration Key", str_In(1))
    Settings.SaveToRegistrySTR("99_Condition", "Activated")

    sw = True
  End Sub

  ''' <summary>
  ''' Writes "HACKED", which makes Form1_Load call Uninstall again on any later start. It then
  ''' launches Uninstall.exe and exits, and does nothing until Initialized is set.
  ''' </summary>
  Private Sub Uninstall()

    If Not Initialized Then Exit Sub

    MessageBox.Show("不正行為を検出しました" & vbCrLf & _
                    "当アプリは利用できません。", _
                    MyAppName & " " & Application.ProductName, _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.Error)

    Settings.SaveToRegistrySTR("99_Condition", "HACKED")

    'アンインストーラー起動
    Dim p As Process
    p = Process.Start(myAppFolder & "\Uninstall.exe")

    Application.Exit()
  End Sub

  Private Sub MyValidKey(dt As DateTime, ByRef valiK As String)

    Dim datD As Integer
    Dim timD As Integer
    Dim Z16D As Integer

    ' Packs the date and time into decimal integers, for example 13:45:09 gives timD = 134509
    ' before the offset. Each value is offset and written as lowercase hexadecimal of at least 7
    ' digits, time part first.
    datD = dt.Year * 10000 + dt.Month * 100 + dt.Day
    timD = dt.Hour * 10000 + dt.Minute * 100 + dt.Second

    Z16D = datD + 50365128
    timD += 72518704

    valiK = timD.ToString("x7") & Z16D.ToString("x7")

  End Sub

  ''' <summary>
  ''' The serial must be wrapped as "【 … 】", and its first "_" must come before its first "-". The
  ''' text between them must parse with CDate under the current culture. The expected value is
  ''' serOrigiNo followed by MyValidKey's 14 hex digits, and it is compared case-sensitively with 22
  ''' characters taken from ANGOU. With 7-digit hex parts, only an 8-character serOrigiNo can match.
  ''' </summary>
  Private Function CheckRegisteredKey(ANGOU As String, serial As String) As Boolean

    Dim valiK As String

    Dim wordsO() As String


    Dim strN As String
    Dim st As Integer
    Dim Nskip As Integer
    'シリアル番号確認
    Dim sernum As String
    sernum = serial
    If sernum.StartsWith("【 ") And sernum.EndsWith(" 】") Then
      sernum = sernum.TrimStart(CChar("【"))
      sernum = sernum.TrimEnd(CChar("】"))
      sernum = sernum.Trim
    Else
      Return False
    End If

    'シリアル番号から取り出し
    Dim moto As String
    moto = ""
    Dim _serNumInconv As String
    _serNumInconv = ""

    If sernum.Contains("_") And sernum.Contains("-") Then
      Dim iu As Integer
      Dim id As Integer
      iu = sernum.IndexOf("_")
      id = sernum.IndexOf("-")
      moto = sernum.Substring(0, iu)
      _serNumInconv = sernum.Substring(iu + 1, id - iu - 1)
      serOrigiNo = sernum.Substring(id + 1, sernum.Length - id - 1)
    Else
      Return False
    End If

    valiK = ""

    MyValidKey(CDate(_serNumInconv), valiK)

    valiK = serOrigiNo & valiK

    Dim seq() As Integer
    seq = New Integer() {8, 2, 2, 3, 2, 2, 2, 8, 5, 2, _
                         3, 3, 2, 3, 5, 3, 2, 5, 2, 2, _
                         3, 8, 3}


    ReDim wordsO(seq.Length - 2)

    ' The pick position starts at -1 and advances by seq(n) + 1 each step. The first character is
    ' ANGOU(8), the next ANGOU(11), and so on for 22 picks. The last seq entry is never used, and
    ' ANGOU must be long enough to reach the final pick.
    st = -1
    For Nskip = 0 To seq.Length - 2
      st += seq(Nskip) + 1
      wordsO(Nskip) = ANGOU.Substring(st, 1)
    Next Nskip

    strN = ""
    For Nskip = 0 To wordsO.Length - 1
      strN &= wordsO(Nskip)
    Next Nskip

    Dim wordsI() As String
    ReDim wordsI(wordsO.Length - 1)

    ' Reorders the picked characters: the character picked n-th goes to slot J2I(n).
    For Nskip = 0 To wordsO.Length - 1
      wordsI(J2I(Nskip)) = wordsO(Nskip)
    Next Nskip

    strN = ""
    For Nskip = 0 To wordsI.Length - 1
      strN &= wordsI(Nskip)
    Next Nskip

    If strN = valiK Then
      Return True
    Else
      Return False
    End If
  End Function

  Private Function J2I(j As Integer) As Integer
    Dim j2iD() As Integer
    ' This table holds each value from 0 to 21 exactly once, so every slot of wordsI is filled
    ' exactly once.
    j2iD = New Integer() {1, 3, 19, 6, 14, 7, 18, 4, 16, 8, _
                         15, 9, 11, 0, 17, 20, 12, 21, 10, 2, _
                         13, 5}

    Return j2iD(j)

  End Function
  Private Sub PictureBox1_Click( _
          ByVal sender As System.Object, _
          ByVal e As System.EventArgs) _
          Handles PictureBox1.Click

    '既定のWebブラウザでURLを開く

    System.Diagnostics.Process.Start("https://author-site.example/Introduction/Activation.html")

  End Sub


  Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
    '既定のWebブラウザでURLを開く

    System.Diagnostics.Process.Start("https://author-site.example/Overview/" & MyAppName.Replace(" ", "") & ".html")

  End Sub
End Class
