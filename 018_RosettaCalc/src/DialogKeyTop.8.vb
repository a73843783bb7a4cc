' Fills a caller-supplied jagged string array with 100 rows of digit glyphs, one row per numeral
' style. Row r, column d holds the text for decimal digit d (0 to 9) in style r, so a digit's text
' is found with the two-step index TBL(style)(digit). Every row is built with exactly ten entries
' in digit order, and no row depends on another. The partial class adds only this table builder:
' it reads no form state and changes nothing but the array's elements, so it can run whenever the
' array exists.
Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TBL must be non-Nothing with an upper bound of at least 99, or the first out-of-range
    ''' assignment throws. Each row present is replaced by a fresh array rather than edited, and
    ''' rows past 99 are left as they were. Only elements are written, never TBL itself, so the
    ''' caller's array receives every row whether or not ByRef is kept.
    ''' </summary>
    Private Sub KisuuhouDigits(ByRef TBL As String()())
        ' New String(9) gives indices 0 to 9, which matches the ten initializers; Visual Basic
        ' rejects a count mismatch at compile time. An empty string at index 0, as here, marks a
        ' style with no glyph of its own for zero.
        TBL(0) = New String(9) {"", "Ⅰ", "Ⅱ", "Ⅲ", "Ⅳ", "Ⅴ", "Ⅵ", "Ⅶ", "Ⅷ", "Ⅸ"}
        TBL(1) = New String(9) {"", "ⅰ", "ⅱ", "ⅲ", "ⅳ", "ⅴ", "ⅵ", "ⅶ", "ⅷ", "ⅸ"}
        ' Rows 2 and 3 differ only in the glyph for five, which heads digits 5 to 9 with units
        ' appended; for example, 7 is the five-glyph followed by ΙΙ.
        TBL(2) = New String(9) {"", "Ι", "ΙΙ", "ΙΙΙ", "ΙΙΙΙ", "Π", "ΠΙ", "ΠΙΙ", "ΠΙΙΙ", "ΠΙΙΙΙ"}
        TBL(3) = New String(9) {"", "Ι", "ΙΙ", "ΙΙΙ", "ΙΙΙΙ", "𐅃", "𐅃Ι", "𐅃ΙΙ", "𐅃ΙΙΙ", "𐅃ΙΙΙΙ"}
        TBL(4) = New String(9) {"", "Α", "Β", "Γ", "Δ", "Ε", "Ϛ", "Ζ", "Η", "Θ"}
        TBL(5) = New String(9) {"", "α", "β", "γ", "δ", "ε", "ϛ", "ζ", "η", "θ"}
        TBL(6) = New String(9) {"", "𐋡", "𐋢", "𐋣", "𐋤", "𐋥", "𐋦", "𐋧", "𐋨", "𐋩"}
        TBL(7) = New String(9) {"", "Ⲁ", "Ⲃ", "Ⲅ", "Ⲇ", "Ⲉ", "Ⲋ", "Ⲍ", "Ⲏ", "Ⲑ"}
        TBL(8) = New String(9) {"", "ⲁ", "ⲃ", "ⲅ", "ⲇ", "ⲉ", "ⲋ", "ⲍ", "ⲏ", "ⲑ"}
        TBL(9) = New String(9) {"", "𐌰", "𐌱", "𐌲", "𐌳", "𐌴", "𐌵", "𐌶", "𐌷", "𐌸"}
        TBL(10) = New String(9) {"", "Ⴀ", "Ⴁ", "Ⴂ", "Ⴃ", "Ⴄ", "Ⴅ", "Ⴆ", "Ⴡ", "Ⴇ"}
        TBL(11) = New String(9) {"", "ⴀ", "ⴁ", "ⴂ", "ⴃ", "ⴄ", "ⴅ", "ⴆ", "ⴡ", "ⴇ"}
        TBL(12) = New String(9) {"", "ა", "ბ", "გ", "დ", "ე", "ვ", "ზ", "ჱ", "თ"}
        TBL(13) = New String(9) {"", "Ա", "Բ", "Գ", "Դ", "Ե", "Զ", "Է", "Ը", "Թ"}
        TBL(14) = New String(9) {"", "ա", "բ", "գ", "դ", "ե", "զ", "է", "ը", "թ"}
        TBL(15) = New String(9) {"", "А", "В", "Г", "Д", "Є", "Ѕ", "З", "И", "Ѳ"}
        TBL(16) = New String(9) {"", "а", "в", "г", "д", "є", "ѕ", "з", "и", "ѳ"}
        TBL(17) = New String(9) {"", "፩", "፪", "፫", "፬", "፭", "፮", "፯", "፰", "፱"}
        TBL(18) = New String(9) {"", "א", "ב", "ג", "ד", "ה", "ו", "ז", "ח", "ט"}
        TBL(19) = New String(9) {"", "ا", "ب", "ج", "د", "ه", "و", "ز", "ح", "ط"}
        ' Matches row 19 everywhere except at digits 2, 3, 5 and 7.
        TBL(20) = New String(9) {"", "ا", "پ", "چ", "د", "ﻫ", "و", "ژ", "ح", "ط"}
        ' Unlike most rows, this one has a non-empty glyph at index 0.
        TBL(21) = New String(9) {"⠚", "⠁", "⠃", "⠉", "⠙", "⠑", "⠋", "⠛", "⠓", "⠊"}
        TBL(22) = New String(9) {"", "𓏺", "𓏻", "𓏼", "𓏽", "𓏾", "𓏿", "𓐀", "𓐁", "𓐂"} 'エジプト聖刻文字(Egyptian Hieroglyphs)
        TBL(23) = New String(9) {"", "𓐄", "𓐅", "𓐆", "𓐇", "𓐈", "𓐉", "𓐊", "𓐋", "𓐌"} 'エジプト聖刻文字(Egyptian Hieroglyphs)
        TBL(24) = New String(9) {"", "𓃉", "𓃊", "𓃋", "𓃌", "𓃍", "𓃎", "𓃏", "𓃐", "𓃑"} 'エジプト聖刻文字(Egyptian Hieroglyphs)
        TBL(25) = New String(9) {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒑃", "𒐍", "𒐎"} 'アッカド楔形文字(Akkadian Cuneiform)
        ' Matches row 25 except at digits 4, 7, 8 and 9.
        TBL(26) = New String(9) {"", "𒁹", "𒈫", "𒐈", "𒐼", "𒐊", "𒐋", "𒑂", "𒑄", "𒑆"} 'アッカド楔形文字(Akkadian Cuneiform)
        TBL(27) = New String(9) {"", "𒀸", "𒐀", "𒐁", "𒐂", "𒐃", "𒐄", "𒐅", "𒐆", "𒐇"} 'シュメール楔形文字(Sumero-Akkadian Cuneiform)
        ' Matches row 27 except at digits 2 and 3.
        TBL(28) = New String(9) {"", "𒀸", "𒋰", "𒐻", "𒐂", "𒐃", "𒐄", "𒐅", "𒐆", "𒐇"} 'シュメール楔形文字(Sumero-Akkadian Cuneiform)
        TBL(29) = New String(9) {"", "𐄇", "𐄈", "𐄉", "𐄊", "𐄋", "𐄌", "𐄍", "𐄎", "𐄏"}
        TBL(30) = New String(9) {"〇", "𝍩", "𝍪", "𝍫", "𝍬", "𝍭", "𝍮", "𝍯", "𝍰", "𝍱"}
        TBL(31) = New String(9) {"〇", "𝍠", "𝍡", "𝍢", "𝍣", "𝍤", "𝍥", "𝍦", "𝍧", "𝍨"}
        TBL(32) = New String(9) {"", "क", "ख", "ग", "घ", "ङ", "च", "छ", "ज", "झ"}
        TBL(33) = New String(9) {"௦", "௧", "௨", "௩", "௪", "௫", "௬", "௭", "௮", "௯"}
        TBL(34) = New String(9) {"൦", "൧", "൨", "൩", "൪", "൫", "൬", "൭", "൮", "൯"}
        TBL(35) = New String(9) {"⓪", "①", "②", "③", "④", "⑤", "⑥", "⑦", "⑧", "⑨"}
        TBL(36) = New String(9) {"⓿", "❶", "❷", "❸", "❹", "❺", "❻", "❼", "❽", "❾"}
        TBL(37) = New String(9) {"", "ひ", "ふ", "み", "よ", "い", "む", "な", "や", "こ"}
        ' Each ChrW with a hex code builds a one-Char string, so every entry here is a single
        ' character and how it looks depends on the font used to draw it.
        TBL(38) = New String(9) {ChrW(&HE0F0), ChrW(&HE0F1), ChrW(&HE0F2), ChrW(&HE0F3), ChrW(&HE0F4), ChrW(&HE0F5), ChrW(&HE0F6), ChrW(&HE0F7), ChrW(&HE0F8), ChrW(&HE0F9)}
        TBL(39) = New String(9) {"", "A", "B", "C", "D", "E", "F", "G", "H", "I"}
        TBL(40) = New String(9) {"", "a", "b", "c", "d", "e", "f", "g", "h", "i"}
        TBL(41) = New String(9) {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4), ChrW(&HE4A5), ChrW(&HE4A6), ChrW(&HE4A7), ChrW(&HE4A8)}
        TBL(42) = New String(9) {"", ChrW(&HE100), ChrW(&HE101), ChrW(&HE102), ChrW(&HE103), ChrW(&HE104), ChrW(&HE105), ChrW(&HE106), ChrW(&HE107), ChrW(&HE108)}
        TBL(43) = New String(9) {"", ChrW(&HE140), ChrW(&HE141), ChrW(&HE142), ChrW(&HE143), ChrW(&HE144), ChrW(&HE145), ChrW(&HE146), ChrW(&HE147), ChrW(&HE148)}
        TBL(44) = New String(9) {"", ChrW(&HE180), ChrW(&HE181), ChrW(&HE182), ChrW(&HE183), ChrW(&HE184), ChrW(&HE185), ChrW(&HE186), ChrW(&HE187), ChrW(&HE188)}
        TBL(45) = New String(9) {"", ChrW(&HE1C0), ChrW(&HE1C1), ChrW(&HE1C2), ChrW(&HE1C3), ChrW(&HE1C4), ChrW(&HE1C5), ChrW(&HE1C6), ChrW(&HE1C7), ChrW(&HE1C8)}
        TBL(46) = New String(9) {"", "𐧀", "𐧁", "𐧂", "𐧃", "𐧄", "𐧅", "𐧆", "𐧇", "𐧈"}
        ' Only 1 to 3 have their own glyphs; higher digits are sums written as concatenations. For
        ' example, 4 is glyph1 followed by glyph3 (1+3), 6 is glyph3 twice (3+3), and 9 is glyph3
        ' three times.
        TBL(47) = New String(9) {"", ChrW(&HE030), ChrW(&HE031), ChrW(&HE032), ChrW(&HE030) & ChrW(&HE032), ChrW(&HE031) & ChrW(&HE032), ChrW(&HE032) & ChrW(&HE032), ChrW(&HE030) & ChrW(&HE032) & ChrW(&HE032), ChrW(&HE031) & ChrW(&HE032) & ChrW(&HE032), ChrW(&HE032) & ChrW(&HE032) & ChrW(&HE032)}
        TBL(48) = New String(9) {"", ChrW(&HE040), ChrW(&HE041), ChrW(&HE042), ChrW(&HE040) & ChrW(&HE042), ChrW(&HE041) & ChrW(&HE042), ChrW(&HE042) & ChrW(&HE042), ChrW(&HE040) & ChrW(&HE042) & ChrW(&HE042), ChrW(&HE041) & ChrW(&HE042) & ChrW(&HE042), ChrW(&HE042) & ChrW(&HE042) & ChrW(&HE042)}
        ' Here 1 to 4 are single glyphs and the rest add on the four-glyph: 5 is glyph1 & glyph4,
        ' 8 is glyph4 twice, and 9 is glyph1 & glyph4 & glyph4.
        TBL(49) = New String(9) {"", ChrW(&HE050), ChrW(&HE051), ChrW(&HE052), ChrW(&HE053), ChrW(&HE050) & ChrW(&HE053), ChrW(&HE051) & ChrW(&HE053), ChrW(&HE052) & ChrW(&HE053), ChrW(&HE053) & ChrW(&HE053), ChrW(&HE050) & ChrW(&HE053) & ChrW(&HE053)}
        TBL(50) = New String(9) {"", ChrW(&HE060), ChrW(&HE061), ChrW(&HE062), ChrW(&HE063), ChrW(&HE060) & ChrW(&HE063), ChrW(&HE061) & ChrW(&HE063), ChrW(&HE062) & ChrW(&HE063), ChrW(&HE063) & ChrW(&HE063), ChrW(&HE060) & ChrW(&HE063) & ChrW(&HE063)}
        TBL(51) = New String(9) {"", "𐤖", "𐤚", "𐤛", "𐤖𐤛", "𐤚𐤛", "𐤛𐤛", "𐤖𐤛𐤛", "𐤚𐤛𐤛", "𐤛𐤛𐤛"} 'フェニキア数字(Phoenician Numbers)
        TBL(52) = New String(9) {"", "𐡘", "𐡙", "𐡚", "𐡘𐡚", "𐡙𐡚", "𐡚𐡚", "𐡘𐡚𐡚", "𐡙𐡚𐡚", "𐡚𐡚𐡚"}
        ' Uses a repeated unit glyph up to 4, a single glyph for 5, and for 6 to 9 the units
        ' placed before the five-glyph, so 8 is three units and then the five-glyph.
        TBL(53) = New String(9) {"", "𐌠", "𐌠𐌠", "𐌠𐌠𐌠", "𐌠𐌠𐌠𐌠", "𐌡", "𐌠𐌡", "𐌠𐌠𐌡", "𐌠𐌠𐌠𐌡", "𐌠𐌠𐌠𐌠𐌡"}
        ' Digits 1 to 5 are single glyphs, and 6 to 9 are the glyph for 1 to 4 followed by the
        ' glyph for 5; for example, 8 is E282 & E284, that is, three then five.
        TBL(54) = New String(9) {"", ChrW(&HE280), ChrW(&HE281), ChrW(&HE282), ChrW(&HE283), ChrW(&HE284), ChrW(&HE280) & ChrW(&HE284), ChrW(&HE281) & ChrW(&HE284), ChrW(&HE282) & ChrW(&HE284), ChrW(&HE283) & ChrW(&HE284)}
        ' Follows the same scheme as row 54 but has a glyph for zero.
        TBL(55) = New String(9) {ChrW(&HE2A0), ChrW(&HE290), ChrW(&HE291), ChrW(&HE292), ChrW(&HE293), ChrW(&HE294), ChrW(&HE290) & ChrW(&HE294), ChrW(&HE291) & ChrW(&HE294), ChrW(&HE292) & ChrW(&HE294), ChrW(&HE293) & ChrW(&HE294)}
        ' Holds nine separate glyphs, with 6 to 9 taken from a second run of codes rather than
        ' composed from smaller digits.
        TBL(56) = New String(9) {"", ChrW(&HE2B0), ChrW(&HE2B1), ChrW(&HE2B2), ChrW(&HE2B3), ChrW(&HE2B4), ChrW(&HE2C0), ChrW(&HE2C1), ChrW(&HE2C2), ChrW(&HE2C3)}
        ' Each entry is a full-width space followed by a high and low surrogate that together form
        ' one character, so Len of every entry is 3, not 1.
        TBL(57) = New String(9) {"　" & ChrW(&HDB99) & ChrW(&HDFFC), "　" & ChrW(&HDB9A) & ChrW(&HDC35), "　" & ChrW(&HDB9A) & ChrW(&HDC36), "　" & ChrW(&HDB9A) & ChrW(&HDC37), "　" & ChrW(&HDB9A) & ChrW(&HDC38), "　" & ChrW(&HDB9A) & ChrW(&HDC39), "　" & ChrW(&HDB9A) & ChrW(&HDC3A), "　" & ChrW(&HDB9A) & ChrW(&HDC3B), "　" & ChrW(&HDB9A) & ChrW(&HDC3C), "　" & ChrW(&HDB9A) & ChrW(&HDC3D)}
        ' Each entry is one surrogate pair, so it is one character but two Char units long.
        TBL(58) = New String(9) {ChrW(&HDB99) & ChrW(&HDFF7), ChrW(&HDB9A) & ChrW(&HDC22), ChrW(&HDB9A) & ChrW(&HDC23), ChrW(&HDB9A) & ChrW(&HDC24), ChrW(&HDB9A) & ChrW(&HDC25), ChrW(&HDB9A) & ChrW(&HDC26), ChrW(&HDB9A) & ChrW(&HDC27), ChrW(&HDB9A) & ChrW(&HDC28), ChrW(&HDB9A) & ChrW(&HDC29), ChrW(&HDB9A) & ChrW(&HDC2A)}
        ' Rows 59 and 60 share digits 1 to 4, 6 and 7 and differ at 0, 5, 8 and 9.
        TBL(59) = New String(9) {ChrW(&HDB99) & ChrW(&HDFF9), ChrW(&HDB99) & ChrW(&HDFFE), ChrW(&HDB99) & ChrW(&HDFFF), ChrW(&HDB9A) & ChrW(&HDC00), ChrW(&HDB9A) & ChrW(&HDC01), ChrW(&HDB9A) & ChrW(&HDC02), ChrW(&HDB9A) & ChrW(&HDC04), ChrW(&HDB9A) & ChrW(&HDC05), ChrW(&HDB9A) & ChrW(&HDC06), ChrW(&HDB9A) & ChrW(&HDC08)}
        TBL(60) = New String(9) {ChrW(&HDB99) & ChrW(&HDFF8), ChrW(&HDB99) & ChrW(&HDFFE), ChrW(&HDB99) & ChrW(&HDFFF), ChrW(&HDB9A) & ChrW(&HDC00), ChrW(&HDB9A) & ChrW(&HDC01), ChrW(&HDB9A) & ChrW(&HDC03), ChrW(&HDB9A) & ChrW(&HDC04), ChrW(&HDB9A) & ChrW(&HDC05), ChrW(&HDB9A) & ChrW(&HDC07), ChrW(&HDB9A) & ChrW(&HDC09)}
        TBL(61) = New String(9) {ChrW(&HE240), ChrW(&HE241), ChrW(&HE242), ChrW(&HE243), ChrW(&HE244), ChrW(&HE245), ChrW(&HE246), ChrW(&HE247), ChrW(&HE248), ChrW(&HE249)}
        TBL(62) = New String(9) {ChrW(&HE260), ChrW(&HE261), ChrW(&HE262), ChrW(&HE263), ChrW(&HE264), ChrW(&HE265), ChrW(&HE266), ChrW(&HE267), ChrW(&HE268), ChrW(&HE269)}
        TBL(63) = New String(9) {"", ChrW(&HE000), ChrW(&HE001), ChrW(&HE002), ChrW(&HE003), ChrW(&HE004), ChrW(&HE005), ChrW(&HE006), ChrW(&HE007), ChrW(&HE008)}
        ' Holds row 63's glyphs in reverse order: digit 1 gets the code row 63 uses for 9, and
        ' digit 9 gets the code used for 1.
        TBL(64) = New String(9) {"", ChrW(&HE008), ChrW(&HE007), ChrW(&HE006), ChrW(&HE005), ChrW(&HE004), ChrW(&HE003), ChrW(&HE002), ChrW(&HE001), ChrW(&HE000)}
        ' Maps digits to ordinary ASCII characters in reverse order, so the text "0" here stands
        ' for digit 6 and "5" for digit 1.
        TBL(65) = New String(9) {"", "5", "4", "3", "2", "1", "0", "/", ".", "-"}
        ' Uses the same characters in forward order, so "0" stands for digit 4 and "-" for digit
        ' 1.
        TBL(66) = New String(9) {"", "-", ".", "/", "0", "1", "2", "3", "4", "5"}
        ' Built additively like row 49 on its own four base glyphs; for example, 7 is glyph3 &
        ' glyph4.
        TBL(67) = New String(9) {"", ChrW(&HE070), ChrW(&HE071), ChrW(&HE072), ChrW(&HE073), ChrW(&HE070) & ChrW(&HE073), ChrW(&HE071) & ChrW(&HE073), ChrW(&HE072) & ChrW(&HE073), ChrW(&HE073) & ChrW(&HE073), ChrW(&HE070) & ChrW(&HE073) & ChrW(&HE073)}
        ' Uses the same additive pattern with literal glyphs, so 9 is the 1-glyph followed by the
        ' 4-glyph twice.
        TBL(68) = New String(9) {"", "𐩀", "𐩁", "𐩂", "𐩃", "𐩀𐩃", "𐩁𐩃", "𐩂𐩃", "𐩃𐩃", "𐩀𐩃𐩃"}
        TBL(69) = New String(9) {"", ChrW(&HE080), ChrW(&HE081), ChrW(&HE082), ChrW(&HE083), ChrW(&HE084), ChrW(&HE085), ChrW(&HE086), ChrW(&HE087), ChrW(&HE088)}
        TBL(70) = New String(9) {"", "𑁒", "𑁓", "𑁔", "𑁕", "𑁖", "𑁗", "𑁘", "𑁙", "𑁚"}
        TBL(71) = New String(9) {ChrW(&HE0A0), ChrW(&HE0A1), ChrW(&HE0A2), ChrW(&HE0A3), ChrW(&HE0A4), ChrW(&HE0A5), ChrW(&HE0A6), ChrW(&HE0A7), ChrW(&HE0A8), ChrW(&HE0A9)}
        TBL(72) = New String(9) {"𑁦", "𑁧", "𑁨", "𑁩", "𑁪", "𑁫", "𑁬", "𑁭", "𑁮", "𑁯"}
        TBL(73) = New String(9) {"", "Ⰰ", "Ⰱ", "Ⰲ", "Ⰳ", "Ⰴ", "Ⰵ", "Ⰶ", "Ⰷ", "Ⰸ"}
        TBL(74) = New String(9) {"", "ⰰ", "ⰱ", "ⰲ", "ⰳ", "ⰴ", "ⰵ", "ⰶ", "ⰷ", "ⰸ"}
        TBL(75) = New String(9) {"", "𐹠", "𐹡", "𐹢", "𐹣", "𐹤", "𐹥", "𐹦", "𐹧", "𐹨"}
        ' Holds row 75 reversed, so digit 1 gets the glyph that row 75 uses for 9.
        TBL(76) = New String(9) {"", "𐹨", "𐹧", "𐹦", "𐹥", "𐹤", "𐹣", "𐹢", "𐹡", "𐹠"}
        TBL(77) = New String(9) {"", ChrW(&HE220), ChrW(&HE221), ChrW(&HE222), ChrW(&HE223), ChrW(&HE224), ChrW(&HE225), ChrW(&HE226), ChrW(&HE227), ChrW(&HE228)}
        ' Built from pairs of the 2-glyph, with the 1-glyph appended for odd digits; 7 is three
        ' 2-glyphs and then the 1-glyph.
        TBL(78) = New String(9) {"", "𐏑", "𐏒", "𐏒𐏑", "𐏒𐏒", "𐏒𐏒𐏑", "𐏒𐏒𐏒", "𐏒𐏒𐏒𐏑", "𐏒𐏒𐏒𐏒", "𐏒𐏒𐏒𐏒𐏑"} 'Old Persian corner Numbers
        TBL(79) = New String(9) {"", "𐩽", "𐩽𐩽", "𐩽𐩽𐩽", "𐩽𐩽𐩽𐩽", "𐩭", "𐩽𐩭", "𐩽𐩽𐩭", "𐩽𐩽𐩽𐩭", "𐩽𐩽𐩽𐩽𐩭"} '南アラビア文字(South Arabian numbers)
        ' Uses the additive four-glyph pattern of rows 49 and 67.
        TBL(80) = New String(9) {"", ChrW(&HE300), ChrW(&HE301), ChrW(&HE302), ChrW(&HE303), ChrW(&HE300) & ChrW(&HE303), ChrW(&HE301) & ChrW(&HE303), ChrW(&HE302) & ChrW(&HE303), ChrW(&HE303) & ChrW(&HE303), ChrW(&HE300) & ChrW(&HE303) & ChrW(&HE303)}
        TBL(81) = New String(9) {"", ChrW(&HE2D0), ChrW(&HE2D1), ChrW(&HE2D2), ChrW(&HE2D3), ChrW(&HE2D4), ChrW(&HE2D0) & ChrW(&HE2D4), ChrW(&HE2D1) & ChrW(&HE2D4), ChrW(&HE2D2) & ChrW(&HE2D4), ChrW(&HE2D3) & ChrW(&HE2D4)}
        ' Rows 82 and 83 differ only in the glyph for 4, and so also in 9, which is the 4-glyph
        ' followed by the 5-glyph; row 82 never uses E2E4 and row 83 never uses E2E3.
        TBL(82) = New String(9) {"", ChrW(&HE2E0), ChrW(&HE2E1), ChrW(&HE2E2), ChrW(&HE2E3), ChrW(&HE2E5), ChrW(&HE2E0) & ChrW(&HE2E5), ChrW(&HE2E1) & ChrW(&HE2E5), ChrW(&HE2E2) & ChrW(&HE2E5), ChrW(&HE2E3) & ChrW(&HE2E5)}
        TBL(83) = New String(9) {"", ChrW(&HE2E0), ChrW(&HE2E1), ChrW(&HE2E2), ChrW(&HE2E4), ChrW(&HE2E5), ChrW(&HE2E0) & ChrW(&HE2E5), ChrW(&HE2E1) & ChrW(&HE2E5), ChrW(&HE2E2) & ChrW(&HE2E5), ChrW(&HE2E4) & ChrW(&HE2E5)}
        ' Rows 84 and 85 share one structure: four base glyphs, with 5 to 9 made by appending the
        ' 4-glyph.
        TBL(84) = New String(9) {"", "𐭘", "𐭙", "𐭚", "𐭛", "𐭘𐭛", "𐭙𐭛", "𐭚𐭛", "𐭛𐭛", "𐭘𐭛𐭛"}
        TBL(85) = New String(9) {"", "𐭸", "𐭹", "𐭺", "𐭻", "𐭸𐭻", "𐭹𐭻", "𐭺𐭻", "𐭻𐭻", "𐭸𐭻𐭻"}
        TBL(86) = New String(9) {"", ChrW(&HE330), ChrW(&HE331), ChrW(&HE332), ChrW(&HE333), ChrW(&HE334), ChrW(&HE335), ChrW(&HE336), ChrW(&HE337), ChrW(&HE338)}
        ' Rows 87 to 89 each give ten distinct glyphs, zero included, on consecutive codes.
        TBL(87) = New String(9) {ChrW(&HE350), ChrW(&HE351), ChrW(&HE352), ChrW(&HE353), ChrW(&HE354), ChrW(&HE355), ChrW(&HE356), ChrW(&HE357), ChrW(&HE358), ChrW(&HE359)}
        TBL(88) = New String(9) {ChrW(&HE390), ChrW(&HE391), ChrW(&HE392), ChrW(&HE393), ChrW(&HE394), ChrW(&HE395), ChrW(&HE396), ChrW(&HE397), ChrW(&HE398), ChrW(&HE399)}
        TBL(89) = New String(9) {ChrW(&HE3D0), ChrW(&HE3D1), ChrW(&HE3D2), ChrW(&HE3D3), ChrW(&HE3D4), ChrW(&HE3D5), ChrW(&HE3D6), ChrW(&HE3D7), ChrW(&HE3D8), ChrW(&HE3D9)}
        ' The codes start at E321, so digit d maps to code E320 + d; for example, digit 5 gives
        ' E325.
        TBL(90) = New String(9) {"", ChrW(&HE321), ChrW(&HE322), ChrW(&HE323), ChrW(&HE324), ChrW(&HE325), ChrW(&HE326), ChrW(&HE327), ChrW(&HE328), ChrW(&HE329)}
        ' Rows 91 to 99 give a letter for every digit, zero included. Row 91 matches row 32 at
        ' digits 1 to 9 and adds a letter for zero.
        TBL(91) = New String(9) {"ञ", "क", "ख", "ग", "घ", "ङ", "च", "छ", "ज", "झ"}
        TBL(92) = New String(9) {"ঞ", "ক", "খ", "গ", "ঘ", "ঙ", "চ", "ছ", "জ", "ঝ"}
        TBL(93) = New String(9) {"ਞ", "ਕ", "ਖ", "ਗ", "ਘ", "ਙ", "ਚ", "ਛ", "ਜ", "ਝ"}
        TBL(94) = New String(9) {"ઞ", "ક", "ખ", "ગ", "ઘ", "ઙ", "ચ", "છ", "જ", "ઝ"}
        TBL(95) = New String(9) {"ଞ", "କ", "ଖ", "ଗ", "ଘ", "ଙ", "ଚ", "ଛ", "ଜ", "ଝ"}
        TBL(96) = New String(9) {"ఞ", "క", "ఖ", "గ", "ఘ", "ఙ", "చ", "ఛ", "జ", "ఝ"}
        TBL(97) = New String(9) {"ಞ", "ಕ", "ಖ", "ಗ", "ಘ", "ಙ", "ಚ", "ಛ", "ಜ", "ಝ"}
        TBL(98) = New String(9) {"ഞ", "ക", "ഖ", "ഗ", "ഘ", "ങ", "ച", "ഛ", "ജ", "ഝ"}
        TBL(99) = New String(9) {"ඤ", "ක", "ඛ", "ග", "ඝ", "ඞ", "ච", "ඡ", "ජ", "ඣ"}
    End Sub
End Class
