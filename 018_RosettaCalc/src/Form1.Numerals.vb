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
            If d > 0 Then out &= If(out = "", "", sep) & Times(signs(k), d)
        Next
        Return out
    End Function

    ''' <summary>The choice-th of the space-separated letters (the last one past the end).</summary>
    Private Shared Function Pick(ByVal choice As Integer, ByVal letters As String) As String
        Dim c() As String = letters.Split(" "c)
        Return c(Math.Min(choice, c.Length - 1))
    End Function

    ''' <summary>The sign k times over.</summary>
    Private Shared Function Times(ByVal sign As String, ByVal k As Integer) As String
        Return String.Concat(Enumerable.Repeat(sign, k))
    End Function

    ''' <summary>Sets the combining mark after each letter (a surrogate pair is one letter), or after the first only.</summary>
    Private Shared Function LetterMarks(ByVal s As String, ByVal mark As String, ByVal firstOnly As Boolean) As String
        Dim t As New Globalization.StringInfo(s)
        Dim out As String = ""
        For i As Integer = 0 To t.LengthInTextElements - 1
            out &= t.SubstringByTextElements(i, 1) & If(firstOnly And i > 0, "", mark)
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

    ''' <summary>
    ''' Writes v with the letters L, from I upwards in pairs of one and five (the highest repeat). With
    ''' subtraction, 4 and 9 of a place are the letter before the next five or ten (IV, XC); the abbreviations
    ''' 1 to 4 (略記法) let up to that many smaller letters be subtracted instead, as far as the value allows
    ''' (987: LMXXXVII; 495: VD with 3; 499: ID with 4).
    ''' </summary>
    Private Shared Function RomanDigits(ByVal v As Long, ByVal L() As String, ByVal subtract As Boolean, ByVal abbr As Integer) As String
        Dim top As Integer = ((L.Length - 1) \ 2) * 2
        Dim val = Function(j As Integer) CLng(10 ^ (j \ 2)) * If(j Mod 2 = 1, 5, 1)
        ' A five above the last one counts its fives.
        Dim c0 As Integer = CInt(v \ val(top))
        Dim out As String = If(L.Length > top + 1, Times(L(top + 1), c0 \ 5) & Times(L(top), c0 Mod 5), Times(L(top), c0))
        v = v Mod val(top)
        For i As Integer = top - 2 To 0 Step -2
            Dim d As Integer = CInt(v \ val(i))
            If subtract And d Mod 5 = 4 Then
                Dim hi As Integer = If(d = 4, i + 1, i + 2), lo As Integer = i
                For k As Integer = 1 To abbr
                    If lo > 0 AndAlso val(hi) - val(lo - 1) <= v Then lo -= 1 Else Exit For
                Next
                out &= L(lo) & L(hi)
                v -= val(hi) - val(lo)
            Else
                out &= If(d > 4, L(i + 1), "") & Times(L(i), d Mod 5)
                v = v Mod val(i)
            End If
        Next
        Return out
    End Function

    Public Sub RomanStyle(ByVal s As String, ByRef out As String, ByVal RomStyle() As Integer)
        Dim n As Long = CLng(Val(s))
        Dim th As Long = n \ 1000
        ' RomStyle(5) 0 (減算則 off) writes 4 and 9 by addition: IIII, VIIII; RomStyle(1) the abbreviations.
        Dim subtract As Boolean = RomStyle(5) = 1
        Dim abbr As Integer = If(subtract, RomStyle(1), 0)
        Dim basic() As String = "I V X L C D M".Split(" "c)
        Dim low As String = RomanDigits(n Mod 1000, basic, subtract, abbr)
        RomanLine10 = 0 : RomanLineS0 = 0 : RomanLine20 = 0 : RomanLineD0 = 0
        RomanLine1L = 0 : RomanLineSL = 0 : RomanLine2L = 0 : RomanLineDL = 0
        ' RomStyle(2), the forms of the large numbers: 0 M repeated; 1 to 4 the letters of C and reversed C
        ' (Ↄ), or their single signs, for 500 and up; 5 and 6 the thousands under an overline (written here
        ' in small letters until the marks are set); 7 the thousands before •M; 8 each 1,000 after a $.
        Select Case RomStyle(2)
            Case 0
                out = RomanDigits(n, basic, subtract, abbr)
            Case 1 To 4
                Dim sets() As String = {"IↃ CIↃ IↃↃ CCIↃↃ IↃↃↃ CCCIↃↃↃ", "Ⅾ ↀ ↁ ↂ IↃↃↃ CCCIↃↃↃ", "D M ↁ ↂ ↇ", "Ⅾ ↀ ↁ ↂ ↇ ↈ"}
                out = RomanDigits(n, basic.Take(5).Concat(sets(RomStyle(2) - 1).Split(" "c)).ToArray(), subtract, abbr)
            Case 7
                out = If(th > 0, RomanDigits(th, basic, subtract, abbr) & "•M " & low, low).Trim()
            Case 8
                Dim g As New List(Of String)
                Do
                    g.Insert(0, RomanDigits(n Mod 1000, basic, subtract, abbr)) : n \= 1000
                Loop While n > 0
                out = String.Join(" $ ", g)
            Case Else
                ' RomStyle(4), the boundary: A the overline from 1,000, B only past what M can write (3,999,
                ' 4,999 without subtraction), C with M wherever I̅ would stand.
                If th = 0 OrElse (RomStyle(4) = 1 AndAlso n <= If(subtract, 3999, 4999)) Then
                    out = RomanDigits(n, basic, subtract, abbr)
                Else
                    Dim hi As String = RomanDigits(th, basic, subtract, abbr).ToLower
                    out = If(RomStyle(4) = 2, hi.Replace("i", "M"), hi) & low
                End If
        End Select
        ' RomStyle(6) (間隔) sets a space between the overlined and the plain letters, and after every ten M.
        If RomStyle(6) = 1 Then
            Dim sp As String = ""
            For i As Integer = 0 To out.Length - 1
                If i > 0 AndAlso Char.IsLower(out(i)) <> Char.IsLower(out(i - 1)) AndAlso out(i - 1) <> " "c AndAlso out(i) <> " "c Then sp &= " "
                If i Mod 10 = 0 AndAlso i > 0 AndAlso out.Substring(0, i + 1).All(Function(c) c = "M"c) Then sp &= " "
                sp &= out(i)
            Next
            out = sp
        End If
        ' The overlined runs, the first two of them drawn.
        Dim runs = System.Text.RegularExpressions.Regex.Matches(out, "[a-z]+")
        If runs.Count > 0 Then RomanLine10 = runs(0).Index : RomanLine1L = runs(0).Length
        If runs.Count > 1 Then RomanLine20 = runs(1).Index : RomanLine2L = runs(1).Length
        ' RomStyle(0): ASCII, fullwidth, Unicode ligatures (Ⅶ: the last 1 to 12 in one sign) or Unicode
        ' single letters, each in capitals and small letters.
        Dim k As Integer = Math.Max(0, Math.Min(RomStyle(0), 7))
        Dim v As Integer = CInt(If(Val(s) Mod 100 <= 12, Val(s) Mod 100, Val(s) Mod 10))
        Dim tail As String = If(k = 4 Or k = 5, RomanDigits(v, basic, subtract, 0), "")
        Dim lig As Boolean = tail <> "" AndAlso out.EndsWith(tail)
        out = String.Concat(out.ToUpper.Select(Function(c) If("IVXLCDM".IndexOf(c) < 0, c, {"IVXLCDM", "ivxlcdm", "ＩＶＸＬＣＤＭ", "ｉｖｘｌｃｄｍ", "ⅠⅤⅩⅬⅭⅮⅯ", "ⅰⅴⅹⅼⅽⅾⅿ", "ⅠⅤⅩⅬⅭⅮⅯ", "ⅰⅴⅹⅼⅽⅾⅿ"}(k)("IVXLCDM".IndexOf(c)))))
        If lig Then out = out.Substring(0, out.Length - tail.Length) & ChrW(If(k = 4, &H2160, &H2170) + v - 1)
        ' RomStyle(3) 1 and 2 write the overline as combining marks, right over each letter (macron) or
        ' joined from letter to letter (overline), where 0 has it drawn.
        If RomStyle(3) > 0 Then
            For r As Integer = runs.Count - 1 To 0 Step -1
                out = out.Substring(0, runs(r).Index) & LetterMarks(out.Substring(runs(r).Index, runs(r).Length), If(RomStyle(3) = 1, ChrW(&H304), ChrW(&H305)), False) & out.Substring(runs(r).Index + runs(r).Length)
            Next
            RomanLine1L = 0 : RomanLine2L = 0
        End If
    End Sub

    Public Sub GreekStyleIonian(ByVal s As String, ByRef out As String, ByVal GreekStl() As Integer)
        ' GreekStl(1) to (3): the letter of 6, 90 and 900; (4) the thousands sign ʹ or ͵; (6) capitals (0)
        ' or small letters; (7) the keraia added (0) or left out.
        out = Additive(s, Sets("α β γ δ ε " & Pick(GreekStl(1), "ϝ στ ϛ ς ͷ") & " ζ η θ", "ι κ λ μ ν ξ ο π " & Pick(GreekStl(2), "ϙ ϟ"), "ρ σ τ υ φ χ ψ ω " & Pick(GreekStl(3), "ͳ ϡ")), Pick(GreekStl(4), "ʹ ͵"))
        If GreekStl(7) = 0 Then out &= "ʹ"
        If GreekStl(6) = 0 Then out = out.ToUpper
    End Sub

    Public Sub GreekStyleAttic(ByVal s As String, ByRef out As String, ByVal GreekStl() As Integer)
        ' Acrophonic: the signs of 1, 5, 10, 50, 100, 500, 1000 and 5000 of the set GreekStl(8), as its
        ' button shows them (Ａ Attic: Ι 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆, Ｂ Messenian … Ｑ Cyrenaic); GreekStl(0) 0 writes the 5 𐅃 as Π.
        Dim g() As String = {"Ι 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆", "Ι 𐅃 𐅣 𐅄 Η 𐅅 Χ 𐅆", "Ι 𐅃 Δ 𐅄 Η 𐅬 Χ 𐅆", "Ι 𐅃 Δ 𐅄 Η 𐅯 Χ 𐅆", "Ι 𐅃 Δ 𐅄 Η 𐅰 Χ 𐅆", "𐅚 𐅃 𐅢 𐅨 Η 𐅅 Χ 𐅆",
                             "Ι 𐅟 𐅡 𐅦 Η 𐅭 Χ 𐅆", "Ι 𐅟 𐅠 𐅧 Η 𐅭 Χ 𐅆", "𐅙 𐅃 𐅤 𐅩 𐅪 𐅮 𐅱 𐅲", "Ι 𐅈 𐅉 𐅊 𐅋 𐅌 𐅍 𐅎", "Ι 𐅏 𐅐 𐅑 𐅒 𐅓 𐅔 𐅆",
                             "𐅘 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆", "Ι 𐅃 𐅗 𐅄 Η 𐅅 Χ 𐅆", "Ι 𐅳 𐅗 𐅄 Η 𐅅 Χ 𐅆", "Ι 𐅃 𐅗 𐅴 Η 𐅅 Χ 𐅆", "Ι 𐅃 Δ 𐅄 Η 𐅬 Χ 𐅆", "Ι 𐅃 Δ 𐅄 Η 𐅅 Χ 𐅆"}(Math.Max(0, Math.Min(GreekStl(8), 16))).Split(" "c)
        If GreekStl(0) = 0 And g(1) = "𐅃" Then g(1) = "Π"
        Dim rows(3) As String
        For p As Integer = 0 To 3
            rows(p) = "1 11 111 1111 5 51 511 5111 51111".Replace("1", g(2 * p)).Replace("5", g(2 * p + 1))
        Next
        out = Additive(s, Sets(rows))
    End Sub

    ''' <summary>
    ''' RBIndex(0): 500-900 as ת״ק… (0) or the final letters ך ם ן ף ץ (1); RBIndex(1): the thousands
    ''' added up in ת (0, תת״ר) or as a letter with geresh (1, א׳); RBIndex(2) and (3): gershaim before
    ''' the last letter, geresh after a single letter.
    ''' </summary>
    Public Sub HebrewStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        Dim tbl = Sets("א ב ג ד ה ו ז ח ט", "י כ ל מ נ ס ע פ צ", If(RBIndex(0) = 1, "ק ר ש ת ך ם ן ף ץ", "ק ר ש ת תק תר תש תת תתק"))
        Dim n As Long = CLng(Val(s))
        Dim th As Long = n \ 1000
        out = Additive((n Mod 1000).ToString, tbl)
        If out.Length > 1 And RBIndex(2) = 1 Then out = out.Insert(out.Length - 1, "״")
        If out.Length = 1 And RBIndex(3) = 1 Then out &= "׳"
        If th > 0 And RBIndex(1) = 1 Then
            out = Additive(th.ToString, tbl) & "׳" & out
        ElseIf th > 0 Then
            out = New String("ת"c, CInt(th * 1000 \ 400)) & Additive((th * 1000 Mod 400).ToString, tbl) & out
        End If
    End Sub

    Public Sub ArmenianStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        ' The myriads carry the overline.
        Dim tbl = Sets(Run9(&H531), Run9(&H53A), Run9(&H543), Run9(&H54C))
        Dim n As Long = CLng(Val(s))
        Dim hi As String = If(n >= 10000, Additive((n \ 10000).ToString, tbl), "")
        out = hi & Additive((n Mod 10000).ToString, tbl)
        ArmeniaLine10 = 0 : ArmeniaLine1L = hi.Length
        ' RBIndex(1) 1: small letters.
        If RBIndex(1) = 1 Then out = out.ToLower
    End Sub

    Public Sub GeorgianStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        ' RBIndex(0): Asomtavruli, Nuskhuri or Mkhedruli letters; RBIndex(1): 400 as უ (ႳჃ in Asomtavruli) or ჳ.
        out = Additive(s, Sets("ა ბ გ დ ე ვ ზ ჱ თ", "ი კ ლ მ ნ ჲ ო პ ჟ", "რ ს ტ " & If(RBIndex(1) = 0, "უ", "ჳ") & " ფ ქ ღ ყ შ", "ჩ ც ძ წ ჭ ხ ჴ ჯ ჰ"), "ჵ")
        If RBIndex(0) < 2 Then out = String.Concat(out.Select(Function(c) ChrW(AscW(c) + If(RBIndex(0) = 0, -&H30, &H1C30)))).Replace("Ⴓ", "ႳჃ")
    End Sub

    Public Sub GlagoliticStyle(ByVal s As String, ByRef out As String, ByVal RBIndex As Integer)
        out = Additive(s, Sets("Ⰰ Ⰱ Ⰲ Ⰳ Ⰴ Ⰵ Ⰶ Ⰷ Ⰸ", "Ⰺ Ⰻ Ⰼ Ⰽ Ⰾ Ⰿ Ⱀ Ⱁ Ⱂ", "Ⱃ Ⱄ Ⱅ Ⱆ Ⱇ Ⱈ Ⱉ Ⱊ Ⱋ", "Ⱌ Ⱍ Ⱎ Ⱏ Ⱐ Ⱑ Ⱒ Ⱓ Ⱔ"))
        ' RBIndex 1: small letters.
        If RBIndex = 1 Then out = out.ToLower
    End Sub

    ''' <summary>
    ''' RBIndex(0): capitals (0) or small letters (1); RBIndex(1) to (7) pick the letter of 6 (ѕ ꙃ), 7 (з ꙁ),
    ''' 10 (і ї), 90 (ч ҁ), 800 (ѡ ѿ), 900 (ц ѧ) and 400 (ѵ ѹ ꙋ). The titlo stands over the last letter.
    ''' </summary>
    Public Sub CyrillicStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        out = Additive(s, Sets("а в г д є " & Pick(RBIndex(1), "ѕ ꙃ") & " " & Pick(RBIndex(2), "з ꙁ") & " и ѳ", Pick(RBIndex(3), "і ї") & " к л м н ѯ о п " & Pick(RBIndex(4), "ч ҁ"),
                               "р с т " & Pick(RBIndex(7), "ѵ ѹ ꙋ") & " ф х ѱ " & Pick(RBIndex(5), "ѡ ѿ") & " " & Pick(RBIndex(6), "ц ѧ")), "҂")
        If out.Length > 0 Then out &= "҃"
        If RBIndex(0) = 0 Then out = out.ToUpper
    End Sub

    Public Sub CopticStyle(ByVal s As String, ByRef out As String, ByVal vCPT() As Integer)
        ' vCPT(1): Coptic capitals, small letters, or Greek capitals and small letters in their place; vCPT(0)
        ' 0 draws the overline over the whole. The thousands carry the combining mark ͇ under each letter.
        Dim tbl = If(vCPT(1) >= 2, Sets("α β γ δ ε ϛ ζ η θ", "ι κ λ μ ν ξ ο π ϟ", "ρ σ τ υ φ χ ψ ω ϡ"), Sets("ⲁ ⲃ ⲅ ⲇ ⲉ ⲋ ⲍ ⲏ ⲑ", "ⲓ ⲕ ⲗ ⲙ ⲛ ⲝ ⲟ ⲡ ϥ", "ⲣ ⲥ ⲧ ⲩ ⲫ ⲭ ⲯ ⲱ ⳁ"))
        Dim n As Long = CLng(Val(s))
        out = If(n >= 1000, LetterMarks(Additive((n \ 1000).ToString, tbl), "͇", False), "") & Additive((n Mod 1000).ToString, tbl)
        If vCPT(1) Mod 2 = 0 Then out = out.ToUpper
        If vCPT(0) = 0 Then CopticZERO = 0 : CopticLENG = out.Length
    End Sub

    Public Sub CopticEpactStyle(ByVal s As String, ByRef out As String, ByVal i As Integer, ByVal fontName As String)
        ' The thousands are their digit followed by the thousands mark 𐋠.
        Dim n As Long = CLng(Val(s))
        Dim tbl = Sets(Run9(&H102E1), Run9(&H102EA), Run9(&H102F3))
        out = If(n >= 1000, Additive((n \ 1000).ToString, tbl) & Utf(&H102E0), "") & Additive((n Mod 1000).ToString, tbl)
        ' Styles 1 and 2 set the combining tilde on the first letter or on each.
        If i = 1 Or i = 2 Then out = LetterMarks(out, "̃", i = 1)
    End Sub

    Public Sub GothicStyle(ByVal s As String, ByRef out As String, ByVal GothicStl As Integer)
        ' Style 0 draws the line over the letters, style 4 sets a point before and after them.
        out = Additive(s, Sets(Run9(&H10330), Run9(&H10339), Run9(&H10342)))
        GothicLine10 = 0 : GothicLine1L = If(GothicStl = 0, out.Length, 0)
        If GothicStl = 4 Then out = "•" & out & "•"
        ' Style 3 sets the combining dot above on each letter; styles 1 and 2 the overline as a combining mark,
        ' right over each letter (macron) or joined from letter to letter (overline).
        If GothicStl = 3 Then out = LetterMarks(out, "̇", False)
        If GothicStl = 1 Or GothicStl = 2 Then out = LetterMarks(out, If(GothicStl = 1, ChrW(&H304), ChrW(&H305)), False)
    End Sub

    Public Sub GeezStyle(ByVal s As String, ByRef out As String, ByVal RBIndex As Integer)
        ' Pairs of digits (1-99) are followed by ፻ for each hundred. Style 0 (Ａ) writes each thousand
        ' with ሺ after its count, and the hundreds below it.
        Dim n As Long = CLng(Val(s))
        Dim tbl = Sets(Run9(&H1369), Run9(&H1372))
        out = ""
        If RBIndex = 0 And n >= 1000 Then
            GeezStyle((n \ 1000).ToString, out, 0)
            Dim r As String = ""
            GeezStyle((n Mod 1000).ToString, r, 0)
            out = If(n \ 1000 > 1, out, "") & "ሺ" & r
            Return
        End If
        Dim hi As Long = n \ 100, lo As Long = n Mod 100
        If hi > 0 Then out = If(hi > 1, Additive(hi.ToString, tbl), "") & "፻"
        If lo > 0 Then out &= Additive(lo.ToString, tbl)
    End Sub

    Public Sub AbjadStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        ' RBIndex(0): 5 and 10 as ه ي or ﻫ ی; (1): 20 as ك ک گ; (2): 2, 3, 7 as ب ج ز or پ چ ژ; (3): the eastern
        ' order (60 س, 90 ص, 300 ش, 800 ض, 900 ظ, 1000 غ) or the western (ص ض س ظ غ ش).
        Dim w As Boolean = RBIndex(3) = 1
        Dim k As String = If(w, "ش", "غ")
        Dim u As String = "ا " & Pick(RBIndex(2), "ب پ") & " " & Pick(RBIndex(2), "ج چ") & " د " & Pick(RBIndex(0), "ه ﻫ") & " و " & Pick(RBIndex(2), "ز ژ") & " ح ط"
        out = Additive(s, Sets(u, Pick(RBIndex(0), "ي ی") & " " & Pick(RBIndex(1), "ك ک گ") & " ل م ن " & If(w, "ص ع ف ض", "س ع ف ص"), If(w, "ق ر س ت ث خ ذ ظ غ", "ق ر ش ت ث خ ذ ض ظ"),
                               k & " " & String.Join(" ", u.Split(" "c).Skip(1).Select(Function(x) x & k))))
    End Sub

    ''' <summary>
    ''' One sign a digit, from the sign of 1 of its place: RBIndex(0) 0 hieratic gaiji (U+E100, 16 a place),
    ''' 2 demotic gaiji (U+E180, 16 a place), 3 Meroitic gaiji (U+E1E0, 9 a place), 4 Meroitic cursive
    ''' (U+109C0, 9 a place). RBIndex(1) 0 (←) gives the units first, 1 (→) the highest place first.
    ''' </summary>
    Public Sub EgyptiansStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        If RBIndex(0) = 1 Then
            out = Repeat(s, {Utf(&H133FA), Utf(&H13386), Utf(&H13362), Utf(&H131BC), Utf(&H130AD), Utf(&H13190), Utf(&H13068)})
            Return
        End If
        Dim b As Integer = {&HE100, 0, &HE180, &HE1E0, &H109C0}(Math.Min(RBIndex(0), 4))
        Dim stp As Integer = If(RBIndex(0) >= 3, 9, 16)
        Dim n As String = s.TrimStart("0"c)
        out = ""
        For p As Integer = 0 To n.Length - 1
            Dim d As Integer = AscW(n(n.Length - 1 - p)) - 48
            If d > 0 Then out = If(RBIndex(1) = 1, Utf(b + stp * p + d - 1) & out, out & Utf(b + stp * p + d - 1))
        Next
    End Sub

    ''' <summary>
    ''' RBIndex(0): the sign of 1 (𓏺 𓐄 𓃉); RBIndex(1): the sign of 100,000 (𓆐 𓆏); RBIndex(2) 0: right to left; RBIndex(4) 1 (set Ｂ): the
    ''' gaiji of each sign at U+E000 plus its place in the hieroglyph block.
    ''' </summary>
    Public Sub HieroglyphStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer)
        ' The signs of 1, 10 … 1,000,000; RBIndex(0) and (1) pick those of 1 and 100,000. RBIndex(4): Ｃ takes the
        ' vendor gaiji of plane 15 for 100,000 and Ｄ those its buttons show (1, 10, 100, 10,000, 100,000).
        Dim cps() As Integer = {{&H133FA, &H13404, &H130C9}(Math.Min(RBIndex(0), 2)), &H13386, &H13362, &H131BC, &H130AD, If(RBIndex(1) = 1, &H1318F, &H13190), &H13068}
        If RBIndex(4) = 2 Then cps(5) = If(RBIndex(1) = 1, &HF4156, &HF413B)
        If RBIndex(4) = 3 Then cps = {{&HF4C66, &HF4C70, &HF4C79}(Math.Min(RBIndex(0), 2)), &HF4A6C, &HF4A3E, &H131BC, &HF3734, If(RBIndex(1) = 1, &HF3EB3, &HF3E90), &H13068}
        Dim signs() As String = cps.Select(Function(c) If(RBIndex(4) = 1, ChrW(c - &H13000 + &HE000).ToString, Utf(c))).ToArray()
        Dim n As String = s.TrimStart("0"c)
        ' The places from the highest.
        Dim parts As List(Of String) = Enumerable.Range(0, n.Length).Select(Function(i) Times(signs(Math.Min(n.Length - 1 - i, signs.Length - 1)), CInt(Val(n(i))))).ToList()
        ' RBIndex(2): 0 (←) from the units, the highest on the right; 2 and 3 (↓) one place a line; 1 (↲) and
        ' 4 (↳) the same, with the tens and units in one line, the units on the left or the right; 5 (→).
        Select Case RBIndex(2)
            Case 0
                parts.Reverse()
            Case 1, 4
                If parts.Count >= 2 Then
                    Dim L As Integer = parts.Count
                    parts(L - 2) = If(RBIndex(2) = 4, parts(L - 2) & parts(L - 1), parts(L - 1) & parts(L - 2))
                    parts.RemoveAt(L - 1)
                End If
        End Select
        out = String.Join(If(RBIndex(2) >= 1 And RBIndex(2) <= 4, vbCrLf, ""), parts.Where(Function(x) x <> ""))
    End Sub

    Public Sub AegeanStyle(ByVal s As String, ByRef out As String)
        out = Additive(s, Sets(Run9(&H10107), Run9(&H10110), Run9(&H10119), Run9(&H10122)))
    End Sub

    Public Sub OldPercianStyle(ByVal s As String, ByRef out As String)
        ' 𐏑 1, 𐏒 2, 𐏓 10, 𐏔 20, 𐏕 100
        ' The count of hundreds is written as the lower numbers are, before 𐏕.
        Dim n As Integer = CInt(Val(s))
        Dim low = Function(x As Integer) Times(Utf(&H103D4), x \ 20) & If((x Mod 20) >= 10, Utf(&H103D3), "") &
                                         Times(Utf(&H103D2), (x Mod 10) \ 2) & If(x Mod 2 = 1, Utf(&H103D1), "")
        out = If(n >= 100, If(n \ 100 > 1, low(n \ 100), "") & Utf(&H103D5), "") & low(n Mod 100)
    End Sub

    Public Sub BrahmisStyle(ByVal s As String, ByRef out As String, ByVal RBstyles() As Integer)
        ' RBstyles(0): Brahmi numbers, Brahmi digits, Sinhala archaic numbers, Sinhala Lith digits.
        Select Case RBstyles(0)
            Case 1 : out = Digits(s, &H11066)
            Case 3 : out = Digits(s, &HDE6)
            Case Else : out = IndicNumbers(CLng(Val(s)), If(RBstyles(0) = 2, &H111E1, &H11052))
        End Select
    End Sub

    ''' <summary>Numbers from one at u: 1-9, 10-90, then 100 and 1000, each followed by its multiplier past one.</summary>
    Private Shared Function IndicNumbers(ByVal n As Long, ByVal u As Integer) As String
        Dim lo As Long = n Mod 100, h As Long = (n \ 100) Mod 10
        Dim out As String = If(n >= 1000, Utf(u + 19) & If(n \ 1000 > 1, IndicNumbers(n \ 1000, u), ""), "") & If(h > 0, Utf(u + 18) & If(h > 1, Utf(u + CInt(h) - 1), ""), "")
        Return out & If(lo >= 10, Utf(u + 8 + CInt(lo \ 10)), "") & If(lo Mod 10 > 0, Utf(u + CInt(lo Mod 10) - 1), "")
    End Function

    Private Shared Function Digits(ByVal s As String, ByVal zero As Integer) As String
        Dim out As String = ""
        For Each c As Char In s
            out &= If(Char.IsDigit(c), Utf(zero + AscW(c) - 48), c.ToString)
        Next
        Return out
    End Function

    ''' <summary>
    ''' Japanese braille digits after the number sign ⠼. RBIndex(0): a negative number starts with the word
    ''' マイナス (0, 文字) or the minus sign ⠤ (1, 記号). RBIndex(1): the number in groups of four with the
    ''' braille of 万, 億… from the user's table (BrailleManJP), each group after its own number sign, its
    ''' leading zeros and the empty groups left out (0, 万・短縮) or every group below the first written with
    ''' its four digits (1, 万・全長); the 位取り点 ⠄ every three digits from the units (2); or the digits alone (3).
    ''' </summary>
    Public Sub BrailleStyle(ByVal s As String, ByRef out As String, ByVal RBIndex() As Integer, ByVal flg As Boolean)
        Dim cells As String = "⠚⠁⠃⠉⠙⠑⠋⠛⠓⠊"
        Dim n As String = String.Concat(s.Where(Function(c) Char.IsDigit(c))).TrimStart("0"c)
        If n = "" Then n = "0"
        Dim br = Function(d As String) String.Concat(d.Select(Function(c) cells(AscW(c) - 48)))
        out = ""
        If RBIndex(1) = 2 Then
            For i As Integer = 0 To n.Length - 1
                out &= If(i > 0 AndAlso (n.Length - i) Mod 3 = 0, "⠄", "") & cells(AscW(n(i)) - 48)
            Next
            out = "⠼" & out
        ElseIf RBIndex(1) = 3 OrElse n.Length <= 4 Then
            out = "⠼" & br(n)
        Else
            For e As Integer = ((n.Length - 1) \ 4) * 4 To 0 Step -4
                Dim g As String = n.Substring(Math.Max(0, n.Length - e - 4), Math.Min(4, n.Length - e))
                If RBIndex(1) = 0 Then g = g.TrimStart("0"c)
                If g.Trim("0"c) = "" Then Continue For
                Dim unit As String = ""
                For Each r As String() In BrailleManJP
                    If e > 0 AndAlso r.Length > 5 AndAlso r(1) = e.ToString Then unit = r(5)
                Next
                out &= "⠼" & br(g) & unit
            Next
        End If
        If s.StartsWith("-") Then out = If(RBIndex(0) = 1, "⠤", "⠵⠃⠅⠹") & out
    End Sub

    Public Sub CuneiformStyle(ByVal s As String, ByRef out As String, ByVal CuneiOPT() As Integer, ByVal fontName As String)
        ' Sexagesimal: each place is its tens sign (𒌋 𒎙 𒌍 𒐏 𒐐) and its ones sign from the table that
        ' CuneiOPT(0) chooses; an empty place is a space.
        Dim ones() As String = {"𒁹 𒈫 𒐈 𒐉 𒐊 𒐋 𒑃 𒐍 𒐎", "𒁹 𒈫 𒐈 𒐼 𒐊 𒐋 𒑂 𒑄 𒑆", "𒁹 𒈫 𒐈 𒑖 𒐊 𒐋 𒐌 𒐍 𒑉",
                                "𒀸 𒐀 𒐁 𒐂 𒐃 𒐄 𒐅 𒐆 𒐇", "𒀸 𒋰 𒐻 𒐂 𒐃 𒐄 𒐅 𒐆 𒐇", "𒀸 𒋰 𒐺 𒐽 𒄿 𒑀 𒑁 𒑅 𒑇"}
        Dim one() As String = ones(Math.Max(0, Math.Min(CuneiOPT(0), 5))).Split(" "c)
        Dim tens() As String = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐"}
        Dim n As Long = CLng(Val(s))
        out = ""
        Do
            Dim d As Integer = CInt(n Mod 60)
            Dim pl As String = tens(d \ 10) & If(d Mod 10 > 0, one(d Mod 10 - 1), "")
            out = If(pl = "", " ", pl) & out
            n \= 60
        Loop While n > 0
    End Sub

    Public Sub RumiStyle(ByVal s As String, ByRef out As String, ByVal RumiOPT() As Integer)
        Dim n As Long = CLng(Val(s))
        Dim tbl = Sets(Run9(&H10E60), Run9(&H10E69), Run9(&H10E72))
        ' The thousands are their digits, underlined, the millions twice: RumiOPT(0) 1 has the tooltip draw the lines
        ' (Rumi1000 and Rumi1000000: the length of the text outside each line), 0 sets the combining
        ' low lines. RumiOPT(1) 1 writes right to left.
        Dim hm As String = If(n >= 1000000, Additive((n \ 1000000).ToString, tbl), "")
        Dim hk As String = If(n >= 1000, Additive((n \ 1000 Mod 1000).ToString, tbl), "")
        If RumiOPT(0) = 0 Then hm = LetterMarks(hm, "̳", False) : hk = LetterMarks(hk, "̲", False)
        Dim t As New Globalization.StringInfo(hm & hk & Additive((n Mod 1000).ToString, tbl))
        out = ""
        For i As Integer = 0 To t.LengthInTextElements - 1
            out = If(RumiOPT(1) = 1, t.SubstringByTextElements(i, 1) & out, out & t.SubstringByTextElements(i, 1))
        Next
        RumiZERO = 0 : RumiLENG = -2 : Rumi1000 = -2 : Rumi1000000 = -2 : RumiRtoL = RumiOPT(1)
        If RumiOPT(0) = 1 And n >= 1000 Then RumiLENG = out.Length : Rumi1000 = out.Length - hm.Length - hk.Length
        If RumiOPT(0) = 1 And n >= 1000000 Then Rumi1000000 = out.Length - hm.Length
    End Sub

    ''' <summary>
    ''' Lvs(0) is the script (Phoenician, Imperial Aramaic, Inscriptional Parthian, Inscriptional Pahlavi,
    ''' Psalter Pahlavi, Kharoshthi, Palmyrene, Nabataean, Hatran, Manichaean), Lvs(4) the cruciform
    ''' Nabataean four. The signs add up from the largest; a sign of 100 or more follows its multiplier.
    ''' The signs are given from the units up, as the right-to-left script reads in a left-to-right line.
    ''' </summary>
    Public Sub LevantinesStyle(ByVal s As String, ByRef out As String, ByVal Lvs() As Integer)
        Dim signs() As String = {"𐤖 𐤚 𐤛 𐤗 𐤘 𐤙", "𐡘 𐡙 𐡚 𐡛 𐡜 𐡝 𐡞 𐡟", "𐭘 𐭙 𐭚 𐭛 𐭜 𐭝 𐭞 𐭟", "𐭸 𐭹 𐭺 𐭻 𐭼 𐭽 𐭾 𐭿", "𐮩 𐮪 𐮫 𐮬 𐮭 𐮮 𐮯",
                                 "𐩀 𐩁 𐩂 𐩃 𐩄 𐩅 𐩆 𐩇", "𐡹 𐡺 𐡻 𐡼 𐡽 𐡾 𐡿", If(Lvs(4) = 1, "𐢧 𐢨 𐢩 𐢫 𐢬 𐢭 𐢮 𐢯", "𐢧 𐢨 𐢩 𐢪 𐢬 𐢭 𐢮 𐢯"), "𐣻 𐣼 𐣽 𐣾 𐣿", "𐫫 𐫬 𐫭 𐫮 𐫯"}
        Dim values() As String = {"1 2 3 10 20 100", "1 2 3 10 20 100 1000 10000", "1 2 3 4 10 20 100 1000", "1 2 3 4 10 20 100 1000", "1 2 3 4 10 20 100",
                                  "1 2 3 4 10 20 100 1000", "1 2 3 4 5 10 20", "1 2 3 4 5 10 20 100", "1 5 10 20 100", "1 5 10 20 100"}
        Dim k As Integer = Math.Max(0, Math.Min(Lvs(0), 9))
        Dim sg() As String = signs(k).Split(" "c)
        Dim vl() As Long = values(k).Split(" "c).Select(Function(v) CLng(v)).ToArray()
        Dim lst As New List(Of String)
        LevantineAdd(CLng(Val(s)), sg, vl, lst)
        lst.Reverse()
        out = String.Concat(lst)
    End Sub

    Private Shared Sub LevantineAdd(ByVal n As Long, ByVal sg() As String, ByVal vl() As Long, ByVal lst As List(Of String))
        For i As Integer = vl.Length - 1 To 0 Step -1
            Dim c As Long = n \ vl(i)
            n -= c * vl(i)
            If c > 0 And vl(i) >= 100 Then
                LevantineAdd(c, sg, vl, lst) : lst.Add(sg(i))
            ElseIf c > 0 Then
                lst.AddRange(Enumerable.Repeat(sg(i), CInt(c)))
            End If
        Next
    End Sub

    Public Sub OldArabiansStyle(ByVal s As String, ByRef out As String, ByVal RBstyles() As Integer)
        ' RBstyles(5) 0: Old South Arabian, 1 𐩽, 5 𐩭, 10 𐩲, 50 𐩾, 100 𐩣, 1000 𐩱; RBstyles(3) writes 10,000 as
        ' 𐩲𐩱 (1) or as ten 𐩱. RBstyles(5) 1: Old North Arabian, 1 𐪝, 10 𐪞, 20 𐪟 (RBstyles(4): the gaiji signs).
        Dim n As Integer = CInt(Val(s))
        If RBstyles(5) = 1 Then
            Dim g() As String = If(RBstyles(4) = 1, {ChrW(&HE310), ChrW(&HE311), ChrW(&HE312)}, {Utf(&H10A9D), Utf(&H10A9E), Utf(&H10A9F)})
            out = Times(g(2), n \ 20) & Times(g(1), (n Mod 20) \ 10) & Times(g(0), n Mod 10)
            Return
        End If
        out = Times(If(RBstyles(3) = 1, Utf(&H10A72) & Utf(&H10A71), Times(Utf(&H10A71), 10)), n \ 10000) & Times(Utf(&H10A71), (n Mod 10000) \ 1000) & Times(Utf(&H10A63), (n Mod 1000) \ 100)
        n = n Mod 100
        out &= Times(Utf(&H10A7E), n \ 50) & Times(Utf(&H10A72), (n Mod 50) \ 10) & Times(Utf(&H10A6D), (n Mod 10) \ 5) & Times(Utf(&H10A7D), n Mod 5)
    End Sub

    ''' <summary>
    ''' Each pair of digits is one syllable: a consonant gives the value (क-म 1-25, य-ह 30-100), the vowel the
    ''' power of hundred; [37] is य्छ ([30]+[7]). Arys(2) 1 writes [11] to [25] with two letters; Arys(3) 1 leaves out the virama; Arys(4) orders the
    ''' syllables [AB-CD-EF], [BA-DC-FE] (the letters of each turned round), [EF-CD-AB] or [FE-DC-BA].
    ''' </summary>
    Public Sub AryabhataStyle(ByVal s As String, ByRef out As String, ByVal Arys() As Integer)
        Dim vargas() As String = "क ख ग घ ङ च छ ज झ ञ ट ठ ड ढ ण त थ द ध न प फ ब भ म".Split(" "c)
        Dim avargas() As String = "य र ल व श ष स ह".Split(" "c)
        Dim vowels() As String = {"", "ि", "ु", "ृ", "ॢ", "े", "ै", "ो", "ौ"}
        Dim n As Long = CLng(Val(s))
        Dim syl As New List(Of String)
        Dim p As Integer = 0
        Do While n > 0 And p < vowels.Length
            Dim two As Integer = CInt(n Mod 100)
            Dim t As Integer = two \ 10, u As Integer = two Mod 10
            Dim c() As String = {}
            ' Arys(2) 1 writes 11 to 25 (but 20) as 26 to 99 are written, [11] = [10] + [1].
            If two = 0 AndAlso (n \ 100) Mod 100 = 1 AndAlso (Arys(1) = 0 OrElse p = vowels.Length - 1) Then
                ' Arys(1) 0 writes [100] with the last consonant, ह, in its own place; 1 carries it to the next
                ' (कि), but for 10 to the 18th, which has no next place.
                c = {"ह"} : n -= 100
            ElseIf two = 37 And Arys(0) = 1 Then
                ' Arys(0) 1: [37] as [21] + [16], as Aryabhata's sine table has it.
                c = {vargas(20), vargas(15)}
            ElseIf two >= 1 And two <= 25 And Not (Arys(2) = 1 And two > 10 And u > 0) Then
                c = {vargas(two - 1)}
            ElseIf two > 10 Then
                c = {If(t >= 3, avargas(t - 3), vargas(t * 10 - 1)), If(u > 0, vargas(u - 1), Nothing)}.Where(Function(x) x IsNot Nothing).ToArray()
            End If
            If Arys(4) Mod 2 = 1 Then Array.Reverse(c)
            If c.Length > 0 Then syl.Insert(0, String.Join(If(Arys(3) = 1, "", "्"), c) & vowels(p))
            n \= 100 : p += 1
        Loop
        If Arys(4) >= 2 Then syl.Reverse()
        out = String.Join("", syl)
    End Sub

    ''' <summary>
    ''' Script index of ComboKatapaya: the Indic block whose letters write the kaṭapayādi rows.
    ''' Rows 0 to 3 are the ka, ṭa, pa and ya groups (digits 1 to 9), row 4 the 24 letters for 0 (RBkp00 to
    ''' RBkp0t: ña, na, ṟa, ḻa and the vowels; æ and ǣ have no letter here), row 5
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
        KPYDi(4) = L({&H1E, &H28, &H31, &H34, &H5, &H6, &H7, &H8, &H9, &HA, &HE, &HF, &H12, &H13, &H10, &H14, -1, -1, &H2, &H3, &HB, &H60, &HC, &H61})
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
        ' The digits are read from the units upwards (kpds(31) 1, "←") or from the highest. As the letters
        ' LBkt show, kpds(21..30) set a consonant and virama before the letter of digit 1..9 and 0, and
        ' kpds(11..20) the vowel sign after it.
        For k As Integer = 0 To s.Length - 1
            Dim d As Integer = AscW(s(If(kpds(31) = 1, s.Length - 1 - k, k))) - 48
            Dim c As String
            If d = 0 Then
                c = KPYDi(4)(Math.Min(kpds(10), 23))
            Else
                c = KPYDi(Math.Min(kpds(d), 3))(d - 1)
                If c = "" Then c = KPYDi(0)(d - 1)
            End If
            Dim vw As Integer = kpds(If(d = 0, 20, 10 + d))
            Dim cn As Integer = kpds(If(d = 0, 30, 20 + d))
            out &= If(cn > 0 And cn < KPYDi(6).Length, KPYDi(6)(cn) & KPYDi(7)(0), "") & c & If(vw > 0 And vw < KPYDi(5).Length, KPYDi(5)(vw), "")
        Next
    End Sub

    ''' <summary>
    ''' The characters of Dialog2's kanji options, one row per RBkn group in the order of its radio
    ''' buttons: digits 0-9, 十百千, the large units 万…大数 (13-31), 20/30/40 (32-34), 200 (35),
    ''' 2000 (36), the small units 分…涅槃寂静 (37-60) and 50/60/70/80/90 (61-65).
    ''' </summary>
    Private Shared ReadOnly KNJ()() As String = Sets(
        "0 〇 零 零 零 洞 〇 영 공 령 𥘶 空 環", "1 一 壱 壹 弌 壹 壹 幺 么 〡 일 𠬠 蜀 𠤪", "2 二 弐 貮 弍 貳 貳 贰 兩 两 〢 이 𠄩 雙 㒃 𢎐", "3 三 参 參 弎 參 叁 叄 〣 삼 𠀧 仨 𠫽 𠬙 𢦘 𣬛",
        "4 四 肆 䦉 刀 肆 肆 亖 〤 사 𦊚 𠁤 𠃢 𦉭", "5 五 伍 伍 伍 〥 오 𠄼 𠄻 㠪 㐅 𠄡", "6 六 陸 陸 陆 〦 육 유 뉴 𦒹 𠫪", "7 七 漆 柒 質 漆 柒 柒 拐 〧 칠 𦉱 㭍 𠀁", "8 八 捌 捌 捌 杯 〨 팔 파 𠔭",
        "9 九 玖 玖 玖 勾 鉤 〩 구 𠃩 廾", "十 拾 什 拾 拾 呀 〸 십 시 𨒒 𨔿", "百 陌 佰 佰 佰 百 백 𤾓", "千 阡 仟 仟 仟 千 천 𠦳", "万 萬 萬 萬 萬 만 팔", "億 亿 억 万万 億 億 亿", "兆 万亿 조 兆 𡊥",
        "京 經 経 经 亿亿 경 万万亿", "垓 陔 該 顺 万亿亿 해 姟 嫁", "𥝱 杼 秭 柹 𥞑 𥞗 亿亿亿 자 秭", "穣 穰 壌 壤 万亿亿亿 양", "溝 冓 講 沟 亿亿亿亿 구", "澗 㵎 門 涧 万亿亿亿亿 간", "正 亿亿亿亿亿 정",
        "載 载 万亿亿亿亿亿 재", "極 极 亿亿亿亿亿亿 극", "恒河沙 恆河沙 恆河砂 万亿亿亿亿亿亿 항하사", "阿僧祇 阿僧祗 阿僧衹 阿僧袛 阿僧秖 阿憎祇 阿曾祇 阿僧只 亿亿亿亿亿亿亿 아승기", "那由他 那由多 那田他 那山他 万亿亿亿亿亿亿亿 나유타",
        "不可思議 不可思议 亿亿亿亿亿亿亿亿 불가사의", "無量大数 無量数 無量大數 無量數 无量大数 无量数 万亿亿亿亿亿亿亿亿 무량대수 무량수", "無量 无量 万亿亿亿亿亿亿亿亿 무량", "大数 大數 亿亿亿亿亿亿亿亿亿 대수", "- 廿 卄 念 念 〹 입 廾",
        "- 卅 丗 〺 삽 𠦃", "- 卌 십 𠦌 𠦜", "- 皕 兩 两", "- 兩 两", "分 분 푼", "厘 釐 리 氂", "毛 毫 모 호", "糸 絲 丝 사", "忽 홀", "微 미", "繊 纖 纤 섬", "沙 사", "塵 尘 진", "埃 애",
        "渺 묘", "漠 막", "模糊 모호", "逡巡 준순", "須臾 须臾 수유", "瞬息 순식", "弾指 彈指 弹指 탄지", "刹那 剎那 찰나", "六徳 六德 육덕", "虚空 虛空 空虚 空虛 허공 공허", "清浄 淸淨 清净 청정 淸靜 清静",
        "阿頼耶 阿赖耶 아뢰야", "阿摩羅 阿摩罗 菴摩羅 아마라", "涅槃寂静 涅槃寂靜 열반적정", "- 圩 圩", "- 圓 圆", "- 進 进", "- 枯 枯", "- 樺 桦")
    ''' <summary>The decimal points RBkd0-8; RBkd9x is the user's unit, exKJD.</summary>
    Private Shared ReadOnly KNJdp() As String = {"・", ".", "点", "點", "점", "円", "圓", "元", "원"}

    ''' <summary>
    ''' Kanji numerals for kanji culture n with the options of that sphere: the style iRBky, the characters chosen in
    ''' iRBkn, the grouping iRBkc (千進 with 、, 万進, 万進 up to 極 then 万万進, 万万進), the decimal
    ''' point iRBkd and the check boxes jCBkc (CBkc0, 1, … in Dialog2's CBkc order, "1" when on).
    ''' </summary>
    Public Sub KanjiBunkaKen(ByVal n As Integer, ByVal s As String, ByRef out As String, ByVal sw As Boolean,
                             ByVal iRBky() As Integer, ByVal iRBkc() As Integer, ByVal iRBkd() As Integer,
                             ByVal jCBkc()() As String, ByVal iRBkn()() As Integer)
        Dim opt = Function(k As Integer) jCBkc IsNot Nothing AndAlso jCBkc(k) IsNot Nothing AndAlso jCBkc(k)(n) = "1"
        Dim ch = Function(g As Integer) KNJ(g)(iRBkn(g)(n))
        Dim minus As Boolean = s.StartsWith("-")
        Dim p() As String = s.TrimStart("-"c).Split("."c)
        Dim ip As String = p(0).TrimStart("0"c)
        Dim fp As String = If(p.Length > 1, p(1), "")
        Dim L As Integer = ip.Length
        Dim d = Function(q As Integer) If(q < L, AscW(ip(L - 1 - q)) - 48, 0)
        Dim nz = Function(a As Integer, b As Integer) Enumerable.Range(a, Math.Max(0, b - a)).Any(Function(x) d(x) > 0)

        ' The units above 千 by exponent, with the count of digits each one governs: 、 every three
        ' digits, or 万, 億, 兆… every four up to top and from there one every eight from base with 万
        ' between them. 無量大数 splits into 無量 and 大数 with CBkc7.
        Dim big As New List(Of String)
        For g As Integer = 13 To 31 : big.Add(ch(g)) : Next
        If opt(7) Then big.RemoveAt(16) Else big.RemoveRange(17, 2)
        Dim mode As Integer = iRBkc(n)
        Dim top As Integer = {0, Integer.MaxValue, 48, 4}(mode), base As Integer = If(mode = 3, 0, 48)
        Dim unit As New Dictionary(Of Integer, String), span As New Dictionary(Of Integer, Integer)
        For e As Integer = 1 To L - 1
            Dim k As Integer
            If mode = 0 Then
                If e Mod 3 = 0 Then unit(e) = "、" : span(e) = 3
            ElseIf e Mod 4 = 0 Then
                If e <= top Then
                    k = e \ 4 - 1 : span(e) = 4
                ElseIf (e - base) Mod 8 = 0 Then
                    k = top \ 4 - 1 + (e - base) \ 8 : span(e) = 8
                Else
                    k = 0 : span(e) = 4
                End If
                unit(e) = If(k < big.Count, big(k), "")
            End If
        Next
        Dim seg = Function(q As Integer) unit.Keys.Where(Function(x) x <= q).DefaultIfEmpty(0).Max()
        span(0) = If(unit.Count > 0, unit.Keys.Min, L)

        Dim w As String = "", zero As Boolean = False
        Dim tens() As Integer = {32, 33, 34, 61, 62, 63, 64, 65}
        For q As Integer = L - 1 To 0 Step -1
            Dim dq As Integer = d(q), e0 As Integer = seg(q), sm As Integer = q - e0
            Dim sp As Integer = span(e0)
            If Not opt(0) Then
                w &= ch(dq)
            ElseIf Not opt(2) Then
                ' Digits only, the 命数 marking each group (CBkc0 without CBkc2).
                If mode = 0 OrElse nz(e0, e0 + sp) Then
                    If Not (dq = 1 AndAlso sm = 0 AndAlso e0 > 0 AndAlso mode > 0 AndAlso Not opt(5) AndAlso Not nz(q + 1, e0 + sp)) Then w &= ch(dq)
                End If
            ElseIf dq = 0 Then
                If w <> "" Then zero = True
                If mode = 0 AndAlso sm = 0 AndAlso Not nz(e0, e0 + sp) Then w &= ch(0) : zero = False
            Else
                ' CBkc4 writes a run of zeros between digits once.
                If zero AndAlso opt(4) Then w &= ch(0)
                zero = False
                Dim u As String = If(sm = 0, "", ch(9 + sm))
                ' CBkc4 also drops the last small unit, [1,100]→[千一].
                If opt(4) AndAlso sm > 0 AndAlso e0 = 0 AndAlso Not nz(0, q) AndAlso d(q + 1) > 0 AndAlso q + 1 < span(0) Then u = ""
                Dim one As Boolean
                If sm = 0 Then
                    one = e0 = 0 OrElse mode = 0 OrElse opt(5) OrElse nz(q + 1, e0 + sp)
                Else
                    one = opt(3) OrElse (opt(17) AndAlso (sm > 1 OrElse w <> "")) OrElse (sm = 3 AndAlso opt(26))
                    If sm = 3 AndAlso q < 4 AndAlso opt(44) Then one = False
                End If
                Dim t As String = If(dq = 1 AndAlso Not one, "", ch(dq)) & u
                If sm = 1 AndAlso dq > 1 AndAlso iRBkn(tens(dq - 2))(n) > 0 Then t = ch(tens(dq - 2))
                If sm = 2 AndAlso dq = 2 AndAlso iRBkn(35)(n) > 0 Then t = If(iRBkn(35)(n) = 1, ch(35), ch(35) & u)
                If sm = 3 AndAlso dq = 2 AndAlso iRBkn(36)(n) > 0 Then t = ch(36) & u
                w &= t
            End If
            If opt(0) AndAlso sm = 0 AndAlso e0 > 0 AndAlso (mode = 0 OrElse nz(e0, e0 + sp)) Then w &= unit(e0) : zero = False
        Next
        If w = "" Then w = ch(0)

        ' The fraction: digit by digit, or with the small units (CBkc1), with 割, 角, 毛, 毫, 毫仙, 毫先
        ' or 毫樞 put before them, or the first two places as one number of 銭, 錢 or 전 (CBkcW, Y, Z).
        Dim f As String = ""
        ' The style 通貨 (iRBky 0) writes the fraction of a currency point, 円 圓 元 or 원, in its
        ' smaller money, 銭 錢 角 or 전.
        Dim cur As Integer = If(iRBky IsNot Nothing AndAlso iRBky(n) = 0 AndAlso iRBkd(n) >= 5 AndAlso iRBkd(n) <= 8, {7, 8, 1, 9}(iRBkd(n) - 5), -1)
        If fp.TrimEnd("0"c) = "5" AndAlso opt(31) Then
            f = "半"
        ElseIf opt(1) OrElse cur >= 0 Then
            Dim su As New List(Of String)
            For g As Integer = 37 To 60
                If (g = 56 AndAlso opt(10)) OrElse (g = 57 AndAlso opt(11)) Then su.AddRange(ch(g).Select(Function(c) c.ToString)) Else su.Add(ch(g))
            Next
            Dim ins() As Integer = {8, 9, 27, 37, 29, 30, 28, 33, 34, 35}
            Dim insT() As String = {"割", "角", "毛", "毫", "毫 仙", "毫 先", "毫 樞", "銭", "錢", "전"}
            Dim k0 As Integer = 0
            For i As Integer = 0 To ins.Length - 1
                If Not opt(ins(i)) AndAlso i <> cur Then Continue For
                su.InsertRange(0, insT(i).Split(" "c))
                If i < 7 Then Exit For
                Dim v As Integer = CInt(fp.PadRight(2, "0"c).Substring(0, 2)), t As String = ""
                If v > 0 Then
                    KanjiBunkaKen(n, v.ToString, t, sw, Nothing, iRBkc, iRBkd, jCBkc, iRBkn)
                    f = If(v < 10 AndAlso Not opt(36), ch(0), "") & t & su(0)
                End If
                k0 = 2
                Exit For
            Next
            For k As Integer = k0 To Math.Min(fp.Length, su.Count) - 1
                If fp(k) <> "0"c Then f &= ch(AscW(fp(k)) - 48) & su(k)
            Next
        Else
            For Each c As Char In fp : f &= ch(AscW(c) - 48) : Next
        End If
        Dim point As String = If(iRBkd(n) < 9, KNJdp(iRBkd(n)), exKJD(n))
        out = w
        If f <> "" Then out = If(L = 0 AndAlso opt(32), "", w & point) & f
        ' The style 単位 (iRBky 2) always writes the point, or the unit chosen for it, after the number; 通貨 its currency.
        If f = "" AndAlso iRBky IsNot Nothing AndAlso (iRBky(n) = 2 OrElse cur >= 0) Then out = w & point
        If minus Then out = "マイナス" & out
    End Sub

    ''' <summary>
    ''' The 66 digit sets of Dialog2's RBxL list (0 to 9 each): Unicode decimal digits where the
    ''' script has them, and the listed kanji, Suzhou, Hangul and Chu Nom forms. With bb "1" (特定外字,
    ''' Dialog2.CheckBoxGaiji) the ten sets that TokuteiGaijiProc lists take the program's own
    ''' private-use (gaiji) digits instead.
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
        If bb <> "1" Then Exit Sub
        Dim rows() As Integer = {50, 57, 58, 59, 60, 61, 62, 63, 64, 65}
        Dim gaiji() As Integer = {&HE0B0, &HE360, &HE380, &HE370, &HE350, &HE3B0, &HE3C0, &HE390, &HE3D0, &HE470}
        For i As Integer = 0 To rows.Length - 1
            For d As Integer = 0 To 9 : SC(rows(i))(d) = ChrW(gaiji(i) + d) : Next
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
