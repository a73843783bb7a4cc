Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "基本色ファイル"

    ''' <summary>
    ''' The path of BasicColors.txt once it exists and can be opened; Nothing otherwise. A file
    ''' missing during start only sets FileError, as ReadNamedColors does.
    ''' </summary>
    Private Function BasicColorsFile() As String
        Dim csvName As String = "BasicColors.txt"
        Dim csvFilePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData),
            Application.CompanyName & "\" & Application.ProductName & "\FILES") & "\" & csvName
        If Not File.Exists(csvFilePath) Then
            If initialized = False Then
                FileError = True
            Else
                MessageBox.Show("'" & csvName & "'が存在しません。今回は利用できません。", "ファイルエラー")
            End If
            Return Nothing
        End If
        Dim myerror As Boolean
        Do
            Try
                Dim fs1 As New StreamReader(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
                myerror = False
                fs1.Close()
            Catch exp As System.Exception
                MessageBox.Show("'" & csvName & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                myerror = True
            End Try
        Loop While myerror = True
        Return csvFilePath
    End Function

    ''' <summary>
    ''' Fills ComboBox2 with the group names of field 0, one entry each time the name changes.
    ''' </summary>
    Private Sub ReadBasicColors()
        Dim csvFilePath As String = BasicColorsFile()
        If csvFilePath Is Nothing Then Exit Sub
        Dim groupName As String = ""
        ComboBox2.Items.Clear()
        For Each stBuffer As String In File.ReadAllLines(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
            Dim sp() As String = stBuffer.Split(vbTab)
            If sp(0) <> groupName Then
                groupName = sp(0)
                ComboBox2.Items.Add(groupName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the "基本色" table and LCL from BasicColors.txt in the layout of ReadNamedColors, and
    ''' registers the names in ColorNameDic.
    ''' </summary>
    Private Sub ReadBasicColorsD()
        Dim csvFilePath As String = BasicColorsFile()
        If csvFilePath Is Nothing Then Exit Sub
        Dim dtTblCL As DataTable
        If dtSetCL.Tables.Contains("基本色") Then
            dtTblCL = dtSetCL.Tables("基本色")
        Else
            dtTblCL = dtSetCL.Tables.Add("基本色")
        End If
        dtTblCL.Clear()
        dtTblCL.Columns.Clear()
        dtTblCL.Columns.Add(New DataColumn("区分", GetType(String)))
        dtTblCL.Columns.Add(New DataColumn("色名１", GetType(String)))
        dtTblCL.Columns.Add(New DataColumn("色名２", GetType(String)))
        dtTblCL.Columns.Add(New DataColumn("16進", GetType(String)))
        dtTblCL.Columns.Add(New DataColumn("輝度", GetType(Integer)))
        dtTblCL.Columns.Add(New DataColumn("順", GetType(Integer)))

        ' LCL starts with one empty slot, so group n is LCL(n + 1) and ComboBox2 index n.
        ReDim LCL(0)
        Dim cnt As Integer = 0
        For Each stBuffer As String In File.ReadAllLines(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
            Dim sp() As String = stBuffer.Split(vbTab)
            If sp(0) <> LCL(LCL.Length - 1) Then
                ReDim Preserve LCL(LCL.Length)
                LCL(LCL.Length - 1) = sp(0)
            End If
            cnt += 1
            dtRowCL = dtTblCL.NewRow()
            For spc As Integer = 0 To Math.Min(sp.Length, 5) - 1
                dtRowCL(spc) = sp(spc)
            Next
            If sp.Length < 5 OrElse sp(4) = "" Then dtRowCL(4) = 0
            dtRowCL(5) = cnt
            dtTblCL.Rows.Add(dtRowCL)

            Dim ColorN1 As String = If(sp(1) = "", sp(2), sp(1))
            If Not ColorNameDic.ContainsKey(sp(3).ToUpper) Then ColorNameDic.Add(sp(3).ToUpper, ColorN1)
        Next
    End Sub

    ''' <summary>
    ''' PCH gets the colours of the group selected in ComboBox2; with none selected it keeps one
    ''' default colour.
    ''' </summary>
    Private Sub ReadMyColors()
        ReDim PCH(0)
        If ComboBox2.SelectedItem Is Nothing Then Exit Sub
        Dim csvFilePath As String = BasicColorsFile()
        If csvFilePath Is Nothing Then Exit Sub
        Dim cnt As Integer = 0
        For Each stBuffer As String In File.ReadAllLines(csvFilePath, System.Text.Encoding.GetEncoding("UTF-16"))
            Dim sp() As String = stBuffer.Split(vbTab)
            If sp(0) = ComboBox2.SelectedItem.ToString Then
                ReDim Preserve PCH(cnt)
                PCH(cnt) = ColorTranslator.FromHtml(sp(3))
                cnt += 1
            ElseIf cnt > 1 Then
                Exit For
            End If
        Next
    End Sub

#End Region

#Region "設定"

    ''' <summary>
    ''' myFlag goes in as True and is checked after the load. False leaves settei as it was.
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
    ''' Slots: 0 and 1 the text and background colours as ARGB (the background is the panel's,
    ''' which Label1 shows through), 2 the colour chosen ("1" text, "2" background), 4 to 6 the
    ''' hint, border and mirror check boxes, 7 and 8 the size, 11 and 12 the location, 13 the copy
    ''' format, 14 the gradient mode (CheckState), 15 the pointer check box and 18 the
    ''' basic-colour group. 3 (gamma), 9 and 10 (FormBwFw), 16, 17 and 19 and up (the other
    ''' windows) are kept by their users.
    ''' </summary>
    Private Sub settingsOut()
        settei(0) = Label1.ForeColor.ToArgb.ToString
        settei(1) = TableLayoutPanel_Label1.BackColor.ToArgb.ToString
        settei(2) = If(RadioButton_ForeColor.Checked, "1", "2")
        settei(4) = CheckBoxHint.Checked.ToString
        settei(5) = CheckBoxBL.Checked.ToString
        settei(6) = CheckBoxReverser.Checked.ToString
        settei(7) = Size.Width.ToString
        settei(8) = Size.Height.ToString
        settei(11) = Location.X.ToString
        settei(12) = Location.Y.ToString
        settei(13) = ComboBox3.SelectedIndex.ToString
        settei(14) = CInt(CheckBoxGD.CheckState).ToString
        settei(15) = CheckBoxTriangle.Checked.ToString
        settei(18) = ComboBox2.SelectedIndex.ToString
    End Sub

    Private Sub settingsInn()
        Label1.ForeColor = Color.FromArgb(CInt(settei(0)))
        TableLayoutPanel_Label1.BackColor = Color.FromArgb(CInt(settei(1)))
        If settei(2) = "2" Then
            RadioButton_BackColor.Checked = True
        Else
            RadioButton_ForeColor.Checked = True
        End If
        CheckBoxHint.Checked = CBool(settei(4))
        CheckBoxBL.Checked = CBool(settei(5))
        CheckBoxReverser.Checked = CBool(settei(6))
        Size = New Size(CInt(settei(7)), CInt(settei(8)))
        Location = New Point(CInt(settei(11)), CInt(settei(12)))
        ComboBox3.SelectedIndex = CInt(settei(13))
        CheckBoxGD.CheckState = CType(CInt(settei(14)), CheckState)
        CheckBoxTriangle.Checked = CBool(settei(15))
        If CInt(settei(18)) < ComboBox2.Items.Count Then ComboBox2.SelectedIndex = CInt(settei(18))
    End Sub

    ''' <summary>
    ''' Unless the start was cancelled or the program is being reset, the settings and the
    ''' collection are saved.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Cancelled Or Resetter Then Exit Sub
        settingsOut()
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
        WriteCollectedColors(True, "")
    End Sub

#End Region

#Region "カラーコードの解析"

    ''' <summary>
    ''' Reads a colour from text in the forms the program copies: "R, G, B" (with or without
    ''' spaces, "rgb(...)" or "RGB{...}" around it), "#RRGGBB" or "RRGGBB", or a colour name. Only
    ''' the first line counts, so the whole label text also reads back. err is True when nothing
    ''' fits, and c is then left as it was.
    ''' </summary>
    Public Sub ColorCodeCheckMaker(ByVal text As String, ByRef err As Boolean, ByRef c As Color)
        err = True
        If text Is Nothing Then Exit Sub
        Dim s As String = text.Trim.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault
        If s Is Nothing Then Exit Sub
        s = s.Trim

        Dim hex As String = s.TrimStart("#"c)
        If hex.Length = 6 AndAlso hex.All(Function(ch) Uri.IsHexDigit(ch)) Then
            c = Color.FromArgb(Convert.ToInt32(hex, 16) Or &HFF000000)
            err = False
            Exit Sub
        End If

        Dim nums() As String = s.Trim(" "c, "(", ")", "{", "}").Replace("rgb(", "").Replace("RGB{", "").Split({","c, " "c, vbTab}, StringSplitOptions.RemoveEmptyEntries)
        Dim v(2) As Integer
        If nums.Length = 3 AndAlso Integer.TryParse(nums(0), v(0)) AndAlso Integer.TryParse(nums(1), v(1)) AndAlso Integer.TryParse(nums(2), v(2)) Then
            If v.All(Function(x) x >= 0 And x <= 255) Then
                c = Color.FromArgb(v(0), v(1), v(2))
                err = False
            End If
            Exit Sub
        End If

        Dim named As Color = Color.FromName(s)
        If named.IsKnownColor Then
            c = Color.FromArgb(named.R, named.G, named.B)
            err = False
        End If
    End Sub

#End Region

#Region "グラデーション表・色相環"

    ''' <summary>
    ''' The colour being chosen: the text colour or the background colour.
    ''' </summary>
    Private Function SelectedColor() As Color
        Return If(RadioButton_ForeColor.Checked, Label1.ForeColor, Label1.BackColor)
    End Function

    ''' <summary>
    ''' Like the colour lists, at most three gradient grids are open at a time.
    ''' </summary>
    Private Function GradForm(ByVal cnt As Integer) As Form3
        ColorPickerEnabler()
        If cnt >= 3 Then
            MessageBox.Show("同時に開くことのできるウィンドウは３つまでにしています。" & vbNewLine &
                            "使っていない画面を閉じれば新しく開くことができます。",
                            "画面数の制限", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return Nothing
        End If
        ButtonColorPicker.Focus()
        Dim f As New Form3
        f.Owner = Me
        f.Show()
        ' THRU makes the grid start at the colour's own brightness.
        f.THRU = True
        Return f
    End Function

    Private Sub ButtonGradMeian_Click(sender As Object, e As EventArgs) Handles ButtonGradMeianHV.Click, ButtonGradMeianH.Click
        Dim f As Form3 = GradForm(If(sender Is ButtonGradMeianH, HorizontalCNT, HoriVertiCNT))
        If f IsNot Nothing Then f.OneColorDivider(SelectedColor, False)
    End Sub

    Private Sub ButtonGradNoutan_Click(sender As Object, e As EventArgs) Handles ButtonGradNoutanHV.Click, ButtonGradNoutanH.Click
        Dim f As Form3 = GradForm(If(sender Is ButtonGradNoutanH, HorizontalCNT, HoriVertiCNT))
        If f IsNot Nothing Then f.OneColorDivider(SelectedColor, True)
    End Sub

    Private Sub ButtonGradMix_Click(sender As Object, e As EventArgs) Handles ButtonGradMixHV.Click, ButtonGradMixH.Click
        Dim f As Form3 = GradForm(If(sender Is ButtonGradMixH, HorizontalCNT, HoriVertiCNT))
        If f IsNot Nothing Then f.TwoColorsDivider2(Label1.ForeColor, Label1.BackColor)
    End Sub

    Private Sub ButtonColorCircleDivider_Click(sender As Object, e As EventArgs) Handles ButtonColorCircleDivider.Click
        ColorPickerEnabler()
        Dim f As New Form5
        f.Owner = Me
        f.Show()
    End Sub

    ''' <summary>
    ''' The pictures are drawn to their sizes, so they are redrawn when the window or a splitter
    ''' changes size.
    ''' </summary>
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize, SplitContainer1.SplitterMoved, SplitContainer2.SplitterMoved
        If Not initialized Then Exit Sub
        PictureBoxGradiation()
        PictureBox2_Paint(SelectedColor)
        PictureBox3_Paint(SelectedColor)
        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)
    End Sub

#End Region

End Class
