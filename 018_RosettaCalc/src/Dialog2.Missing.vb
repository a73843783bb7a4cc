Imports System.Globalization

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

#Region "ユーザーファイル（AppRoamPath\FILES）"
    ''' <summary>
    ''' UserADD.txt holds one line a row of DataGridView2, its nine fields tab-separated in the
    ''' order of dtTblAD (item, the four added strings, 追加, 値1 to 値3). Rows beyond the file keep
    ''' their defaults; a missing file leaves them all.
    ''' </summary>
    Private Sub ReadUserADD()
        ComboBoxUserAddFont_Initialize()
        Dim fileName As String = Form1.AppRoamPath & "\FILES\UserADD.txt"
        If System.IO.File.Exists(fileName) = False Then Exit Sub
        Dim lines() As String = System.IO.File.ReadAllLines(fileName, System.Text.Encoding.GetEncoding("UTF-16"))
        For i As Integer = 0 To Math.Min(lines.Length, dtTblAD.Rows.Count) - 1
            Dim arrayT() As String = lines(i).Split(Chr(9))
            For j As Integer = 1 To Math.Min(arrayT.Length, dtTblAD.Columns.Count) - 1
                If j = 5 Then
                    dtTblAD.Rows(i)(j) = CBool(arrayT(j))
                ElseIf j > 5 Then
                    dtTblAD.Rows(i)(j) = CInt(arrayT(j))
                Else
                    dtTblAD.Rows(i)(j) = arrayT(j)
                End If
            Next
            CBa(i).Checked = CBool(dtTblAD.Rows(i)(5))
        Next
    End Sub

    Private Sub SaveUserADD()
        Dim sb As New System.Text.StringBuilder()
        For Each r As DataRow In dtTblAD.Rows
            Dim f(dtTblAD.Columns.Count - 1) As String
            For j As Integer = 0 To f.Length - 1
                f(j) = If(r(j) Is DBNull.Value, "", r(j).ToString)
            Next
            sb.AppendLine(String.Join(Chr(9), f))
        Next
        System.IO.Directory.CreateDirectory(Form1.AppRoamPath & "\FILES")
        System.IO.File.WriteAllText(Form1.AppRoamPath & "\FILES\UserADD.txt", sb.ToString, System.Text.Encoding.GetEncoding("UTF-16"))
    End Sub

    ''' <summary>
    ''' The user dictionary: the first line names the columns of DataGridView3, each further line
    ''' is one row of strings, tab-separated. UserDicI.txt is the copy made at install.
    ''' </summary>
    Private Sub ReadUserDic(ByVal txtName As String)
        Dim fileName As String = Form1.AppRoamPath & "\FILES\" & txtName
        DataGridView3.DataSource = Nothing
        dtTblS1.Clear()
        dtTblS1.Rows.Clear()
        dtTblS1.Columns.Clear()
        Dim lines() As String = {}
        If System.IO.File.Exists(fileName) Then
            lines = System.IO.File.ReadAllLines(fileName, System.Text.Encoding.GetEncoding("UTF-16"))
        Else
            MessageBox.Show("ユーザー辞書'" & txtName & "'が存在しません。", "ファイルエラー")
        End If
        Dim heads() As String = If(lines.Length > 0, lines(0).Split(Chr(9)), New String() {"1"})
        For Each h As String In heads
            dtTblS1.Columns.Add(New DataColumn(h, GetType(String)))
        Next
        For i As Integer = 1 To lines.Length - 1
            Dim arrayT() As String = lines(i).Split(Chr(9))
            Dim dtRow As DataRow = dtTblS1.NewRow()
            For j As Integer = 0 To Math.Min(arrayT.Length, heads.Length) - 1
                If arrayT(j) <> "" Then dtRow(j) = arrayT(j)
            Next
            dtTblS1.Rows.Add(dtRow)
        Next
        dtViewS1 = New DataView(dtTblS1, "", "", DataViewRowState.CurrentRows)
        DataGridView3.DataSource = dtViewS1
        For Each c As DataGridViewColumn In DataGridView3.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        DataGridView3.ClearSelection()
        ComboBoxUserDicFont_Initialize()
    End Sub

    Private Sub SaveUserDic()
        DataGridView3.EndEdit()
        ' A row added by 行追加 or left by 全消去 stays pending in the view until committed; the grid shows it, so it is saved.
        If dtViewS1 IsNot Nothing Then BindingContext(dtViewS1).EndCurrentEdit()
        Dim sb As New System.Text.StringBuilder()
        Dim heads(dtTblS1.Columns.Count - 1) As String
        For j As Integer = 0 To heads.Length - 1 : heads(j) = dtTblS1.Columns(j).ColumnName : Next
        sb.AppendLine(String.Join(Chr(9), heads))
        For Each r As DataRow In dtTblS1.Rows
            If r.RowState = DataRowState.Deleted Then Continue For
            Dim f(heads.Length - 1) As String
            For j As Integer = 0 To f.Length - 1
                f(j) = If(r(j) Is DBNull.Value, "", r(j).ToString)
            Next
            sb.AppendLine(String.Join(Chr(9), f))
        Next
        System.IO.Directory.CreateDirectory(Form1.AppRoamPath & "\FILES")
        System.IO.File.WriteAllText(Form1.AppRoamPath & "\FILES\UserDic.txt", sb.ToString, System.Text.Encoding.GetEncoding("UTF-16"))
    End Sub

    ''' <summary>
    ''' UserWP3T.txt is the table of the 3-digit mapping (one tab-separated row a line); the three
    ''' mapping buttons show it as their tooltip.
    ''' </summary>
    Private Sub ReadUserWP3T()
        Dim fileName As String = Form1.AppRoamPath & "\FILES\UserWP3T.txt"
        If System.IO.File.Exists(fileName) = False Then Exit Sub
        Dim tbl As String = System.IO.File.ReadAllText(fileName, System.Text.Encoding.GetEncoding("UTF-16")).Replace(Chr(9), "　").TrimEnd()
        For Each B As Button In {BTN3WP1, BTN3WP2, BTN3WP3}
            ToolTip1.SetToolTip(B, tbl)
        Next
    End Sub

    ''' <summary>The three 3-digit mapping keys open its settings screen; their tooltip then shows the saved table.</summary>
    Private Sub BTN3WP_Click(sender As Object, e As EventArgs) Handles BTN3WP1.Click, BTN3WP2.Click, BTN3WP3.Click
        DialogToolTipHide()
        DialogWP3.ShowDialog(Me)
        ReadUserWP3T()
    End Sub
