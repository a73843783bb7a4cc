Imports System.IO
Imports System.Text
Imports System.ComponentModel
Imports System.Runtime.InteropServices


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "フォント設定："

    '================================================================================================
    '   RosettaCalcユーザー設定-TextFolder\個人設定\UserTokuteiGaijiFont.csvに使用フォントのTrueNameを出力
    '================================================================================================
    Public Sub SaveUserTokuteiGaijiFont(ByVal csvPathW As String, ByVal FontName As String)
        ' 書き込むファイルが既に存在している場合は、上書きする
        Dim csvW As String
        ' Spins until the file can be opened for reading, which it takes as a sign that no other
        ' process holds it; when the file does not exist the open throws, but File.Exists is then
        ' false and the loop ends.
        Dim btn As Boolean = False   '(1)
        Do
            Try
                Dim WFile As New IO.StreamReader(csvPathW, System.Text.Encoding.GetEncoding("UTF-16"))   '(1)
                btn = False   '(1)
                WFile.Close()   '(1)
                WFile.Dispose()   '(1)
            Catch ex As Exception   '(1)
                btn = True   '(1)
            End Try   '(1)
        Loop While (btn = True) AndAlso File.Exists(csvPathW)   '(1)

        Dim enc As Encoding = Encoding.GetEncoding("UTF-16")
        ' Passing False truncates any existing file, and GetEncoding("UTF-16") writes
        ' little-endian UTF-16 with a byte-order mark, the same encoding ReadUserFont expects.
        Dim writer As New StreamWriter(csvPathW, False, enc)
        ' The file holds a single line with no trailing newline: the font name as given, a tab,
        ' then the English name from GetEnglishFontName, which is the given name again when no
        ' installed family matches.
        csvW = FontName & vbTab & GetEnglishFontName(FontName)
        writer.Write(csvW)
        writer.Close()
        writer.Dispose()

    End Sub

    '================================================================================================
    '   RosettaCalcユーザー設定-TextFolder\個人設定\UserFont.csvの日本語フォント名をサロゲートペア対応に変換
    '================================================================================================
    Private Sub UserTokuteiGaijiFontNameReSet(ByVal FilePath As String, ByVal FontName As String)

        '   RosettaCalcユーザー設定-TextFolder\個人設定\UserFont.csvからの取り出し
        Call ReadUserFont(FilePath)


        ' Only these five slots are replaced with the new font, so FTx must have at least 42
        ' entries; every other slot keeps what ReadUserFont loaded and is written back unchanged
        ' by SaveUserFont.
        FTx(25) = FontName
        FTx(36) = FontName
        FTx(37) = FontName
        FTx(38) = FontName
        FTx(41) = FontName

        '   RosettaCalcユーザー設定-TextFolder\個人設定\UserFont.csvへの保存
        Call SaveUserFont(FilePath)


    End Sub


    '   RosettaCalcユーザー設定-TextFolder\個人設定\UserFont.csvの取り出し
    Private Sub ReadUserFont(ByVal filePATH As String)
        Dim Ftmp As String
        Dim Ftmp2() As String
        Dim RCnt As Integer = 0
        Dim clm1() As String
        Dim yobi As Integer = 0
        Dim btn As Boolean = False   '(1)
        Ftmp = filePATH
        ' When the file is missing nothing is read and FTx keeps its current contents, so the
        ' later save writes those values.
        If File.Exists(Ftmp) Then
            Do
                Try
                    Dim WFile As New IO.StreamReader(Ftmp, System.Text.Encoding.GetEncoding("UTF-16"))   '(1)
                    btn = False   '(1)
                    WFile.Close()   '(1)
                    WFile.Dispose()   '(1)
                Catch ex As Exception   '(1)
                    btn = True   '(1)
                End Try   '(1)
            Loop While (btn = True)   '(1)

            Dim charW As String

            Dim reader As New StreamReader(Ftmp, System.Text.Encoding.GetEncoding("UTF-16"))

            charW = reader.ReadLine()

            RCnt = 0
            While IsNothing(charW) = False

                clm1 = charW.Split(vbTab)
                ' Lines whose first tab column is empty are skipped without using a slot, so the
                ' nth non-empty line fills FTx(n-1); lines beyond FTx.Length are still read but
                ' dropped.
                If clm1(0) <> "" And RCnt < Me.FTx.Length Then
                    ' Only the first column is kept and double quotes are stripped, so the English
                    ' name that SaveUserFont writes in the second column is ignored here and
                    ' recomputed on every save.
                    FTx(RCnt) = clm1(0).Replace("""", "")
                    RCnt = RCnt + 1
                End If

                charW = reader.ReadLine()
            End While
            reader.Close()
            reader.Dispose()


        End If
    End Sub

    '   RosettaCalcユーザー設定-TextFolder\個人設定\UserFont.csvへの保存
    Private Sub SaveUserFont(ByVal filePATH As String)

        Dim strCSV As String
        Dim Ftmp As String
        Ftmp = filePATH
        ' 書き込むファイルが既に存在している場合は、上書きする
        Dim btn As Boolean = False   '(1)
        Do
            Try
                Dim WFile As New IO.StreamReader(Ftmp, System.Text.Encoding.GetEncoding("UTF-16"))   '(1)
                btn = False   '(1)
                WFile.Close()   '(1)
                WFile.Dispose()   '(1)
            Catch ex As Exception   '(1)
                btn = True   '(1)
            End Try   '(1)
        Loop While (btn = True) AndAlso File.Exists(Ftmp)   '(1)

        Dim enc As Encoding = Encoding.GetEncoding("UTF-16")
        Dim writer As New StreamWriter(Ftmp, False, enc)

        For I As Integer = 0 To Me.FTx.Length - 1
            ' Each slot becomes one CRLF-terminated line, name then tab then English name; empty
            ' slots still produce a line, which ReadUserFont later skips.
            strCSV = Me.FTx(I) & vbTab & GetEnglishFontName(Me.FTx(I)) & vbCrLf
            writer.Write(strCSV)
        Next
        writer.Close()
        writer.Dispose()
    End Sub

    '================================================================================================
    '   英語版Windowsでも日本語フォント名が理解できる未定義領域用フォントの英名を取得
    '================================================================================================
    Protected Function GetEnglishFontName(ByVal jpnName As String) As String
        Dim fontList As New System.Drawing.Text.InstalledFontCollection()
        Dim fontFamilies() As System.Drawing.FontFamily = fontList.Families
        Dim familiy As System.Drawing.FontFamily
        Dim lcid As Integer
        ' カルチャーよって異なるフォント名になるので
        ' 米国カルチャーのlcidを取得します
        lcid = System.Globalization.CultureInfo.GetCultureInfo("en-us").LCID
        Dim engName As String = String.Empty
        ' 日本語名で検索し一致したフォントを取得します
        For Each familiy In fontFamilies
            ' FontFamily.Name is compared exactly, and the first matching family wins.
            If familiy.Name = jpnName Then
                ' GetName with the en-US LCID returns the family name stored for that culture.
                engName = familiy.GetName(lcid)
                Exit For
            End If
        Next
        fontList.Dispose()
        ' 英語版Windows環境であっても日本語でフォント名を取得できる為
        ' 取得した英語名がNullの場合は
        ' 日本語フォント名の英語名と見なし、処理を続行します
        If String.IsNullOrEmpty(engName) Then engName = jpnName
        ' An unknown font, or one with no English name, comes back unchanged, so callers always
        ' get a non-empty result when given a non-empty name.
        Return engName
    End Function

#End Region


    ''' <summary>
    ''' Each call appends one log line and moves the progress bar one step; the value stops rising
    ''' at 100, so any later calls only log and repaint.
    ''' </summary>
    Private Sub LogIncrement(ByVal txt As String)
        Me.LogText = Me.LogText & vbCrLf & txt

        If Me.ProgressBar1.Value < 100 Then
            Me.ProgressBar1.Value += 1
        End If

        Me.ProgressBar1.Refresh()
    End Sub

    ''' <summary>
    ''' Builds the shortcut file name from objPath and the flags and always returns it through
    ''' shortcutPath; the .lnk file itself is created only when chkbox is True.
    ''' </summary>
    Private Sub MakeShortCut(ByVal strPath As String, ByVal objPath As String, ByVal NamePlus As Boolean, ByVal chkbox As Boolean, ByRef shortcutPath As String, ByVal DT As Boolean)

        '戻り値の変数宣言
        Dim retObj As Object
        Dim retVal As Object
        Dim LnkName As String

        Dim Exe() As String = New String(1) {"", ""}
        Exe(0) = ".exe"
        Exe(1) = ".txt"

        ' Takes the text after the last backslash; with no backslash, ik is -1 and the whole
        ' string is used.
        Dim ik As Integer = objPath.LastIndexOf("\")
        LnkName = objPath.Substring(ik + 1, objPath.Length - ik - 1)
        For I As Integer = 0 To Exe.Length - 1

            ' Only the first of .exe or .txt that occurs is removed, wherever it appears in the
            ' name, e.g. "TOOLs.exe" becomes "TOOLs".
            If LnkName.Contains(Exe(I)) Then
                LnkName = LnkName.Replace(Exe(I), "")
                Exit For
            End If
        Next

        ' Naming precedence: a desktop shortcut (DT) is always MyAppName.lnk; without NamePlus the
        ' target's own base name is used; with NamePlus only a target named TOOLs keeps its name
        ' in brackets, and any other target becomes MyAppName.lnk.
        If DT Then
            LnkName = MyAppName & ".lnk"

        Else
            If NamePlus = False Then
                LnkName = LnkName & ".lnk"
            Else
                If LnkName = "TOOLs" Then
                    If Win8L = False Then
                        LnkName = "[" & LnkName & "] " & MyAppName & ".lnk"
                    Else
                        LnkName = MyAppName & " [" & LnkName & "].lnk"
                    End If
                Else
                    LnkName = MyAppName & ".lnk"
                End If
            End If
        End If


        '保存するショートカットのパス＋フォルダ名.lnk
        shortcutPath = System.IO.Path.Combine(strPath, LnkName)

        If chkbox = True Then
            Me.LogText = Me.LogText & vbCrLf & shortcutPath

            Dim retPath As String

            '新しいショートカットの保存先
            retPath = objPath

            'WScript.Shell起動
            Dim objWS As Type
            ' WScript.Shell is reached by late binding: its runtime type is taken from
            ' CreateObject, a fresh instance is made with Activator, and CreateShortcut is invoked
            ' by reflection; retVal is then used late-bound.
            objWS = CreateObject("WScript.Shell").GetType()
            retObj = Activator.CreateInstance(objWS)

            'ショートカット作成
            retVal = objWS.InvokeMember( _
                    "CreateShortcut", _
                    System.Reflection.BindingFlags.InvokeMethod, _
                    Nothing, _
                    retObj, _
                    New Object() {shortcutPath} _
                )

            '対象ファイルパス設定
            retVal.TargetPath = retPath
            '作業フォルダ
            retVal.WorkingDirectory = strPath
            '実行時のサイズ
            retVal.WindowStyle = 1


            ' The description follows the final name: with Win8L False, "[TOOLs] MyAppName.lnk"
            ' does not start with MyAppName and gets MyToolDescription, while "MyAppName
            ' [TOOLs].lnk" gets MyAppDescription.
            If DT Then
                'ショートカット説明
                retVal.Description = MyAppDescription

            ElseIf LnkName.StartsWith(MyAppName) = True Then
                'ショートカット説明
                retVal.Description = MyAppDescription

            Else
                'ショートカット説明
                retVal.description = MyToolDescription

            End If
            '作成したショートカットのアイコン
            retVal.IconLocation = objPath & ",0"

            'ショートカットを保存する
            retVal.Save()

            '解放
            If Marshal.IsComObject(retVal) Then System.Runtime.InteropServices.Marshal.FinalReleaseComObject(retVal)
            ' Both COM objects are released once the shortcut is saved, so neither may be used
            ' after this point.
            If Marshal.IsComObject(retObj) Then System.Runtime.InteropServices.Marshal.FinalReleaseComObject(retObj)
        End If

    End Sub
    ''' <summary>
    ''' ライセンスキーの認証
    ''' </summary>
    Private Shared Sub MyValidKey(dt As Date, ByRef valiK As String)

        ' Packs the date as yyyymmdd and the time as hhmmss in decimal; a date with no time part
        ' gives Htime 0.
        Dim Hdate As Integer = dt.Year * 10000 + dt.Month * 100 + dt.Day 'ライセンス日付
        Dim Htime As Integer = dt.Hour * 10000 + dt.Minute * 100 + dt.Second '発行時刻
        Dim str16Y As String
        Dim str16PC As String
        Dim rstr As String

        Dim PCID As Integer = Hdate + 50365128
        Dim PCTM As Integer = Htime + 72518704

        ' Each sum is formatted as at least seven lowercase hex digits, time part first, so the
        ' result is at least 14 characters.
        str16Y = PCTM.ToString("x7")
        str16PC = PCID.ToString("x7")
        rstr = str16Y & str16PC

        valiK = rstr

    End Sub

    ' チェックサム比較　 41文字
    Private Shared Function CheckRegisteredKey(ANGOU As String, serial As String) As Boolean

        Dim Base64() As String
        Dim Base640() As String
        Dim Base64Sum As String = ""
        Dim LicNo As String = serial

        ' The serial must be wrapped in "【 " and " 】"; the outer brackets are trimmed and then the
        ' inner spaces, and anything else fails at once.
        If LicNo.StartsWith("【 ") And LicNo.EndsWith(" 】") Then
            LicNo = LicNo.TrimStart("【"c)
            LicNo = LicNo.TrimEnd("】"c)
            LicNo = LicNo.Trim()
        Else
            CheckRegisteredKey = False
            Exit Function
        End If

        Dim LicName As String = ""
        Dim LicYMD As String = ""
        Dim LicNumber As String = ""
        ' Splits as name_date-number at the first underscore and the first hyphen; LicName is
        ' taken but not compared, and CDate throws if the middle part is not a date.
        If LicNo.Contains("_") And LicNo.Contains("-") Then
            Dim pos1, pos2 As Integer
            pos1 = LicNo.IndexOf("_")
            pos2 = LicNo.IndexOf("-")
            LicName = LicNo.Substring(0, pos1)
            LicYMD = LicNo.Substring(pos1 + 1, pos2 - pos1 - 1)
            LicNumber = LicNo.Substring(pos2 + 1, LicNo.Length - pos2 - 1)
        Else

            CheckRegisteredKey = False
            Exit Function
        End If


        Dim validkey As String = ""

        MyValidKey(CDate(LicYMD), validkey)

        ' The expected key is LicNumber followed by the hex digits from MyValidKey, and it must
        ' equal the 22 characters gathered from ANGOU.
        validkey = LicNumber & validkey

        Dim ch As Integer() = {8, 2, 2, 3, 2, 2, 2, 8, 5, 2, 3, 3, 2, 3, 5, 3, 2, 5, 2, 2, 3, 8, 3}
        Dim tgt As Integer = -1
        ReDim Base64(ch.Length - 2)
        For i As Integer = 0 To ch.Length - 2
            ' Each pick skips ch(i) characters past the previous one: positions 8, 11, 14, 18 and
            ' so on, up to 98 for the 22nd, so ANGOU needs at least 99 characters or Substring
            ' throws.
            tgt = tgt + ch(i) + 1
            Base64(i) = ANGOU.Substring(tgt, 1)
        Next
        For i As Integer = 0 To Base64.Length - 1
            Base64Sum = Base64Sum & Base64(i)
        Next


        '------------------------------------------------------------
        ReDim Base640(Base64.Length - 1)
        For i As Integer = 0 To Base64.Length - 1
            ' Scatters the picked characters by J2I, e.g. the first one lands in slot 1; the table
            ' holds each index 0 to 21 once, so every slot is filled exactly once.
            Base640(J2I(i)) = Base64(i)
        Next
        Base64Sum = ""
        For i As Integer = 0 To Base640.Length - 1
            Base64Sum = Base64Sum & Base640(i)
        Next
        '------------------------------------------------------------

        If Base64Sum = validkey Then
            CheckRegisteredKey = True
        Else
            CheckRegisteredKey = False
        End If

    End Function


    ''' <summary>
    ''' Valid only for j from 0 to 21; any other value raises an index error.
    ''' </summary>
    Private Shared Function J2I(j As Integer) As Integer
        Dim jtoi As Integer() = New Integer() {1, 3, 19, 6, 14, 7, 18, 4, 16, 8, 15, 9, 11, 0, 17, 20, 12, 21, 10, 2, 13, 5}
        J2I = jtoi(j)
    End Function


End Class
