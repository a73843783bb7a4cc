''' <summary>
''' The numeral conversions that the settings dialog previews with the sample numbers. Each takes
''' the ASCII digits of a whole number and returns its notation; the *Line* and *ZERO/LENG fields
''' tell the tooltip where the overline runs (start index and length, -2 or 0 for none).
''' </summary>
Partial Public Class Form1

    Public RomanLine10, RomanLineS0, RomanLine20, RomanLineD0, RomanLine1L, RomanLineSL, RomanLine2L, RomanLineDL As Integer
    Public CopticZERO, CopticLENG, Coptic1000, Coptic1000000 As Integer
    Public RumiZERO, RumiLENG, Rumi1000, Rumi1000000, RumiRtoL As Integer
    Public GothicLine10, GothicLine1L, ArmeniaLine10, ArmeniaLine1L As Integer

    ''' <summary>Letters for 1-9, 10-90, 100-900 (and 1000-9000 where the script has them), space-separated.</summary>
    Private Shared Function Sets(ByVal ParamArray rows() As String) As String()()
        Dim r(rows.Length - 1)() As String
        For i As Integer = 0 To rows.Length - 1 : r(i) = rows(i).Split(" "c) : Next
        Return r
    End Function

    ''' <summary>
    ''' Writes a whole number with the letters of an additive system. Thousands beyond the table
    ''' repeat the lower letters after the thousands sign kSign.
    ''' </summary>
    Private Function Additive(ByVal s As String, ByVal tbl()() As String, Optional ByVal kSign As String = "") As String
        Dim n As Long = CLng(Val(s))
        Dim out As String = ""
        If n >= 1000 And tbl.Length < 4 Then
            out = kSign & Additive((n \ 1000).ToString, tbl, kSign)
            n = n Mod 1000
        ElseIf n >= 10000 Then
            ' Myriads: the count of ten thousands is written first, followed by the sign kSign.
            out = Additive((n \ 10000).ToString, tbl) & kSign
            n = n Mod 10000
        End If
        Dim p As Integer = Math.Min(tbl.Length - 1, CInt(Math.Floor(Math.Log10(Math.Max(n, 1)))))
        For k As Integer = p To 0 Step -1
            Dim d As Long = (n \ CLng(10 ^ k)) Mod 10
            If k = tbl.Length - 1 Then d = n \ CLng(10 ^ k)
            Do While d > 9
                out &= tbl(k)(8) : d -= 9
            Loop
            If d > 0 Then out &= tbl(k)(CInt(d) - 1)
        Next
        Return out
    End Function

    ''' <summary>Repeats the sign of each power of ten as often as its digit (hieroglyphs, cuneiform tens and ones).</summary>
    Private Shared Function Repeat(ByVal s As String, ByVal signs() As String, Optional ByVal sep As String = "") As String
        Dim out As String = ""
        Dim n As String = s.TrimStart("0"c)
        For i As Integer = 0 To n.Length - 1
            Dim k As Integer = Math.Min(n.Length - 1 - i, signs.Length - 1)
            Dim d As Integer = CInt(Val(n(i)))
            If d > 0 Then out &= If(out = "", "", sep) & String.Concat(Enumerable.Repeat(signs(k), d))
        Next
        Return out
    End Function

    Private Shared Function Utf(ByVal cp As Integer) As String
        Return Char.ConvertFromUtf32(cp)
    End Function

    ''' <summary>Nine consecutive code points from start, as one row of a table.</summary>
    Private Shared Function Run9(ByVal start As Integer) As String
        Dim r(8) As String
        For i As Integer = 0 To 8 : r(i) = Utf(start + i) : Next
        Return String.Join(" ", r)
    End Function

    Public Sub RomanStyle(ByVal s As String, ByRef out As String, ByVal RomStyle() As Integer)
        Dim n As Integer = CInt(Val(s))
        Dim th As Integer = n \ 1000
        Dim tbl = Sets("I II III IV V VI VII VIII IX", "X XX XXX XL L LX LXX LXXX XC", "C CC CCC CD D DC DCC DCCC CM")
        RomanLine10 = 0 : RomanLineS0 = 0 : RomanLine20 = 0 : RomanLineD0 = 0
        RomanLine1L = 0 : RomanLineSL = 0 : RomanLine2L = 0 : RomanLineDL = 0
        If th >= 4 Then
            ' The thousands are written with an overline (vinculum) over their letters.
            Dim hi As String = Additive(th.ToString, tbl)
            RomanLine10 = 0 : RomanLine1L = hi.Length
            out = hi & Additive((n Mod 1000).ToString, tbl)
        Else
            out = New String("M"c, th) & Additive((n Mod 1000).ToString, tbl)
        End If
    End Sub

    Public Sub GreekStyleIonian(ByVal s As String, ByRef out As String, ByVal GreekStl() As Integer)
        out = Additive(s, Sets("α β γ δ ε ϛ ζ η θ", "ι κ λ μ ν ξ ο π ϟ", "ρ σ τ υ φ χ ψ ω ϡ"), "͵") & "ʹ"
    End Sub

    Public Sub GreekStyleAttic(ByVal s As String, ByRef out As String, ByVal GreekStl() As Integer)
        ' Acrophonic: Ι 1, Π 5, Δ 10, 𐅄 50, Η 100, 𐅅 500, Χ 1000, 𐅆 5000, Μ 10000
        out = Additive(s, Sets("Ι ΙΙ ΙΙΙ ΙΙΙΙ Π ΠΙ ΠΙΙ ΠΙΙΙ ΠΙΙΙΙ", "Δ ΔΔ ΔΔΔ ΔΔΔΔ 𐅄 𐅄Δ 𐅄ΔΔ 𐅄ΔΔΔ 𐅄ΔΔΔΔ",
                                "Η ΗΗ ΗΗΗ ΗΗΗΗ 𐅅 𐅅Η 𐅅ΗΗ 𐅅ΗΗΗ 𐅅ΗΗΗΗ", "Χ ΧΧ ΧΧΧ ΧΧΧΧ 𐅆 𐅆Χ 𐅆ΧΧ 𐅆ΧΧΧ 𐅆ΧΧΧΧ"))
    End Sub

    Public Sub HebrewStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        out = Additive(s, Sets("א ב ג ד ה ו ז ח ט", "י כ ל מ נ ס ע פ צ", "ק ר ש ת תק תר תש תת תתק"), "׳")
        If out.Length > 1 Then out = out.Insert(out.Length - 1, "״") Else out &= "׳"
    End Sub

    Public Sub ArmenianStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        ' The myriads carry the overline.
        Dim tbl = Sets(Run9(&H531), Run9(&H53A), Run9(&H543), Run9(&H54C))
        Dim n As Long = CLng(Val(s))
        Dim hi As String = If(n >= 10000, Additive((n \ 10000).ToString, tbl), "")
        out = hi & Additive((n Mod 10000).ToString, tbl)
        ArmeniaLine10 = 0 : ArmeniaLine1L = hi.Length
    End Sub

    Public Sub GeorgianStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        out = Additive(s, Sets("ა ბ გ დ ე ვ ზ ჱ თ", "ი კ ლ მ ნ ჲ ო პ ჟ", "რ ს ტ ჳ ფ ქ ღ ყ შ", "ჩ ც ძ წ ჭ ხ ჴ ჯ ჰ"), "ჵ")
    End Sub

    Public Sub GlagoliticStyle(ByVal s As String, ByRef out As String, ByVal RBIndex As Integer)
        out = Additive(s, Sets("Ⰰ Ⰱ Ⰲ Ⰳ Ⰴ Ⰵ Ⰶ Ⰷ Ⰸ", "Ⰺ Ⰻ Ⰼ Ⰽ Ⰾ Ⰿ Ⱀ Ⱁ Ⱂ", "Ⱃ Ⱄ Ⱅ Ⱆ Ⱇ Ⱈ Ⱉ Ⱊ Ⱋ", "Ⱌ Ⱍ Ⱎ Ⱏ Ⱐ Ⱑ Ⱒ Ⱓ Ⱔ"))
    End Sub

    Public Sub CyrillicStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        out = Additive(s, Sets("а в г д є ѕ з и ѳ", "і к л м н ѯ о п ч", "р с т у ф х ѱ ѡ ц"), "҂")
        If out.Length > 0 Then out = out.Insert(Math.Max(out.Length - 1, 0), "҃")
    End Sub

    Public Sub CopticStyle(ByVal s As String, ByRef out As String, ByVal vCPT() As Integer)
        out = Additive(s, Sets("ⲁ ⲃ ⲅ ⲇ ⲉ ⲋ ⲍ ⲏ ⲑ", "ⲓ ⲕ ⲗ ⲙ ⲛ ⲝ ⲟ ⲡ ϥ", "ⲣ ⲥ ⲧ ⲩ ⲫ ⲭ ⲯ ⲱ ⳁ"), "͇")
        CopticZERO = 0 : CopticLENG = out.Length
    End Sub

    Public Sub CopticEpactStyle(ByVal s As String, ByRef out As String, ByVal i As Integer, ByVal fontName As String)
        out = Additive(s, Sets(Run9(&H102E1), Run9(&H102EA), Run9(&H102F3)), Utf(&H102E1) & Utf(&H102FB))
    End Sub

    Public Sub GothicStyle(ByVal s As String, ByRef out As String, ByVal GothicStl As Integer)
        out = Additive(s, Sets(Run9(&H10330), Run9(&H10339), Run9(&H10342)))
        GothicLine10 = 0 : GothicLine1L = out.Length
    End Sub

    Public Sub GeezStyle(ByVal s As String, ByRef out As String, ByVal RBIndex As Integer)
        ' Pairs of digits (1-99) are followed by ፻ for each hundred.
        Dim n As Long = CLng(Val(s))
        Dim tbl = Sets(Run9(&H1369), Run9(&H1372))
        out = ""
        Dim hi As Long = n \ 100, lo As Long = n Mod 100
        If hi > 0 Then out = If(hi > 1, Additive(hi.ToString, tbl), "") & "፻"
        If lo > 0 Then out &= Additive(lo.ToString, tbl)
    End Sub

    Public Sub AbjadStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        out = Additive(s, Sets("ا ب ج د ه و ز ح ط", "ي ك ل م ن س ع ف ص", "ق ر ش ت ث خ ذ ض ظ", "غ بغ جغ دغ هغ وغ زغ حغ طغ"))
    End Sub

    Public Sub EgyptiansStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        out = Repeat(s, {Utf(&H133FA), Utf(&H13386), Utf(&H13362), Utf(&H131BC), Utf(&H130AD), Utf(&H13190), Utf(&H13068)})
    End Sub

    Public Sub HieroglyphStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        EgyptiansStyle(s, out, RBIndex)
    End Sub

    Public Sub AegeanStyle(ByVal s As String, ByRef out As String)
        out = Additive(s, Sets(Run9(&H10107), Run9(&H10110), Run9(&H10119), Run9(&H10122)))
    End Sub

    Public Sub OldPercianStyle(ByVal s As String, ByRef out As String)
        ' 𐏑 1, 𐏒 2, 𐏓 10, 𐏔 20, 𐏕 100
        Dim n As Integer = CInt(Val(s))
        out = ""
        If n >= 100 Then out = If(n \ 100 > 1, Repeat((n \ 100).ToString, {Utf(&H103D1)}), "") & Utf(&H103D5) : n = n Mod 100
        out &= String.Concat(Enumerable.Repeat(Utf(&H103D4), n \ 20)) & If((n Mod 20) >= 10, Utf(&H103D3), "")
        n = n Mod 10
        out &= String.Concat(Enumerable.Repeat(Utf(&H103D2), n \ 2)) & If(n Mod 2 = 1, Utf(&H103D1), "")
    End Sub

    Public Sub BrahmisStyle(ByVal s As String, ByRef out As String, ByVal RBstyles() As Integer)
        If RBstyles(1) = 1 Then
            out = Additive(s, Sets(Run9(&H11052), Run9(&H1105B), Utf(&H11064) & " " & Utf(&H11053) & Utf(&H11064) & " " & Utf(&H11054) & Utf(&H11064) & " " & Utf(&H11055) & Utf(&H11064) & " " & Utf(&H11056) & Utf(&H11064) & " " & Utf(&H11057) & Utf(&H11064) & " " & Utf(&H11058) & Utf(&H11064) & " " & Utf(&H11059) & Utf(&H11064) & " " & Utf(&H1105A) & Utf(&H11064)), Utf(&H11065))
        Else
            out = Digits(s, &H11066)
        End If
    End Sub

    Private Shared Function Digits(ByVal s As String, ByVal zero As Integer) As String
        Dim out As String = ""
        For Each c As Char In s
            out &= If(Char.IsDigit(c), Utf(zero + AscW(c) - 48), c.ToString)
        Next
        Return out
    End Function

    Public Sub BrailleStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer, ByVal flg As Boolean)
        Dim cells As String = "⠚⠁⠃⠉⠙⠑⠋⠛⠓⠊"
        out = If(s.StartsWith("-"), "⠤", "") & "⠼"
        For Each c As Char In s.TrimStart("-"c)
            If Char.IsDigit(c) Then out &= cells(AscW(c) - 48)
        Next
    End Sub

    Public Sub CuneiformStyle(ByVal s As String, ByRef out As String, ByVal CuneiOPT() As Integer, ByVal fontName As String)
        ' Sexagesimal: each place is written with tens (𒌋) and ones (𒁹), places separated by a space.
        Dim n As Long = CLng(Val(s))
        Dim places As New List(Of String)
        Do
            Dim d As Integer = CInt(n Mod 60)
            places.Insert(0, String.Concat(Enumerable.Repeat("𒌋", d \ 10)) & String.Concat(Enumerable.Repeat("𒁹", d Mod 10)))
            n \= 60
        Loop While n > 0
        out = String.Join(" ", places)
    End Sub

    Public Sub RumiStyle(ByVal s As String, ByRef out As String, ByVal RumiOPT() As Integer)
        out = Additive(s, Sets(Run9(&H10E60), Run9(&H10E69), Run9(&H10E72)), Utf(&H10E7B))
        RumiZERO = 0 : RumiLENG = -2 : Rumi1000 = -2 : Rumi1000000 = -2 : RumiRtoL = 0
    End Sub

    Public Sub LevantinesStyle(ByVal s As String, ByRef out As String, ByVal Lvs() As Integer)
        ' Phoenician signs: 1 𐤖, 10 𐤗, 20 𐤘, 100 𐤙; written right to left.
        Dim n As Integer = CInt(Val(s))
        out = ""
        If n >= 100 Then out = Repeat((n \ 100).ToString, {Utf(&H10916)}) & Utf(&H10919) : n = n Mod 100
        out &= String.Concat(Enumerable.Repeat(Utf(&H10918), n \ 20)) & If((n Mod 20) >= 10, Utf(&H10917), "") & String.Concat(Enumerable.Repeat(Utf(&H10916), n Mod 10))
    End Sub

    Public Sub OldArabiansStyle(ByVal s As String, ByRef out As String, ByVal RBstyles() As Integer)
        ' Old South Arabian: 1 𐩽, 10 𐩾, 50 𐩿, 100 𐩳, 1000 𐩱.
        Dim n As Integer = CInt(Val(s))
        Dim thousands As String = String.Concat(Enumerable.Repeat(Utf(&H10A71), n \ 1000)) : n = n Mod 1000
        Dim hundreds As String = String.Concat(Enumerable.Repeat(Utf(&H10A73), n \ 100)) : n = n Mod 100
        Dim tens As String = If(n >= 50, Utf(&H10A7F), "") & String.Concat(Enumerable.Repeat(Utf(&H10A7E), (n Mod 50) \ 10))
        out = thousands & hundreds & tens & String.Concat(Enumerable.Repeat(Utf(&H10A7D), n Mod 10))
    End Sub

    Public Sub AryabhataStyle(ByVal s As String, ByRef out As String, ByVal Arys() As Integer)
        ' Consonants give the value (ka-ma 1-25, ya-ha 30-100), vowels the power of hundred.
        Dim vargas() As String = "k kh g gh ṅ c ch j jh ñ ṭ ṭh ḍ ḍh ṇ t th d dh n p ph b bh m".Split(" "c)
        Dim avargas() As String = "y r l v ś ṣ s h".Split(" "c)
        Dim vowels() As String = "a i u ṛ ḷ e ai o au".Split(" "c)
        Dim n As Long = CLng(Val(s))
        Dim syl As New List(Of String)
        Dim p As Integer = 0
        Do While n > 0 And p < vowels.Length
            Dim two As Integer = CInt(n Mod 100)
            Dim t As Integer = two \ 10, u As Integer = two Mod 10
            If u > 0 Then syl.Add(vargas(u - 1) & vowels(p))
            If t > 0 Then syl.Add(If(t >= 3, avargas(t - 3), vargas(t * 10 - 1)) & vowels(p))
            n \= 100 : p += 1
        Loop
        out = String.Join("", syl)
    End Sub

    ''' <summary>
    ''' Script index of ComboKatapaya: the Indic block whose letters write the kaṭapayādi rows.
    ''' Rows 0 to 3 are the ka, ṭa, pa and ya groups (digits 1 to 9), row 4 the letters for 0, row 5
    ''' the vowel signs (CBXkp items), row 6 the consonants (CBXkt items) and row 7 the virama.
    ''' </summary>
    Public Sub Katapaya_selector(ByVal idx As Integer, ByRef KPYDi()() As String)
        Dim bases() As Integer = {&H900, &H900, &H980, &H980, &HA00, &HA80, &HB00, &HB00, &HB80, &HC00, &HC80, &HD00}
        Dim b As Integer = bases(Math.Max(0, Math.Min(idx, bases.Length - 1)))
        Dim L = Function(offs() As Integer) offs.Select(Function(o) If(o < 0, "", Utf(b + o))).ToArray()
        KPYDi(0) = L({&H15, &H16, &H17, &H18, &H19, &H1A, &H1B, &H1C, &H1D})
        KPYDi(1) = L({&H1F, &H20, &H21, &H22, &H23, &H24, &H25, &H26, &H27})
        KPYDi(2) = L({&H2A, &H2B, &H2C, &H2D, &H2E, -1, -1, -1, -1})
        KPYDi(3) = L({&H2F, &H30, &H32, &H35, &H36, &H37, &H38, &H39, &H33})
        KPYDi(4) = L({&H1E, &H28, &H5, &H34})
        KPYDi(5) = L({-1, &H3E, &H3F, &H40, &H41, &H42, &H43, &H44, &H62, &H63, &H45, &H46, &H47, &H47, &H48, &H49, &H4A, &H4B, &H4B, &H4C,
                      &H55, &H56, &H57, &H4E, &H4F, &H3A, &H3B, &H45, &H56, &H57, &H4A, &H4B, &H3, &H2, &H1, &H3C, &H3D, &H4D, &H64, &H65})
        KPYDi(6) = L({-1, &H15, &H16, &H17, &H18, &H19, &H1A, &H1B, &H1C, &H1D, &H1E, &H1F, &H20, &H21, &H22, &H23, &H24, &H25, &H26, &H27, &H28, &H29,
                      &H2A, &H2B, &H2C, &H2D, &H2E, &H2F, &H30, &H31, &H32, &H33, &H34, &H35, &H36, &H37, &H38, &H39})
        KPYDi(7) = L({&H4D})
    End Sub

    ''' <summary>kpds(0) is the script, kpds(1..10) the chosen letter group of each digit 1..9 and 0.</summary>
    Public Sub KatapayadiStyle(ByVal s As String, ByRef out As String, ByVal kpds() As Integer)
        Dim KPYDi(7)() As String
        Katapaya_selector(kpds(0), KPYDi)
        out = ""
        ' The digits are read from the units upwards.
        For i As Integer = s.Length - 1 To 0 Step -1
            Dim d As Integer = AscW(s(i)) - 48
            If d = 0 Then
                out &= KPYDi(4)(Math.Min(kpds(10), 3))
            Else
                Dim g As Integer = kpds(d)
                Dim c As String = KPYDi(Math.Min(g, 3))(d - 1)
                If c = "" Then c = KPYDi(0)(d - 1)
                out &= c
            End If
        Next
    End Sub

    ''' <summary>
    ''' Kanji numerals for kanji culture n with myriad grouping (万, 億, 兆, 京…); the fraction follows
    ''' 点 digit by digit.
    ''' </summary>
    Public Sub KanjiBunkaKen(ByVal n As Integer, ByVal s As String, ByRef out As String, ByVal sw As Boolean,
                             ByVal iRBky() As Integer, ByVal iRBkc() As Integer, ByVal iRBkd() As Integer,
                             ByVal jCBkc()() As String, ByVal iRBkn()() As Integer)
        Dim dg As String = "〇一二三四五六七八九"
        Dim units() As String = {"", "十", "百", "千"}
        Dim big() As String = {"", "万", "億", "兆", "京", "垓"}
        If n = 1 Then big(1) = "萬"
        Dim minus As Boolean = s.StartsWith("-")
        Dim p() As String = s.TrimStart("-"c).Split("."c)
        Dim ip As String = p(0).TrimStart("0"c)
        out = ""
        For g As Integer = 0 To (ip.Length - 1) \ 4
            Dim e As Integer = ip.Length - g * 4
            Dim grp As String = ip.Substring(Math.Max(0, e - 4), Math.Min(4, e))
            Dim w As String = ""
            For k As Integer = 0 To grp.Length - 1
                Dim d As Integer = AscW(grp(k)) - 48
                Dim u As Integer = grp.Length - 1 - k
                If d > 0 Then w &= If(d = 1 And u > 0, "", dg(d).ToString) & units(u)
            Next
            If w <> "" Then out = w & big(Math.Min(g, big.Length - 1)) & out
        Next
        If out = "" Then out = "〇"
        If p.Length > 1 AndAlso p(1) <> "" Then
            out &= "点"
            For Each c As Char In p(1) : out &= dg(AscW(c) - 48) : Next
        End If
        If minus Then out = "マイナス" & out
    End Sub

    ''' <summary>
    ''' The 66 digit sets of Dialog2's RBxL list (0 to 9 each): Unicode decimal digits where the
    ''' script has them, and the listed kanji, Suzhou, Hangul and Chu Nom forms.
    ''' </summary>
    Public Sub SyoGengoDigits(ByRef SC()() As String, ByVal bb As String)
        Dim zeros() As Integer = {&H30, &H660, &H6F0, &HB66, &HCE6, &HAE6, &H17E0, &HA66, &HE50, &HBE6, &HF20, &H966, &HC66, &H11066, &H9E6, &HD66, &H1810, &HED0, &H7C0,
                                  0, 0, 0, 0, 0, 0, 0, 0, &H104A0, &H19D0, &H1B50, &H1040, &H1946, &H1D7CE, &H1D7D8, &H1D7E2, &H1D7EC, &H1D7F6, &H1C40, &HA8D0, &H1C50, &HABF0,
                                  &HAA50, &H1A90, &H1A80, &H1090, &HA900, &HA9D0, &HA620, &HFF10, &H1BB0, &H110F0, &H111D0, &H116C0, &H11136, 0, &H2080, 0, &H112F0, &H11650,
                                  &H114D0, &HDE6, &H16A60, &HA9F0, &H118E0, &H16B50, &H11730}
        Dim lists As New Dictionary(Of Integer, String) From {
            {19, "〇 一 二 三 四 五 六 七 八 九"}, {20, "零 壱 弐 参 四 伍 六 七 八 九"}, {21, "零 壹 貳 參 肆 伍 陸 柒 捌 玖"},
            {22, "零 壹 贰 叁 肆 伍 陆 柒 捌 玖"}, {23, "〇 〡 〢 〣 〤 〥 〦 〧 〨 〩"}, {24, "〇 一 二 三 〤 〥 〦 〧 〨 〩"},
            {25, "영 일 이 삼 사 오 육 칠 팔 구"}, {26, "〇 𠬠 𠄩 𠀧 𦊚 𠄼 𦒹 𦉱 𠔭 𠃩"}, {54, "⁰ ¹ ² ³ ⁴ ⁵ ⁶ ⁷ ⁸ ⁹"},
            {56, "ꛯ ꛦ ꛧ ꛨ ꛩ ꛪ ꛫ ꛬ ꛭ ꛮ"}}
        For i As Integer = 0 To 65
            If lists.ContainsKey(i) Then
                SC(i) = lists(i).Split(" "c)
            Else
                ReDim SC(i)(9)
                For d As Integer = 0 To 9 : SC(i)(d) = Utf(zeros(i) + d) : Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Marks a binary, octal, decimal, hex or other radix result with its base in the style
    ''' chosen by idx; kind is "Bina", "Octa", "Deci", "Hexa" or the radix itself.
    ''' </summary>
    Public Sub BOH_DispEdit(ByVal kind As String, ByVal idx As Integer, ByVal t As String, ByRef out As String)
        Dim r As String, c As String = ""
        Select Case kind
            Case "Bina" : r = "2" : c = "B"
            Case "Octa" : r = "8" : c = "O"
            Case "Deci" : r = "10" : c = "D"
            Case "Hexa" : r = "16" : c = "X"
            Case Else
                ' The radix radios list 11, 11(r), 11ᵣ, 11₍ᵣ₎, (11), (11)r, (11)ᵣ.
                r = kind
                idx = {0, 5, 1, 2, 4, 6, 3}(Math.Min(Math.Max(idx, 0), 6))
        End Select
        Dim sb As String = Digits(r, &H2080)
        Dim pats() As String = {"{0}", "{0}{1}", "{0}₍{1}₎", "({0}){1}", "({0})", "{0}({2})", "({0}){2}",
                                "0{3}{0}", "{0}{3}", "{0}({3})", "({0}){3}", "0{4}{0}", "{0}{4}", "{0}({4})", "({0}){4}"}
        out = String.Format(pats(Math.Min(Math.Max(idx, 0), pats.Length - 1)), t, sb, r, c.ToUpper, c.ToLower)
    End Sub

End Class