#End Region

#Region "マイナス符号"
    ''' <summary>
    ''' Applies the minus style of row (値1 sign, 値2 position, 値3 blank) of DataGridView2 to a
    ''' negative preview; a text without "-" is returned as it is.
    ''' </summary>
    Private Sub MinusSyoGenGo(ByVal inn As String, ByVal row As Integer, ByRef out As String)
        If inn.Contains("-") = False Then out = inn : Exit Sub
        Dim v1 As Integer = 0, v2 As Integer = 2, v3 As Integer = 0
        If row < dtTblAD.Rows.Count Then
            v1 = CInt(dtTblAD.Rows(row)(6)) : v2 = CInt(dtTblAD.Rows(row)(7)) : v3 = CInt(dtTblAD.Rows(row)(8))
        ElseIf TBf1 IsNot Nothing AndAlso row < TBf1.Length AndAlso TBf1(row) <> "" Then
            v1 = CInt(TBf1(row)) : v2 = CInt(TBf2(row)) : v3 = CInt(TBf3(row))
        End If
        Dim body As String = inn.Replace("-", "")
        If v1 = 1 Then out = "(" & body & ")" : Exit Sub
        Dim sign As String = {"-", "(", "△", "▲", "負", "负"}(v1)
        Select Case v3
            Case 1 : sign = " " & sign
            Case 2 : sign = sign & " "
            Case 3 : sign = " " & sign & " "
        End Select
        If v2 <= 2 Then out = sign & body Else out = body & sign
    End Sub

    Private Sub MinusFugou(ByVal inn As String, ByVal row As Integer, ByRef out As String)
        MinusSyoGenGo(If(inn.StartsWith("-"), inn, "-" & inn), row, out)
    End Sub
