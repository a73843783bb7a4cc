' Helpers of the main form for download links, file names, logging, saved settings and the
' elevation shield on buttons. brabetroReplace rewrites a fallback URL to the copy location and
' uses brabetroFileName for the copy's file name, while SaveFileName gives the spaced local name
' from either form of that name. Settings travel through the string array settei: ReadSetteiXML
' fills it from the XML store and settingsInn pushes it into the controls. SaveSetteiXML first
' calls settingsOut to pull the controls back into it and then writes it out. settingsOut and
' settingsInn share a fixed index layout, so both must change together.
Option Explicit On

Imports System.Runtime.InteropServices 'シールドアイコン表示用


Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Each check runs in turn on the current value. Once a link is replaced by brabetroURL plus
    ''' the copy name, later checks test the new URL, not the original one.
    ''' </summary>
    Private Sub brabetroReplace(ByRef DLDURL As String, ByVal fnm As String, BabelSW As Boolean)
        'フォールバックURLが制約付きの場合にコピー保存先に置換
        If DLDURL.Contains("ipa.go.jp") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        'フォールバックURLが無制限ダウンロードを許可してくれてないものはコピー
        If DLDURL.Contains("github.com") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        ' Every match writes the same value, brabetroURL plus the copy name built from fnm, so
        ' when several hosts match, the result does not depend on which check fired last.
        If DLDURL.Contains("scripts.sil.org") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("sourceforge.net") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("web.archive.org") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("fontspace.com") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("ponomar.net") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("uni-wuerzburg.de") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        ' Matches only when the link mentions noto-website and also names one of the two CJK
        ' families; other Noto links keep their own URL.
        If DLDURL.Contains("noto-website") And (DLDURL.Contains("NotoSansCJK") Or DLDURL.Contains("NotoSerifCJK")) Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("babelstone.co.uk") Then DLDURL = brabetroURL & brabetroFileName(fnm)
        If DLDURL.Contains("osdn.net") Then DLDURL = brabetroURL & brabetroFileName(fnm)
    End Sub

    ''' <summary>
    ''' Gives the dialog the package path through its own Tag and the target folder through Panel1's
    ''' Tag, then blocks in ShowDialog until the user closes it.
    ''' </summary>
    Private Sub MyExtraction(InsP As String, tDir As String)
        Dim CA2 As New DialogExtract
        CA2.Tag = InsP
        CA2.Panel1.Tag = tDir
        CA2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes one log line ending in CRLF as UTF-8 to myLogFilePath. sw True replaces the whole
    ''' file, so pass True only for the first line of a new log. False appends, creating the file
    ''' when it does not exist yet.
    ''' </summary>
    Private Sub MyLogLineOut(LogTxt As String, sw As Boolean)
        'ファイルの（一行ごと）追記処理

        'UTF-8 のエンコーディングを取得
        Dim hUTF8 As System.Text.Encoding = System.Text.Encoding.GetEncoding("UTF-8")

        If sw = True Then
            'ファイルを上書き
            System.IO.File.WriteAllText(myLogFilePath, LogTxt & vbCrLf, hUTF8)
        Else
            '行の追打ち保存
            System.IO.File.AppendAllText(myLogFilePath, LogTxt & vbCrLf, hUTF8)
        End If
    End Sub


    ''' <summary>
    ''' Maps the five known %20-encoded download names to their underscore copy names, e.g.
    ''' "SignWriting%202010.ttf" becomes "SignWriting_2010.ttf"; any other name, including an
    ''' already converted one, is returned unchanged.
    ''' </summary>
    Private Function brabetroFileName(DFnm As String) As String
        '%20 を含むファイル名をコピー保存先の名前に置換
        brabetroFileName = DFnm
        Dim TmpFn As String = DFnm
        Select Case TmpFn
            Case "Cretan%20Hieroglyphs.pdf"
                brabetroFileName = "Cretan_Hieroglyphs.pdf"
            Case "Cypro-Minoan%20Inscriptions.pdf"
                brabetroFileName = "Cypro-Minoan_Inscriptions.pdf"
            Case "SignWriting%202010%20Filling.ttf"
                brabetroFileName = "SignWriting_2010_Filling.ttf"
            Case "SignWriting%202010.ttf"
                brabetroFileName = "SignWriting_2010.ttf"
            Case "Unicode%20fonts%20for%20Cuneiform.pdf"
                brabetroFileName = "Unicode_fonts_for_Cuneiform.pdf"
        End Select
    End Function

    ''' <summary>
    ''' Accepts both the %20 and the underscore form, so it gives the same spaced name before or
    ''' after brabetroFileName, e.g. "Cretan_Hieroglyphs.pdf" becomes "Cretan Hieroglyphs.pdf".
    ''' </summary>
    Private Function SaveFileName(DFnm As String) As String
        '%20 や _ を含むファイル名を保存用の名前に置換
        SaveFileName = DFnm
        Dim TmpFn As String = DFnm
        Select Case TmpFn
            Case "Cretan%20Hieroglyphs.pdf", "Cretan_Hieroglyphs.pdf"
                SaveFileName = "Cretan Hieroglyphs.pdf"
            Case "Cypro-Minoan%20Inscriptions.pdf", "Cypro-Minoan_Inscriptions.pdf"
                SaveFileName = "Cypro-Minoan Inscriptions.pdf"
            Case "SignWriting%202010%20Filling.ttf", "SignWriting_2010_Filling.ttf"
                SaveFileName = "SignWriting 2010 Filling.ttf"
            Case "SignWriting%202010.ttf", "SignWriting_2010.ttf"
                SaveFileName = "SignWriting 2010.ttf"
            Case "Unicode%20fonts%20for%20Cuneiform.pdf", "Unicode_fonts_for_Cuneiform.pdf"
                SaveFileName = "Unicode fonts for Cuneiform.pdf"
        End Select
    End Function


    ''' <summary>
    ''' Marks the link as visited before handing the address to the shell, which opens it in the
    ''' default browser; unlike brabetroNet.webAccess, no connectivity check is made here.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True

        System.Diagnostics.Process.Start("https://www.google.com/get/noto/")
    End Sub

    ''' <summary>
    ''' Does nothing once Cancelled is set or when myFlag comes back False, so settei keeps whatever
    ''' it held before. On success settei is resized to the stored length and gets its own copy of
    ''' the elements, so later edits to settei do not touch Settings.Instance until SaveSetteiXML
    ''' assigns it back.
    ''' </summary>
    Private Sub ReadSetteiXML()
        If Cancelled Then Exit Sub
        Dim myFlag As Boolean = True
        Settings.LoadFromXmlFile(myFlag)
        If myFlag = False Then Exit Sub

        ReDim settei(Settings.Instance.Settei.Length - 1)
        Settings.Instance.Settei.CopyTo(settei, 0)
    End Sub

    ''' <summary>
    ''' Skipped until Initialized is set, so nothing is written before the form has finished
    ''' starting. settingsOut runs first so the array holds the current control state; the array
    ''' itself is then handed to Settings.Instance and saved.
    ''' </summary>
    Private Sub SaveSetteiXML()
        If Not Initialized Then Exit Sub
        settingsOut()
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
    End Sub

    ''' <summary>
    ''' Index layout: 0 and 1 hold the location and 2 and 3 the size. 4 is the check box on Dialog1
    ''' and 5 the radio choice as "1" to "3". 6 to 13 are the form's check boxes as "True" or
    ''' "False". settei must already hold at least 14 elements, and settingsInn reads the same
    ''' indices.
    ''' </summary>
    Private Sub settingsOut()
        If Not Initialized Then Exit Sub
        settei(0) = Location.X.ToString
        settei(1) = Location.Y.ToString
        settei(2) = Size.Width.ToString
        settei(3) = Size.Height.ToString

        'Flag群...
        settei(4) = My.Forms.Dialog1.CheckBox1.Checked.ToString

        ' Select Case True takes the first checked radio button; if none is checked, settei(5)
        ' keeps its earlier value.
        Select Case True
            Case RadioButton1.Checked
                settei(5) = "1"
            Case RadioButton2.Checked
                settei(5) = "2"
            Case RadioButton3.Checked
                settei(5) = "3"
        End Select

        settei(6) = CheckBox1.Checked.ToString
        settei(7) = CheckBox2.Checked.ToString
        settei(8) = CheckBox2x.Checked.ToString
        settei(9) = CheckBox3.Checked.ToString
        settei(10) = CheckBox4.Checked.ToString

        settei(11) = CheckBoxPDF.Checked.ToString
        settei(12) = CheckBoxDAIYO.Checked.ToString

        settei(13) = CheckBoxOpenWkFolder.Checked.ToString

    End Sub

    ''' <summary>
    ''' An empty or Nothing settei(0) is taken as no saved data, leaving the designer's values in
    ''' place. Otherwise every entry up to index 13 must parse: CInt needs numbers for the four
    ''' geometry values and CBool accepts the "True"/"False" text written by settingsOut; a bad
    ''' value throws.
    ''' </summary>
    Private Sub settingsInn()
        '以下もろもろの処理を行う

        If settei(0) = "" Then Exit Sub
        Dim myPoint As New Point(CInt(settei(0)), CInt(settei(1)))
        Dim mySize As New Size(CInt(settei(2)), CInt(settei(3)))

        Location = myPoint
        Size = mySize

        My.Forms.Dialog1.CheckBox1.Checked = CBool(settei(4))

        ' An unknown code leaves the radio buttons as they are.
        Select Case settei(5)
            Case "1"
                RadioButton1.Checked = True
            Case "2"
                RadioButton2.Checked = True
            Case "3"
                RadioButton3.Checked = True
        End Select

        CheckBox1.Checked = CBool(settei(6))
        CheckBox2.Checked = CBool(settei(7))
        CheckBox2x.Checked = CBool(settei(8))
        CheckBox3.Checked = CBool(settei(9))
        CheckBox4.Checked = CBool(settei(10))

        CheckBoxPDF.Checked = CBool(settei(11))
        CheckBoxDAIYO.Checked = CBool(settei(12))

        CheckBoxOpenWkFolder.Checked = CBool(settei(13))

    End Sub

    ''' <summary>
    ''' Throws for a null button and returns quietly on non-NT platforms or Windows versions before
    ''' major 6. FlatStyle.System hands drawing to the native button, which is what shows the
    ''' shield; BCM_SETSHIELD with lParam 1 adds it and with 0 removes it. HandleRef keeps the
    ''' button reachable until SendMessage returns.
    ''' </summary>
    Public Shared Sub SetShieldIcon(
      targetButton As Button,
      showShield As Boolean)
        'Button にシールドアイコンを追加する
        If targetButton Is Nothing Then
            Throw New ArgumentNullException("targetButton")
        End If

        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then
            ' NT 系の Windows OS ではないので、何もしないで戻ります。
            Return
        End If

        If Environment.OSVersion.Version.Major < 6 Then
            ' Vista 以降 (NT 6.X 以降) ではないので、何もしないで戻ります。
            Return
        End If

        targetButton.FlatStyle = FlatStyle.System
        Dim hWnd As New HandleRef(targetButton, targetButton.Handle)
        SendMessage _
          (hWnd, BCM_SETSHIELD, IntPtr.Zero, _
          If(showShield, New IntPtr(1), IntPtr.Zero))

    End Sub

    ''' <summary>
    ''' Shorthand that always shows the shield.
    ''' </summary>
    Public Shared Sub SetShieldIcon(targetButton As Button)
        'Button にシールドアイコンを追加する
        SetShieldIcon(targetButton, True)

    End Sub


End Class
