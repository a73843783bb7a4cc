''' <summary>
''' The main window: the display, and the keys that open the settings dialog (Dialog2), the ten-key
''' editor (DialogKeyTop) and the string editor (DialogStringEditor). It holds the values that
''' those dialogs share, runs the licence check when shown and the trial check on closing.
''' </summary>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public myAppFolder As String = Application.StartupPath
    Public AppRoamPath As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & Application.CompanyName & "\" & Application.ProductName
    ''' <summary>settei(0) is the settings string of Dialog2 (LabelParamWork); settei(14) picks the display that the string editor pastes from.</summary>
    Public settei() As String = New String(14) {"", "", "", "", "", "", "", "", "", "", "", "", "", "", "0"}

    Private Validity As Boolean = False
    Private Trial As Boolean = True
    Private TriPeriod As DateTime

    '設定画面との連絡
    Public CalledFromSettei As Boolean = False
    Public MyOwnSW As Boolean = True
    Public D2StayDisp As Boolean = False
    Public PRIOR As Boolean = False
    Public RESETTER As Boolean = False
    Public ReStartSW As Boolean = False
    Public canceled As Boolean = False
    Public ossw As Boolean = True

    '小数点以下の最大桁数の選択肢（Dialog2 は 10 番目を既定にする）
    Public vMaxDecimals() As Integer = {0, 1, 2, 3, 4, 5, 6, 8, 10, 12, 15, 20, 30, 50, 100, 200, 500}
    '諸言語のフォント（Dialog2.FontsSett の LBF1, LBF2, LBF3, CBX4, LBF5, LBF6 の順）
    Public FTx() As String
    Public UserTokuteiGaijiFont As String = ""
    Public colorEX() As Color = {Color.Black, Color.White, Color.Black, Color.White}
    Public exKJD() As String = {"仮仮仮", "仮仮仮", "仮仮仮", "仮仮仮", "仮仮仮"}

    '基数・補数の表示
    Public RdixALL, CmplALL, RdixNEGA, CmplNEGA, RdixSYOSU, CmplSYOSU As Boolean
    Public CmplMINUS As Integer = 0

    '画面キャプチャ（文字列編集の画像コピー）
    Public ClientLocation As Point
    Public ScreenLocation As Point
    Public GetPictureSize As Size

    'ユーザーファイルの内容
    Public UserFonts As New List(Of String())
    Public BrailleManJP As New List(Of String())
    Public BrailleModJP As New List(Of String())

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim InitGood As Boolean = True
        Settings.LoadFromXmlFile(InitGood)
        If InitGood AndAlso Settings.Instance.Settei.Length > settei.Length - 1 Then
            ReDim settei(Settings.Instance.Settei.Length - 1)
            Settings.Instance.Settei.CopyTo(settei, 0)
        End If
        LabelParamWork.Text = settei(0)
        ReadUserFont("UserFonts.txt")
        ReadUserBrailleManJP()
        ReadUserBrailleModJP()
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Call Validatings.ValidationMethod(Validity, Trial, TriPeriod)
        If Validity = False Then System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Without validity, closing skips both the trial check and the settings save.
        If Validity = False Then Exit Sub
        Validatings.TrialPeriodChecker()
        settei(0) = LabelParamWork.Text
        Settings.Instance = New Settings()
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
    End Sub

    Private Sub Button_Settei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Settei.Click
        If Dialog2.Visible Then
            Dialog2.Activate()
        Else
            Dialog2.Show(Me)
        End If
    End Sub

    Private Sub Button_KeyTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_KeyTop.Click
        ' The editor disposes itself when it closes (FormClosed), which Mono's ShowDialog reports
        ' on return.
        Try
            DialogKeyTop.ShowDialog(Me)
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Button_StringEditor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_StringEditor.Click
        DialogStringEditor.Show(Me)
    End Sub

    ''' <summary>
    ''' Dialog2 reports its end through LabelBG: on OK the settings string in LabelParamWork is kept
    ''' in settei(0), and a requested restart (ReStartSW) restarts the application. With [リセット]
    ''' (RESETTER) the settings string is emptied and the user files are restored from their
    ''' install copies (*I.txt) first, so the restart begins as a new install does.
    ''' </summary>
    Private Sub LabelBG_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBG.TextChanged
        If LabelBG.Text = "D2_OK" Then settei(0) = LabelParamWork.Text
        If ReStartSW Then
            ReStartSW = False
            If RESETTER Then
                LabelParamWork.Text = ""
                For Each copy As String In IO.Directory.GetFiles(AppRoamPath & "\FILES", "User*I.txt")
                    IO.File.Copy(copy, copy.Substring(0, copy.Length - "I.txt".Length) & ".txt", True)
                Next
            End If
            Application.Restart()
        End If
    End Sub

    ''' <summary>命数の一覧表（RosettaExtra.exe）を起動する</summary>
    Public Sub Dialog3_Show()
        Dim exe As String = IO.Path.Combine(myAppFolder, "RosettaExtra.exe")
        If IO.File.Exists(exe) = False Then
            MessageBox.Show("[RosettaExtra.exe] が見つかりません。", Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Process.Start(exe, "RosettaExtra")
    End Sub

    Public Sub FocusSelector()
        Me.Select()
    End Sub

    ''' <summary>
    ''' The two buttons of a pair sit in separate cells, so they do not exclude each other; the one
    ''' just clicked keeps its check and the other is cleared.
    ''' </summary>
    Public Sub NitakuRadioButtonS(ByVal rb0 As RadioButton, ByVal rb1 As RadioButton)
        ' A mouse click is on the button under the pointer (under Mono the clicked button holds neither focus nor capture at Click).
        Dim hit = Function(rb As RadioButton) rb.Capture OrElse rb.ClientRectangle.Contains(rb.PointToClient(Control.MousePosition))
        If hit(rb0) Then
            rb0.Checked = True : rb1.Checked = False
        ElseIf hit(rb1) Then
            rb1.Checked = True : rb0.Checked = False
        ElseIf rb0.Focused Then
            rb0.Checked = True : rb1.Checked = False
        ElseIf rb1.Focused Then
            rb1.Checked = True : rb0.Checked = False
        ElseIf rb0.Checked = rb1.Checked Then
            rb0.Checked = True : rb1.Checked = False
        End If
    End Sub

    ''' <summary>Copies the screen area at ScreenLocation of GetPictureSize to the clipboard as a picture.</summary>
    Public Sub GetPicture()
        Dim bmp As New Bitmap(Math.Max(GetPictureSize.Width, 1), Math.Max(GetPictureSize.Height, 1))
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(ScreenLocation, New Point(0, 0), GetPictureSize)
        End Using
        ' The clipboard keeps the bitmap itself (Mono reads it when the picture is pasted).
        Clipboard.SetImage(bmp)
    End Sub

    ''' <summary>Reads a tab-separated UTF-16 file of FILES into rows of fields.</summary>
    Private Function ReadUserFile(ByVal txtName As String) As List(Of String())
        Dim rows As New List(Of String())
        Dim fileName As String = AppRoamPath & "\FILES\" & txtName
        If System.IO.File.Exists(fileName) = False Then Return rows
        For Each line As String In System.IO.File.ReadAllLines(fileName, System.Text.Encoding.GetEncoding("UTF-16"))
            If line <> "" Then rows.Add(line.Replace("""", "").Split(Chr(9)))
        Next
        Return rows
    End Function

    ''' <summary>
    ''' UserFonts.txt (or its install copy UserFontsI.txt) holds one font name a line, in the order
    ''' of Dialog2.FontsSett; it becomes FTx.
    ''' </summary>
    Public Sub ReadUserFont(ByVal txtName As String)
        UserFonts = ReadUserFile(txtName)
        If UserFonts.Count = 0 Then UserFonts = ReadUserFile("UserFontsI.txt")
        Dim names As New List(Of String)
        For Each r As String() In UserFonts
            names.Add(r(0))
        Next
        Do While names.Count < 57
            names.Add(Me.Font.Name)
        Loop
        FTx = names.ToArray()
    End Sub

    Public Sub ReadUserBrailleManJP()
        BrailleManJP = ReadUserFile("UserBrailleManJP.txt")
    End Sub

    Public Sub ReadUserBrailleModJP()
        BrailleModJP = ReadUserFile("UserBrailleModJP.txt")
    End Sub

End Class