#End Region

#Region "プレビュー"
    Private Sub SyoGenGoChanged()
        For I As Integer = 0 To LBF1.Length - 1
            SyoGenGo(I, "-123456789.012", LBF1(I).Text)
            MinusSyoGenGo(LBF1(I).Text, I, LBF1(I).Text)
            ToolTip1.SetToolTip(LBF1(I), LBF1(I).Text)
            ToolTip1.SetToolTip(CBF1(I), LBF1(I).Text)
        Next
    End Sub

    Private Shared Function U(ByVal cp As Integer) As String
        Return Char.ConvertFromUtf32(cp)
    End Function

    ''' <summary>算木数字: units, hundreds… take the vertical rods, tens, thousands… the horizontal ones; 〇 for zero.</summary>
    Private Sub CountingRodNumeralsChanged()
        Const styleTitle As String = "CountingRodsNum"
        LBcrd.Tag = styleTitle : CBcrd.Tag = styleTitle : LabelCountingRodsNum1.Tag = styleTitle
        Dim s As String = "1987", e As String = ""
        For i As Integer = 0 To s.Length - 1
            Dim d As Integer = AscW(s(i)) - 48, p As Integer = s.Length - 1 - i
            e &= If(d = 0, "〇", U(If(p Mod 2 = 0, &H1D360, &H1D369) + d - 1))
        Next
        If CbxCountingRods.Checked Then
            MinusFugou(e, 57, e)
        End If
        ' CbxCountingRods shows the negative example [-1,987].
        Dim head As String = If(CbxCountingRods.Checked, "[-1,987]→　", "[1,987]→　")
        CntgRodLine(0) = head.Length : CntgRodLine(1) = 0 : CntgRodLine(2) = 0 : CntgRodLine(3) = 0
        LBcrd.Text = head & e
        ToolTip1.SetToolTip(LBcrd, e)
        ToolTip1.SetToolTip(CBcrd, e)
    End Sub

    ''' <summary>タミル数字: positional digits (RBdv01) or the traditional ௰ ௱ ௲ form (RBdv00).</summary>
    Private Sub DravidianChanged()
        Const styleTitle As String = "Dravidian"
        LBdra.Tag = styleTitle : CBdra.Tag = styleTitle
        Dim e As String = ""
        If RBdv01.Checked Then
            For Each c As Char In "1987" : e &= U(&HBE6 + AscW(c) - 48) : Next
        Else
            e = U(&HBF2) & U(&HBEF) & U(&HBF1) & U(&HBEE) & U(&HBF0) & U(&HBED)
        End If
        If CbxDravidians.Checked Then e = e.Replace(U(&HBE7) & U(&HBF0), U(&HBF0))
        LBdra.Text = "[1,987]→　" & e
        ToolTip1.SetToolTip(LBdra, e)
        ToolTip1.SetToolTip(CBdra, e)
    End Sub

    ''' <summary>
    ''' マヤ数字: base 20, 1,987 = 4·400 + 19·20 + 7. The signs are the 特定外字 of E (横式, U+E240) or F (縦式,
    ''' U+E260), else the Unicode digits (U+1D2E0).
    ''' </summary>
    Private Sub MayaChanged()
        LBmay.Tag = "Maya" : CBmay.Tag = "Maya"
        Dim zero As Integer = If(RBmay4.Checked, &HE240, If(RBmay5.Checked, &HE260, &H1D2E0))
        Dim n As Integer = 1987, e As String = ""
        Do
            e = U(zero + n Mod 20) & e : n \= 20
        Loop While n > 0
        LBmay.Text = "[1,987]→　" & e
        ToolTip1.SetToolTip(LBmay, e)
        ToolTip1.SetToolTip(CBmay, e)
        MayaButtonTooltipSETTING()
    End Sub

    Private Sub MayaButtonTooltipSETTING()
        Dim e As String = ""
        For i As Integer = 0 To 19
            e &= U(&H1D2E0 + i) & If(i = 9, vbCrLf, "　")
        Next
        If CbxMaya20.Checked Then e &= vbCrLf & U(&H1D2E0) & "〜" & U(&H1D2F3)
        ToolTip1.SetToolTip(ButtonMaya, e)
    End Sub

    ''' <summary>Digit scripts written like the Levantines preview: ワラング・クシティ, パハウ・フモン, メンデ・キカクイ.</summary>
    Private Sub LateDigitsChanged(ByVal LB As Label, ByVal CB As CheckBox, ByVal title As String, ByVal e As String)
        LB.Tag = title : CB.Tag = title
        LB.Text = "[1,987]→　" & e
        ToolTip1.SetToolTip(LB, e)
        ToolTip1.SetToolTip(CB, e)
    End Sub

    Private Sub WarangCitiChanged()
        Dim e As String = ""
        For Each c As Char In "1987" : e &= U(&H118E0 + AscW(c) - 48) : Next
        If CbxWarangCiti.Checked Then e = U(&H118E1) & U(&H118F2) & U(&H118F1) & U(&H118E7)
        LateDigitsChanged(LBwct, CBwct, "WarangCiti", e)
    End Sub

    Private Sub PahawhHmongChanged()
        Dim e As String = ""
        For Each c As Char In "1987" : e &= U(&H16B50 + AscW(c) - 48) : Next
        If CbxPahawhHmong.Checked Then e = U(&H16B51) & U(&H16B5D) & U(&H16B59) & U(&H16B5C) & U(&H16B58) & U(&H16B5B) & U(&H16B57)
        LateDigitsChanged(LBphm, CBphm, "PahawhHmong", e)
    End Sub

    ''' <summary>
    ''' Each digit 1-9 takes the combining mark of its power (tens U+1E8D1, hundreds U+1E8D2, thousands U+1E8D3),
    ''' after it, or before it with 上位前置 (CbxMendeCombi). The 特定外字 (CbxMendeKikakui) have the one thousand
    ''' composed in its mark.
    ''' </summary>
    Private Sub MendeKikakuiChanged()
        Dim s As String = "1987", e As String = ""
        For i As Integer = 0 To s.Length - 1
            Dim d As Integer = AscW(s(i)) - 48, p As Integer = s.Length - 1 - i
            Dim m As String = If(p > 0, U(&H1E8D0 + p), "")
            If d > 0 Then e &= If(CbxMendeCombi.Checked, m & U(&H1E8C7 + d - 1), U(&H1E8C7 + d - 1) & m)
        Next
        If CbxMendeKikakui.Checked Then e = e.Replace(U(&H1E8C7) & U(&H1E8D3), U(&H1E8D3)).Replace(U(&H1E8D3) & U(&H1E8C7), U(&H1E8D3))
        LateDigitsChanged(LBmnd, CBmnd, "MendeKikakui", e)
    End Sub

    ''' <summary>
    ''' Every preview, drawn once the dialog is loaded: the settings were imported while Initialized was
    ''' False, when the previews drew their defaults.
    ''' </summary>
    Private Sub LatePreviews()
        RomanChanged() : AegeanChanged() : GreekAtticChanged() : GreekIonianChanged() : CopticChanged() : CopticScriptChanged()
        CopticEpactChanged() : GothicChanged() : GeorgianChanged() : ArmenuanChanged() : CyrillicChanged() : GlagoliticChanged()
        GeezChanged() : HebrewChanged() : AbjadChanged() : BrailleChanged() : HieroglyphsChanged() : EgyptianChanged() : RumiChanged()
        OldArabiansChanged() : OldPercianChanged() : LevantineChanged() : BrahmisChanged() : AryabhataChanged() : KatapayadiChanged()
        CuneiformChanged()
        CountingRodNumeralsChanged()
        DravidianChanged()
        MayaChanged()
        WarangCitiChanged()
        PahawhHmongChanged()
        MendeKikakuiChanged()
        RBet_CheckedChanged(Nothing, EventArgs.Empty)
    End Sub

    Private Sub RBcrd_CheckedChanged(sender As Object, e As EventArgs) Handles RBcrd0.CheckedChanged, RBcrd1.CheckedChanged, RBcrd2.CheckedChanged, RBcrd3.CheckedChanged, CbxCountingRods.CheckedChanged
        If Initialized = False Then Exit Sub
        CountingRodNumeralsChanged()
    End Sub

    Private Sub RBmay_CheckedChanged(sender As Object, e As EventArgs) Handles RBmay0.CheckedChanged, RBmay1.CheckedChanged, RBmay2.CheckedChanged, RBmay3.CheckedChanged,
                                                                               RBmay4.CheckedChanged, RBmay5.CheckedChanged, RBmay6.CheckedChanged, CbxMaya20.CheckedChanged
        If Initialized = False Then Exit Sub
        MayaChanged()
    End Sub

    Private Sub CbxWarangCiti_CheckedChanged(sender As Object, e As EventArgs) Handles CbxWarangCiti.CheckedChanged
        If Initialized = False Then Exit Sub
        WarangCitiChanged()
    End Sub

    Private Sub CbxPahawhHmong_CheckedChanged(sender As Object, e As EventArgs) Handles CbxPahawhHmong.CheckedChanged
        If Initialized = False Then Exit Sub
        PahawhHmongChanged()
    End Sub

    Private Sub CbxMendeKikakui_CheckedChanged(sender As Object, e As EventArgs) Handles CbxMendeKikakui.CheckedChanged, CbxMendeCombi.CheckedChanged
        If Initialized = False Then Exit Sub
        MendeKikakuiChanged()
    End Sub

    Private Sub RBet_CheckedChanged(sender As Object, e As EventArgs) Handles RBet00.CheckedChanged, RBet01.CheckedChanged, RBet10.CheckedChanged,
                                                                              RBet11.CheckedChanged, RBet20.CheckedChanged, RBet21.CheckedChanged
        If Initialized = False Then Exit Sub
        ' エトルリア数字: I 𐌠, V 𐌡, X 𐌢, L 𐌣, C 𐌟 (additive, from the right when reversed).
        LBetr.Tag = "Etruscans"
        Dim signs As New List(Of String)
        For Each n As Integer In {&H1031F, &H1031F, &H1031F, &H1031F, &H1031F, &H1031F, &H1031F, &H1031F, &H1031F, &H10323, &H10322, &H10322, &H10322, &H10321, &H10320, &H10320}
            signs.Add(U(n))
        Next
        ' RBet01, RBet11 and RBet21 (index 3 to 5) write the signs from right to left.
        For i As Integer = 3 To RBet.Length - 1
            If RBet(i).Checked Then signs.Reverse()
        Next
        Dim s As String = String.Concat(signs)
        LBetr.Text = "[987]→　" & s
        ToolTip1.SetToolTip(LBetr, s)
    End Sub

    Private Sub ComboEnglish_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboEnglish1a.SelectedIndexChanged, ComboEnglish1b.SelectedIndexChanged,
            ComboEnglish1c.SelectedIndexChanged, ComboEnglish2a.SelectedIndexChanged, ComboEnglish2b.SelectedIndexChanged, ComboEnglish2c.SelectedIndexChanged
        Dim CB As ComboBox = CType(sender, ComboBox)
        ToolTip1.SetToolTip(CB, CStr(CB.SelectedItem))
    End Sub
#End Region

#Region "漢字文化圏"
    ''' <summary>
    ''' Copies the on/off table iCBkc into jCBkc ("1"/"0") that KanjiBunkaKen reads, and shows the
    ''' state of each option of the selected sphere on its label.
    ''' </summary>
    Private Sub CBkc_Changer()
        If iCBkc Is Nothing OrElse iCBkc(0) Is Nothing Then Exit Sub
        ReDim jCBkc(iCBkc.Length - 1)
        For i As Integer = 0 To iCBkc.Length - 1
            If iCBkc(i) Is Nothing Then Continue For
            jCBkc(i) = iCBkc(i).Select(Function(b) If(b, "1", "0")).ToArray()
        Next
        If LBkc Is Nothing OrElse CBkc Is Nothing Then Exit Sub
        For i As Integer = 0 To LBkc.Length - 1
            LBkc(i).Enabled = CBkc(i).Checked
        Next
    End Sub

    ''' <summary>A sample label chooses the kanji set beside it, as its radio button does.</summary>
    Private Sub LabelKNJsmp_Click(sender As Object, e As EventArgs) Handles LabelKNJsmp0.Click, LabelKNJsmp1.Click, LabelKNJsmp2.Click, LabelKNJsmp3.Click, LabelKNJsmp4.Click, LabelKNJsmp5.Click, LabelKNJsmp6.Click,
            LabelKNJsmp7.Click, LabelKNJsmp8.Click, LabelKNJsmp9.Click, LabelKNJsmpA.Click, LabelKNJsmpB.Click, LabelKNJsmpC.Click, LabelKNJsmpD.Click,
            LabelKNJsmpE.Click, LabelKNJsmpF.Click, LabelKNJsmpG.Click, LabelKNJsmpH.Click, LabelKNJsmpI.Click, LabelKNJsmpJ.Click, LabelKNJsmpK.Click,
            LabelKNJsmpL.Click, LabelKNJsmpM.Click, LabelKNJsmpN.Click, LabelKNJsmpO.Click, LabelKNJsmpP.Click, LabelKNJsmpQ.Click
        Dim suffix As String = CType(sender, Label).Name.Substring("LabelKNJsmp".Length)
        CType(Me.Controls.Find("RBkS" & suffix, True)(0), RadioButton).Checked = True
    End Sub

    ''' <summary>
    ''' The colours of each 推奨セット's characters (RBkS0 to RBkSQ, in RBkS order) on the kanji tab: a character
    ''' group takes its button of the first of these colours that it has, else the general kanji (LightYellow).
    ''' 萬 (PaleTurquoise) and the simplified units (LightSalmon) are not taken for the digits.
    ''' </summary>
    Private Shared ReadOnly KNJPresetColors()() As Color = {
        New Color() {}, New Color() {}, New Color() {}, New Color() {Color.Yellow}, New Color() {Color.Yellow},
        New Color() {Color.DarkKhaki, Color.Yellow, Color.PaleTurquoise}, New Color() {Color.PaleTurquoise}, New Color() {Color.PaleTurquoise},
        New Color() {Color.PaleTurquoise}, New Color() {Color.PaleTurquoise}, New Color() {Color.PaleTurquoise}, New Color() {Color.DeepSkyBlue, Color.PaleTurquoise},
        New Color() {Color.LightSalmon}, New Color() {Color.LightSalmon}, New Color() {Color.LightSalmon}, New Color() {Color.LightSalmon}, New Color() {Color.LightSalmon},
        New Color() {Color.Tomato}, New Color() {Color.Plum}, New Color() {Color.YellowGreen}, New Color() {Color.YellowGreen}, New Color() {Color.YellowGreen},
        New Color() {Color.YellowGreen}, New Color() {Color.YellowGreen}, New Color() {}, New Color() {Color.FromArgb(70, 170, 254), Color.DeepSkyBlue},
        New Color() {Color.DodgerBlue, Color.RoyalBlue}}

    ''' <summary>
    ''' Sets the options of the 推奨セット k on the controls of the sphere shown: its characters, 廿 卅 卌 (RBkS2),
    ''' 兩/两 for 200 and 2000 where its name has them, the decimal point of the currency in its brackets, and
    ''' the Arabic digits with the 命数 but no 十百千 (RBkS0). 自分で選んだ書式 (RBkSZ) sets nothing.
    ''' </summary>
    Private Sub KNJPresetSetting(ByVal k As Integer)
        If k >= KNJPresetColors.Length Then Exit Sub
        Dim chain As New List(Of Color)(KNJPresetColors(k))
        chain.Add(Color.LightYellow)
        Dim two As Integer = If(RBkS(k).Text.Contains("兩"), 1, If(RBkS(k).Text.Contains("两"), 2, 0))
        For g As Integer = 0 To RBkn.Length - 1
            Dim pick As RadioButton = RBkn(g)(0)
            For Each c As Color In chain
                If g > 31 OrElse (g < 10 AndAlso (c = Color.PaleTurquoise OrElse c = Color.LightSalmon)) Then Continue For
                Dim found As RadioButton = RBkn(g).FirstOrDefault(Function(r) r.BackColor.ToArgb = c.ToArgb)
                If found IsNot Nothing Then pick = found : Exit For
            Next
            If k = 0 AndAlso g < 10 Then pick = RBkn(g)(0)
            If k = 2 AndAlso g >= 32 AndAlso g <= 34 Then pick = RBkn(g)(1)
            If two > 0 AndAlso g = 35 Then pick = RBkn(g)(two + 1)
            If two > 0 AndAlso g = 36 Then pick = RBkn(g)(two)
            pick.Checked = True
        Next
        Dim cur As Integer = RBkS(k).Text.IndexOfAny("円圓元원".ToCharArray())
        If cur >= 0 Then RBkd(5 + "円圓元원".IndexOf(RBkS(k).Text(cur))).Checked = True
        If k <= 17 OrElse (k >= 19 AndAlso k <= 25) Then
            CBkc(0).Checked = True
            CBkc(2).Checked = (k > 0)
        End If
    End Sub

    ''' <summary>The kanji set of the selected sphere changed: set the options of a newly chosen 推奨セット, save them and redraw the five samples.</summary>
    Private Sub RBkSet_Change()
        ' RBKS_Change checks the preset of the sphere being shown: nothing to save then.
        If CHGbyPG Then Exit Sub
        Dim isel As Integer = Math.Max(0, Array.FindIndex(RBk, Function(r) r.Checked))
        Dim k As Integer = Array.FindIndex(RBkS, Function(r) r.Checked)
        ' Other options call this after saving themselves; only a preset other than the sphere's saved one is set.
        If k >= 0 AndAlso k <> iRBkS(isel) Then
            CHGbyPG = True
            KNJPresetSetting(k)
            CHGbyPG = False
        End If
        KNJNumbersSaving()
        For i As Integer = 0 To LBk.Length - 1
            Form1.KanjiBunkaKen(i, "54321", LBk(i).Text, False, iRBky, iRBkc, iRBkd, jCBkc, iRBkn)
        Next
    End Sub
#End Region

#Region "DataGridView1（現地語通貨表記）"
    Private Function Compare_refCultureGB(ByVal x As CultureInfo, ByVal y As CultureInfo) As Integer
        Return String.Compare(x.Name, y.Name, StringComparison.Ordinal)
    End Function

    ''' <summary>Rows of right-to-left cultures show their native name and formats right-to-left.</summary>
    Private Sub DGVRTL1()
        For j As Integer = 0 To DataGridView1.RowCount - 1
            Dim nm As String = CStr(DataGridView1.Item(0, j).Value)
            If nm Is Nothing Then Continue For
            If New CultureInfo(nm, False).TextInfo.IsRightToLeft Then
                For n3 As Integer = 4 To DataGridView1.ColumnCount - 1
                    DataGridView1.Item(n3, j).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                Next
            End If
        Next
    End Sub

    Private Sub DGVRTL2()
        DGVRTL1()
        DataGridView1.Refresh()
    End Sub
#End Region

#Region "ツールチップとドラッグ"
    ''' <summary>Sizes ToolTip1 to its text at the size that ToolTip1_Draw paints (45, or 12 for a tip starting with "&lt;").</summary>
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As PopupEventArgs)
        If CheckBoxSetteiToolTip.CheckState <> CheckState.Checked Then Exit Sub
        Dim text As String = ToolTip1.GetToolTip(e.AssociatedControl)
        If text = "" Then Exit Sub
        Dim fontSize As Single = If(text.StartsWith("<"), 12, 45)
        Dim fnm As String = If(ToolTipFont Is Nothing, Me.Font.Name, ToolTipFont.Name)
        Using font As New Font(fnm, fontSize), g As Graphics = Me.CreateGraphics(), sf As New StringFormat(StringFormatFlags.NoWrap)
            Dim boxSize As SizeF = g.MeasureString(text, font, New SizeF(0, 0), sf)
            e.ToolTipSize = New Size(CInt(boxSize.Width) + 20, CInt(boxSize.Height) + 20)
        End Using
    End Sub

    Private Sub DataGridView23_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView2.CellMouseDown, DataGridView3.CellMouseDown
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' MouseMove compares grid coordinates, so the press point is taken in the grid, not the cell.
        mouseDownPoint = dgv.PointToClient(Control.MousePosition)
        dragR = e.RowIndex
        dragC = e.ColumnIndex
        ' A press arms the drag: QueryContinueDrag cancels it and the DragDrop handlers ignore it while dragging is False.
        dragging = True
        ' which is False for a drag from DataGridView2 and True for one from DataGridView3.
        which = (sender Is DataGridView3)
    End Sub
