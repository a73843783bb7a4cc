' Fills six glyph lookup tables for the Dialog2 form and can show each table as a tooltip on a
' group of controls. CuneiOnes_SetToolTips writes the tables into the caller's jagged array vCNA,
' so the caller gets them back even when no tooltip is set. wCUN(1) picks the table size, and
' CuneiFNM, a font name, picks which glyphs the rows hold. Inside the method the order of steps
' matters: it writes the default rows first, then applies the font overrides, then applies the
' wCUN(1) override. Later writes replace earlier ones.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    '';''vv 1.5.4 Cuneiform Script
    Private Sub CuneiOnes_SetToolTips(ByVal TTSet As Boolean, ByVal wCUN() As Integer, ByRef vCNA()() As String, ByVal CuneiFNM As String)
        ' Returns before any table is written, so vCNA keeps whatever the caller passed in until
        ' the form is initialized.
        If Initialized = False Then Return  ''; 1.5.7a
        Dim LstCaStr() As String
        Dim i As Integer
        Dim j As Integer
        ' When wCUN(1) is not 5, each row has ten entries and slot 0 is the empty string, so a
        ' digit d from 1 to 9 maps straight to vCNA(row)(d). The caller's vCNA must have room for
        ' rows 0 to 5.
        If wCUN(1) <> 5 Then
            vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒑃", "𒐍", "𒐎"}
            vCNA(1) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐼", "𒐊", "𒐋", "𒑂", "𒑄", "𒑆"}
            vCNA(2) = New String() {"", "𒁹", "𒈫", "𒐈", "𒑖", "𒐊", "𒐋", "𒐌", "𒐍", "𒑉"}
            vCNA(3) = New String() {"", "𒀸", "𒐀", "𒐁", "𒐂", "𒐃", "𒐄", "𒐅", "𒐆", "𒐇"}
            vCNA(4) = New String() {"", "𒀸", "𒋰", "𒐻", "𒐂", "𒐃", "𒐄", "𒐅", "𒐆", "𒐇"}
            vCNA(5) = New String() {"", "𒀸", "𒋰", "𒐺", "𒐽", "𒄿", "𒑀", "𒑁", "𒑅", "𒑇"}
            ' A Case with no statements does nothing, and VB does not fall through, so the first
            ' four font names keep the default rows. Select uses the first matching Case, so if
            ' TokuteiGaijiFNM equals one of the literal names above it, its branch never runs.
            Select Case CuneiFNM
                Case "Akkadian"
                Case "Noto Sans Cuneiform"
                Case "CuneiformComposite"
                Case "CuneiformOB"
                Case "CuneiformNAOutline"
                    vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒅓", "𒐍", "𒑆"}
                    vCNA(1) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒅓", "𒐍", "𒑆"}
                    vCNA(2) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒅓", "𒐍", "𒑉"}
                    vCNA(3) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒅓", "𒐍", "𒑆"}
                    vCNA(4) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒅓", "𒐍", "𒑆"}
                    vCNA(5) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒅓", "𒐍", "𒑆"}
                Case "Santakku"
                    vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(1) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(2) = New String() {"", "𒁹", "𒈫", "𒐈", "𒑖", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(3) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(4) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(5) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                Case "UllikummiA"
                    vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(1) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(2) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(3) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(4) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(5) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                ' Only row 0 is replaced here; rows 1 to 5 keep their defaults.
                Case "Assurbanipal"
                    vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒍝", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                Case "Assyrian"
                    vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒍝", "𒐊", "𒐋", "𒑂", "𒐍", "𒑆"}
                    vCNA(1) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐼", "𒐊", "𒐋", "𒑂", "𒐍", "𒑆"}
                    vCNA(2) = New String() {"", "𒁹", "𒈫", "𒐈", "𒑖", "𒐊", "𒐋", "𒑂", "𒐍", "𒑉"}
                    vCNA(3) = New String() {"", "𒀸", "𒐀", "𒐁", "𒐂", "𒐃", "𒐄", "𒐅", "𒐆", "𒐇"}
                    vCNA(4) = New String() {"", "𒀸", "𒋰", "𒐻", "𒐂", "𒐃", "𒐄", "𒐅", "𒐆", "𒐇"}
                    vCNA(5) = New String() {"", "𒀸", "𒋰", "𒐺", "𒐽", "𒄿", "𒑀", "𒑁", "𒑅", "𒑇"}
                ' Uses private-use code points instead of the glyphs above, with one run for rows
                ' 0 to 2 and another for rows 3 to 5.
                Case TokuteiGaijiFNM
                    vCNA(0) = New String() {"", ChrW(&HE220), ChrW(&HE221), ChrW(&HE222), ChrW(&HE223), ChrW(&HE224), ChrW(&HE225), ChrW(&HE226), ChrW(&HE227), ChrW(&HE228)}
                    vCNA(1) = New String() {"", ChrW(&HE220), ChrW(&HE221), ChrW(&HE222), ChrW(&HE223), ChrW(&HE224), ChrW(&HE225), ChrW(&HE226), ChrW(&HE227), ChrW(&HE228)}
                    vCNA(2) = New String() {"", ChrW(&HE220), ChrW(&HE221), ChrW(&HE222), ChrW(&HE223), ChrW(&HE224), ChrW(&HE225), ChrW(&HE226), ChrW(&HE227), ChrW(&HE228)}
                    vCNA(3) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4), ChrW(&HE4A5), ChrW(&HE4A6), ChrW(&HE4A7), ChrW(&HE4A8)}
                    vCNA(4) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4), ChrW(&HE4A5), ChrW(&HE4A6), ChrW(&HE4A7), ChrW(&HE4A8)}
                    vCNA(5) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4), ChrW(&HE4A5), ChrW(&HE4A6), ChrW(&HE4A7), ChrW(&HE4A8)}
            End Select
            ' Runs after the font selection, so wCUN(1) = 3 gives six identical rows whatever font
            ' was chosen.
            Select Case wCUN(1)
                Case 3
                    vCNA(0) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(1) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(2) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(3) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(4) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
                    vCNA(5) = New String() {"", "𒁹", "𒈫", "𒐈", "𒐉", "𒐊", "𒐋", "𒐌", "𒐍", "𒐎"}
            End Select
        Else
            ' In the wCUN(1) = 5 case each row has six entries, so valid digits are 1 to 5.
            ' Reading index 6 or higher would throw.
            vCNA(0) = New String() {"", "𒀸", "𒐀", "𒐁", "𒐂", "𒐃"}
            vCNA(1) = New String() {"", "𒀸", "𒐀", "𒐁", "𒐂", "𒐃"}
            vCNA(2) = New String() {"", "𒀸", "𒐀", "𒐁", "𒐂", "𒐃"}
            vCNA(3) = New String() {"", "𒀸", "𒐀", "𒐻", "𒐂", "𒐃"}
            vCNA(4) = New String() {"", "𒀸", "𒋰", "𒐻", "𒐂", "𒐃"}
            vCNA(5) = New String() {"", "𒀸", "𒋰", "𒐺", "𒐽", "𒄿"}
            ' Here only TokuteiGaijiFNM changes the rows; the other listed fonts keep the defaults
            ' above.
            Select Case CuneiFNM
                Case "Akkadian"
                Case "Noto Sans Cuneiform"
                Case "CuneiformComposite"
                Case "CuneiformOB"
                Case TokuteiGaijiFNM
                    vCNA(0) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4)}
                    vCNA(1) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4)}
                    vCNA(2) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4)}
                    vCNA(3) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4)}
                    vCNA(4) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4)}
                    vCNA(5) = New String() {"", ChrW(&HE4A0), ChrW(&HE4A1), ChrW(&HE4A2), ChrW(&HE4A3), ChrW(&HE4A4)}
            End Select
        End If
        ' The tables are filled whether or not TTSet is True; this flag only controls whether the
        ' tooltips are refreshed.
        If TTSet = True Then
            ' Gives one text slot per row, 0 to 5. Each slot starts as Nothing, which &= treats as
            ' an empty string.
            ReDim LstCaStr(5)
            For i = 0 To UBound(vCNA)
                For j = 1 To vCNA(i).Length - 1
                    ' Puts a space before every entry after the first, so there is no leading
                    ' space. For example, a six-entry row gives five glyphs joined by four spaces.
                    If j > 1 Then LstCaStr(i) &= " "
                    LstCaStr(i) &= vCNA(i)(j)
                Next
                ' Row i's tooltip goes on control RBcf(0)(i), so that group must have a control at
                ' every index from 0 to 5.
                ToolTip1.SetToolTip(RBcf(0)(i), LstCaStr(i)) ''; 1.5.7a
            Next
        End If
    End Sub

End Class