#End Region

#Region "説明書（pdf）"
    ''' <summary>Shift held: the pdf is fetched again (MSW). The name comes from GetPdfName.</summary>
    Private Sub ButtonPdf_Click(sender As Object, e As EventArgs) Handles ButtonADD.Click, ButtonAbjad.Click, ButtonAegean.Click, ButtonArmenian.Click, ButtonAryabhata.Click,
            ButtonBinOctHex.Click, ButtonBrahmis.Click, ButtonBraille.Click, ButtonCoptic.Click, ButtonCopticEpact.Click, ButtonCountingRodsNum.Click, ButtonCuneiforms.Click,
            ButtonCyrillic.Click, ButtonDravidians.Click, ButtonEgyptians.Click, ButtonEnglish.Click, ButtonEtruscans.Click, ButtonGeez.Click, ButtonGeorgian.Click,
            ButtonGlagolitic.Click, ButtonGothic.Click, ButtonGreek.Click, ButtonHebrew.Click, ButtonHieroglyphs.Click, ButtonHyoujiKirikae.Click, ButtonKanji.Click,
            ButtonKanji1.Click, ButtonKanji2.Click, ButtonKanji3.Click, ButtonKatapayadi.Click, ButtonKihonSettei.Click, ButtonLevantines.Click, ButtonMarks.Click,
            ButtonMaya.Click, ButtonMendeKikakui.Click, ButtonOldArabians.Click, ButtonOldPercian.Click, ButtonPahawhHmong.Click, ButtonRadix.Click, ButtonRoman.Click,
            ButtonRumi.Click, ButtonSyoGengo.Click, ButtonSyoGengo1.Click, ButtonSyoGengo2.Click, ButtonSyoGengo3.Click, ButtonSyoGengo4.Click, ButtonUserDic.Click,
            ButtonWarangCiti.Click, BTNmrk.Click
        Dim MSW As Boolean = ((ModifierKeys And Keys.Shift) = Keys.Shift)
        Dim Pn As String = GetPdfName(CType(sender, Control).Name)
        If Pn = "" Then Exit Sub
        DialogToolTipHide()
        Call ClassPDF.PDF_class(Pn & ".pdf", MSW)
    End Sub
#End Region

End Class
