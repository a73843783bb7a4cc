' Builds preview texts made of cuneiform sign strings and attaches them through ToolTip1 to the
' dialog's option checkboxes and radio buttons. The single method works in stages. It picks the
' unit, suffix, base, closing and count sign arrays from CuneiFNM and the wCUN option array, joins
' them into rows, and then assembles compact, grid, static and standard tips from those rows.
' TTSet decides whether the fixed controls CBcf00 to CBcf04 and RBcf20 to RBcf24 receive tips, or
' only the radio button RBcf(1)(wCUN(1)); RBcf15 is set either way. Several sign arrays share
' references, so a write through one name changes what later stages read.
Partial Public Class Dialog2
    Inherits Form

    ''' <summary>
    ''' Rebuilds every tooltip text from scratch on each call using only local variables, so the
    ''' result depends on the arguments plus Initialized and RBcf15.Checked. wCUN needs at least
    ''' eight elements, and the row vCNA(wCUN(0)) needs at least two, because its entry 1 is read as
    ''' a prefix.
    ''' </summary>
    Private Sub CuneiOPTn_SetToolTips(ByVal TTSet As Boolean, ByVal wCUN() As Integer, ByVal vCNA()() As String, ByVal CuneiFNM As String)
        ' While Initialized is False the call returns before any tooltip is touched.
        If Initialized = False Then Exit Sub

        Dim idx As Integer
        Dim row As Integer
        Dim col As Integer
        Dim limit As Integer
        Dim filler As String
        Dim headerSigns As String
        Dim shownUnits() As String
        Dim plainUnits() As String
        Dim variantUnits() As String
        Dim fractionSigns() As String
        Dim unitsLine As String
        Dim largeSigns() As String
        Dim largeSignsRight() As String
        Dim largeLine As String
        Dim dimLine As String
        Dim pairLine As String
        Dim tabSign As String
        Dim dimSign As String
        Dim standardTip As String
        Dim limitColumns As Boolean
        Dim gridTip As String
        Dim countRow As String
        Dim signTip As String
        Dim staticTip As String
        Dim headLine As String
        Dim compactTip As String
        Dim appendClosing As Boolean
        Dim entryRow As String
        Dim unitsTip As String
        Dim unitRow As String
        Dim altUnitRow As String
        Dim unitLine As String
        Dim unitsTipFull As String
        Dim columnTip As String
        Dim chosenLine As String
        Dim unitRowFull As String
        Dim unitRowTail As String
        Dim altUnitRowFull As String
        Dim altUnitRowTail As String
        Dim activeUnitRow As String
        Dim unitTail As String
        Dim chosenRow As String
        Dim closingTip As String
        Dim baseTip As String
        Dim suffixTip As String
        Dim firstRow As Integer
        Dim displaySigns() As String
        Dim displayRow As String
        Dim baseSign As String
        Dim leftColumns()() As String
        Dim unitSigns() As String = {}
        Dim rightColumns()() As String
        Dim countSigns() As String
        Dim unitSignsFull() As String = {}
        Dim altUnitSigns() As String = {}
        Dim altUnitSignsFull() As String = {}
        Dim chosenSigns() As String
        Dim shortSigns() As String
        Dim longSigns() As String
        Dim endSign As String
        Dim openingSigns() As String
        Dim greatSigns() As String
        Dim baseVariants() As String
        Dim closingSigns() As String
        Dim bigSigns() As String
        Dim bigSignsRight() As String
        Dim pairSigns() As String
        Dim emptySigns() As String
        Dim suffixSigns() As String
        Dim unitsOverview As String
        Dim largeOverview As String
        ' Holds ten empty entries only until a branch below points it at unitSignsFull or
        ' altUnitSignsFull; every path does this, so it always ends up sharing one of those two
        ' arrays.
        Dim activeUnitSigns() As String = {"", "", "", "", "", "", "", "", "", ""}

        ' Index 0 of each unit array is empty, so joining loops start at 1 and composites built
        ' from index 0 reduce to their prefix. The short arrays end at index 5 and the full arrays
        ' at index 9.
        unitSigns = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐"}
        unitSignsFull = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐", "𒐑", "𒐒", "𒐓", "𒐔"}
        altUnitSigns = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐"}
        altUnitSignsFull = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐", "𒐑", "𒐒", "𒐓", "𒐔"}

        ' Each case overrides only selected indices of the default arrays, and a CuneiFNM matching
        ' no case keeps the defaults. Select Case stops at the first match, so the TokuteiGaijiFNM
        ' case is reached only when that value differs from every literal above it.
        Select Case CuneiFNM
            Case "Akkadian"
                altUnitSigns = {"", "𒌋", "𒎙", "𒌍", "𒑩", "𒑪"}
                altUnitSignsFull = {"", "𒌋", "𒎙", "𒌍", "𒑩", "𒑪", "𒑫", "𒑬", "𒑭", "𒑮"}
            Case "Noto Sans Cuneiform"
                unitSigns(2) = "𒌋𒌋"
                unitSignsFull(2) = "𒌋𒌋"
                altUnitSigns(2) = "𒌋𒌋"
                altUnitSignsFull(2) = "𒌋𒌋"
            Case "CuneiformComposite"
                unitSigns(2) = "𒌋𒌋"
                unitSignsFull(2) = "𒌋𒌋"
                altUnitSigns(2) = "𒌋𒌋"
                altUnitSignsFull(2) = "𒌋𒌋"
            Case "CuneiformOB"
                unitSigns(2) = "𒌋𒌋"
                unitSignsFull(2) = "𒌋𒌋"
                altUnitSigns(2) = "𒌋𒌋"
                altUnitSignsFull(2) = "𒌋𒌋"
            Case "CuneiformNAOutline"
                unitSigns(2) = ChrW(&HE101)
                unitSignsFull(2) = ChrW(&HE101)
                altUnitSigns(2) = ChrW(&HE101)
                altUnitSignsFull(2) = ChrW(&HE101)
                ' Rebuilds full indices 6 to 9 as the prefix vCNA(wCUN(0))(1) followed by entries
                ' 0 to 3. For example, index 7 becomes the prefix plus unitSignsFull(1), and index
                ' 6 is the prefix alone because entry 0 is empty.
                For idx = 6 To 9
                    unitSignsFull(idx) = vCNA(wCUN(0))(1) + unitSignsFull(idx - 6)
                Next
            Case "Santakku"
                unitSigns(2) = "𒌋𒌋"
                unitSignsFull(2) = "𒌋𒌋"
                altUnitSigns(2) = "𒌋𒌋"
                altUnitSignsFull(2) = "𒌋𒌋"
                For idx = 6 To 9
                    unitSignsFull(idx) = vCNA(wCUN(0))(1) + unitSignsFull(idx - 6)
                Next
            Case "UllikummiA"
                unitSigns(2) = "𒌋𒌋"
                unitSigns(4) = "𒄭"
                unitSignsFull(2) = "𒌋𒌋"
                unitSignsFull(4) = "𒄭"
                altUnitSigns(2) = "𒌋𒌋"
                altUnitSigns(4) = "𒄭"
                altUnitSignsFull(2) = "𒌋𒌋"
                altUnitSignsFull(4) = "𒄭"
                For idx = 6 To 9
                    unitSignsFull(idx) = vCNA(wCUN(0))(1) + unitSignsFull(idx - 6)
                Next
            Case "Assurbanipal"
                unitSigns(2) = "𒌋𒌋"
                unitSignsFull(2) = "𒌋𒌋"
                altUnitSigns(2) = "𒌋𒌋"
                altUnitSignsFull(2) = "𒌋𒌋"
            Case "Assyrian"
                unitSigns = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐"}
                unitSignsFull = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐", "𒐑", "𒐒", "𒐓", "𒐔"}
                altUnitSigns = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐"}
                altUnitSignsFull = {"", "𒌋", "𒎙", "𒌍", "𒐏", "𒐐", "𒐑", "𒐒", "𒐓", "𒐔"}
            Case TokuteiGaijiFNM
                unitSigns = {"", ChrW(&HE230), ChrW(&HE231), ChrW(&HE232), ChrW(&HE4A9), ChrW(&HE4AA)}
                unitSignsFull = {"", ChrW(&HE230), ChrW(&HE231), ChrW(&HE232), ChrW(&HE4A9), ChrW(&HE4AA), ChrW(&HE4AB), ChrW(&HE4AC), ChrW(&HE4AD), ChrW(&HE4AE)}
                altUnitSigns = {"", ChrW(&HE230), ChrW(&HE231), ChrW(&HE232), ChrW(&HE233), ChrW(&HE234)}
                altUnitSignsFull = {"", ChrW(&HE230), ChrW(&HE231), ChrW(&HE232), ChrW(&HE233), ChrW(&HE234), ChrW(&HE235), ChrW(&HE236), ChrW(&HE237), ChrW(&HE238)}
        End Select

        ' Runs after the CuneiFNM cases, so when wCUN(1) is 2 these index 4 and 5 signs replace
        ' whatever a case stored there, in all four arrays.
        If wCUN(1) = 2 Then
            unitSigns(4) = "𒑧"
            unitSigns(5) = "𒑨"
            unitSignsFull(4) = "𒑧"
            unitSignsFull(5) = "𒑨"
            altUnitSigns(4) = "𒑧"
            altUnitSigns(5) = "𒑨"
            altUnitSignsFull(4) = "𒑧"
            altUnitSignsFull(5) = "𒑨"
        End If

        ' This prefix feeds the composites below; baseSign is reassigned later, after longSigns
        ' and shortSigns have already been built from this value.
        baseSign = vCNA(wCUN(0))(1)

        unitsTip = ""
        unitsTipFull = ""
        unitRow = ""
        unitRowFull = ""
        unitRowTail = ""

        ' Joins indices 1 to 5 with single spaces and skips the empty index 0. The next two loops
        ' do the same for 1 to 9 and for the tail 6 to 9, so unitRowTail holds four signs.
        For idx = 1 To unitSigns.Length - 1
            If idx > 1 Then unitRow = unitRow + " "
            unitRow = unitRow + unitSigns(idx)
        Next
        For idx = 1 To unitSignsFull.Length - 1
            If idx > 1 Then unitRowFull = unitRowFull + " "
            unitRowFull = unitRowFull + unitSignsFull(idx)
        Next
        For idx = 6 To unitSignsFull.Length - 1
            If idx > 6 Then unitRowTail = unitRowTail + " "
            unitRowTail = unitRowTail + unitSignsFull(idx)
        Next

        ' Both default two-line tips repeat the same row; the branch below replaces them when a
        ' distinct alternate set exists.
        unitsTip = unitRow + vbNewLine + unitRow
        unitsTipFull = unitRowFull + vbNewLine + unitRowFull

        altUnitRow = ""
        altUnitRowFull = ""
        altUnitRowTail = ""

        unitLine = ""
        activeUnitRow = ""
        unitTail = ""

        ' Only these two CuneiFNM values build a separate alternate row. For them, wCUN(3) = 1
        ' selects the alternate set for the active line, the tail and the active array, and any
        ' other wCUN(3) selects the plain set.
        If CuneiFNM = "Akkadian" Or CuneiFNM = TokuteiGaijiFNM Then
            For idx = 1 To altUnitSigns.Length - 1
                If idx > 1 Then altUnitRow = altUnitRow + " "
                altUnitRow = altUnitRow + altUnitSigns(idx)
            Next

            For idx = 1 To altUnitSignsFull.Length - 1
                If idx > 1 Then altUnitRowFull = altUnitRowFull + " "
                altUnitRowFull = altUnitRowFull + altUnitSignsFull(idx)
            Next
            For idx = 6 To altUnitSignsFull.Length - 1
                If idx > 6 Then altUnitRowTail = altUnitRowTail + " "
                altUnitRowTail = altUnitRowTail + altUnitSignsFull(idx)
            Next

            If wCUN(1) = 2 Then
                ' When wCUN(1) is 2, the short line stays the plain row even with wCUN(3) = 1,
                ' while the tail and the active array still follow wCUN(3).
                unitsTip = unitRow + vbNewLine + unitRow
                unitsTipFull = unitRowFull + vbNewLine + altUnitRowFull

                unitLine = unitRow
                If wCUN(3) <> 1 Then
                    unitTail = unitRowTail
                    activeUnitSigns = unitSignsFull
                Else
                    unitTail = altUnitRowTail
                    activeUnitSigns = altUnitSignsFull
                End If
            Else
                unitsTip = unitRow + vbNewLine + altUnitRow
                unitsTipFull = unitRowFull + vbNewLine + altUnitRowFull

                If wCUN(3) <> 1 Then
                    unitLine = unitRow
                    unitTail = unitRowTail
                    activeUnitSigns = unitSignsFull
                Else
                    unitLine = altUnitRow
                    unitTail = altUnitRowTail
                    activeUnitSigns = altUnitSignsFull
                End If
            End If

        Else
            unitLine = unitRow
            unitTail = unitRowTail
            activeUnitSigns = unitSignsFull

            ' For the remaining values, alternate full entries 6 to 9 become baseSign followed by
            ' alternate entries 0 to 3. They are read later only in the wCUN(2) 2-to-4 branch,
            ' when wCUN(4) is 0 and wCUN(3) is nonzero.
            If wCUN(4) = 1 Or wCUN(1) = 3 Or CuneiFNM = "UllikummiA" Then
                altUnitSignsFull(6) = baseSign
                altUnitSignsFull(7) = baseSign + altUnitSigns(1)
                altUnitSignsFull(8) = baseSign + altUnitSigns(2)
                altUnitSignsFull(9) = baseSign + altUnitSigns(3)
            End If
        End If

        If TTSet = True Then
            ' wCUN(2) values of 0 or 1 get the five-sign rows and 2 to 4 get the nine-sign rows;
            ' any other value leaves the CBcf00 tooltip as it was.
            Select Case wCUN(2)
                Case 0, 1
                    ToolTip1.SetToolTip(CBcf00, unitsTip)
                Case 2, 3, 4
                    ToolTip1.SetToolTip(CBcf00, unitsTipFull)
            End Select
        End If

        ' A chain of independent If blocks then adjusts these defaults, and a later block wins
        ' over an earlier one. For example, one later CuneiFNM block resets the suffix, base and
        ' closing signs set under wCUN(1) = 3 but keeps openingSigns(1).
        suffixSigns = {"", "𒑊", "𒑱"}
        baseVariants = {baseSign, "𒍵", ""}
        greatSigns = {"𒄭", "𒐬", "𒐲", "𒐳"}
        endSign = "𒈨"
        closingSigns = {"𒅆", "𒃲"}
        openingSigns = {"𒅊"}

        If CuneiFNM <> "Akkadian" Then
            baseVariants(1) = "𒂠"
        End If

        If CuneiFNM = "CuneiformNAOutline" Then
            suffixSigns(1) = "𒑲"
            greatSigns = {"𒄭", "", "", ""}
        End If
        If CuneiFNM = "Santakku" Then
            suffixSigns(1) = "𒃵"
            suffixSigns(2) = "𒃵"
            greatSigns = {"𒄭", "", "", ""}
        End If
        If wCUN(1) = 2 Then
            endSign = "𒇲"
            openingSigns(0) = "𒄑𒀸"
        End If
        If wCUN(1) = 3 Or CuneiFNM = "UllikummiA" Then
            suffixSigns(1) = "𒃵"
            baseVariants(1) = "𒆬"
            baseVariants(2) = "𒋗𒅆"
            greatSigns = {"𒄭", "", "", ""}
            closingSigns(0) = "𒇷𒅎"
            ' Grows openingSigns to two entries while keeping the first, so openingSigns(wCUN(7))
            ' accepts a wCUN(7) of 0 or 1 in this branch; elsewhere the array has one entry and is
            ' read only at index 0.
            ReDim Preserve openingSigns(1)
            openingSigns(1) = "𒃲"
        End If
        If CuneiFNM = "Assurbanipal" Then
            greatSigns = {"𒄭", "𒄶", "𒐲", "𒐳"}
        End If
        If CuneiFNM = "Assyrian" Then
            suffixSigns(1) = "𒑊"
            suffixSigns(2) = "𒑱"
            baseVariants(1) = "𒂠"
            baseVariants(2) = ""
            greatSigns = {"𒄭", "𒐬", "𒐲", "𒐳"}
            endSign = "𒈨"
            closingSigns(0) = "𒅆"
            closingSigns(1) = "𒃲"
            openingSigns(0) = "𒅊"
        End If
        If CuneiFNM = TokuteiGaijiFNM Then
            suffixSigns(1) = ChrW(&HE229)
            suffixSigns(2) = ChrW(&HE239)
            baseVariants(1) = ChrW(&HE23A)
            baseVariants(2) = ChrW(&HE23A)
            greatSigns = {ChrW(&HE490), ChrW(&HE499), ChrW(&HE49E), ChrW(&HE49F)}
            endSign = ChrW(&HE22A)
            closingSigns(0) = ChrW(&HE22B)
            closingSigns(1) = ChrW(&HE22D)
            openingSigns(0) = ChrW(&HE22C)
        End If
        suffixTip = ""
        ' Stacks the three suffix signs one per line; entry 0 is empty, so the tip starts with a
        ' blank line.
        For idx = 0 To suffixSigns.Length - 1
            If idx > 0 Then suffixTip = suffixTip + vbNewLine
            suffixTip = suffixTip + suffixSigns(idx)
        Next
        If TTSet = True Then
            ToolTip1.SetToolTip(CBcf03, suffixTip)
        End If

        closingTip = ""
        ' Under the same condition that grew openingSigns, the CBcf04 fallback tip lists the two
        ' opening signs; otherwise it lists the two closing signs.
        If wCUN(1) = 3 Or CuneiFNM = "UllikummiA" Then
            closingTip = openingSigns(0) + vbNewLine + openingSigns(1)
        Else
            closingTip = closingSigns(0) + vbNewLine + closingSigns(1)
        End If

        entryRow = ""
        ' A space is added only before entries from index 2 on, so entries 0 and 1 run together; a
        ' row {"a", "b", "c"} yields "ab c".
        For idx = 0 To vCNA(wCUN(0)).Length - 1
            If idx > 1 Then entryRow = entryRow + " "
            entryRow = entryRow + vCNA(wCUN(0))(idx)
        Next

        ' Four rows of left and right columns feed the grid tip. Left rows 1 and 2 start as
        ' clones, so per-case edits such as leftColumns(2)(1) leave the vCNA row untouched. Rows 0
        ' and 3 and every right row share arrays with vCNA or unitSigns until a case replaces
        ' them.
        ReDim leftColumns(3)
        ReDim rightColumns(3)
        ' Stays all empty for any CuneiFNM not listed below, which makes countRow five spaces.
        countSigns = {"", "", "", "", "", ""}
        leftColumns(0) = vCNA(wCUN(0))
        leftColumns(1) = CType(vCNA(wCUN(0)).Clone(), String())
        leftColumns(2) = CType(vCNA(wCUN(0)).Clone(), String())
        leftColumns(3) = vCNA(wCUN(0))
        rightColumns(0) = unitSigns
        rightColumns(1) = unitSigns
        rightColumns(2) = unitSigns
        rightColumns(3) = unitSigns

        bigSigns = {"", "𒄭", "𒐣", "𒐤", "𒐦", "𒐧", "𒐨", "𒐩", "𒐪", "𒐫"}
        bigSignsRight = {"", "𒐬", "𒐭", "𒐮", "𒐰", "𒐱"}
        pairSigns = {"", "𒐲", "𒐳"}
        emptySigns = {""}

        Select Case CuneiFNM
            Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB"
                leftColumns(1) = {"", "𒐕", "𒐖", "𒐗", "𒐘", "𒐙", "𒐚", "𒐛", "𒐜", "𒐝"}
                rightColumns(1) = {"", "𒐞", "𒐟", "𒐠", "𒐡", "𒐢"}

                leftColumns(2) = bigSigns
                rightColumns(2) = bigSignsRight
                leftColumns(3) = pairSigns
                rightColumns(3) = emptySigns

                countSigns = {"𒐕", "𒐞", "𒐟", "𒐠", "𒐡", "𒐢"}
            Case "CuneiformNAOutline"
                ' Count entries 2 to 5 combine one fixed sign with the matching short unit sign,
                ' while entries 0 and 1 are single signs.
                countSigns(0) = "𒐕"
                countSigns(1) = "𒐞"
                countSigns(2) = "𒐕" + unitSigns(2)
                countSigns(3) = "𒐕" + unitSigns(3)
                countSigns(4) = "𒐕" + unitSigns(4)
                countSigns(5) = "𒐕" + unitSigns(5)
            Case "Santakku", "UllikummiA"
                ' unitSigns(0) is empty, so entry 0 is just the leading sign.
                countSigns(0) = "𒁹" + unitSigns(0)
                countSigns(1) = "𒁹" + unitSigns(1)
                countSigns(2) = "𒁹" + unitSigns(2)
                countSigns(3) = "𒁹" + unitSigns(3)
                countSigns(4) = "𒁹" + unitSigns(4)
                countSigns(5) = "𒁹" + unitSigns(5)
            Case "Assurbanipal"
                ' This write goes into the clone held in leftColumns(2), not into vCNA; right row
                ' 2 and both row-3 arrays are replaced with fresh arrays.
                leftColumns(2)(1) = "𒄭"
                rightColumns(2) = {"", "𒄶", "𒐭", "𒐮", "𒐰", "𒐱"}
                leftColumns(3) = {"", "𒐲", "𒐳"}
                rightColumns(3) = {""}
                countSigns(0) = "𒁹" + unitSigns(0)
                countSigns(1) = "𒁹" + unitSigns(1)
                countSigns(2) = "𒁹" + unitSigns(2)
                countSigns(3) = "𒁹" + unitSigns(3)
                countSigns(4) = "𒁹" + unitSigns(4)
                countSigns(5) = "𒁹" + unitSigns(5)
            Case "Assyrian"
                ' leftColumns(1) is a clone here as well, so the edit stays local.
                leftColumns(1)(1) = "𒁹"
                leftColumns(2)(1) = "𒄭"
                rightColumns(2) = {"", "𒐬", "𒐭", "𒐮", "𒐰", "𒐱"}
                leftColumns(3) = {"", "𒐲", "𒐳"}
                rightColumns(3) = {""}
                countSigns(0) = "𒁹"
                countSigns(1) = ChrW(&HDB95) & ChrW(&HDDCE)
                countSigns(2) = "𒁹" + unitSigns(2)
                countSigns(3) = "𒁹" + unitSigns(3)
                countSigns(4) = "𒁹" + unitSigns(4)
                countSigns(5) = "𒁹" + unitSigns(5)
            Case TokuteiGaijiFNM
                leftColumns(1) = {"", ChrW(&HE480), ChrW(&HE481), ChrW(&HE482), ChrW(&HE483), ChrW(&HE484), ChrW(&HE485), ChrW(&HE486), ChrW(&HE487), ChrW(&HE488)}
                rightColumns(1) = {"", ChrW(&HE489), ChrW(&HE48A), ChrW(&HE48B), ChrW(&HE48C), ChrW(&HE48D)}
                bigSigns = {"", ChrW(&HE490), ChrW(&HE491), ChrW(&HE492), ChrW(&HE493), ChrW(&HE494), ChrW(&HE495), ChrW(&HE496), ChrW(&HE497), ChrW(&HE498)}
                bigSignsRight = {"", ChrW(&HE499), ChrW(&HE49A), ChrW(&HE49B), ChrW(&HE49C), ChrW(&HE49D)}
                pairSigns = {"", ChrW(&HE49E), ChrW(&HE49F)}
                emptySigns = {""}
                leftColumns(2) = bigSigns
                rightColumns(2) = bigSignsRight
                leftColumns(3) = pairSigns
                rightColumns(3) = emptySigns

                countSigns = {ChrW(&HE480), ChrW(&HE489), ChrW(&HE48A), ChrW(&HE48B), ChrW(&HE48C), ChrW(&HE48D)}
        End Select

        countRow = ""
        For idx = 0 To countSigns.Length - 1
            If idx > 0 Then countRow = countRow + " "
            countRow = countRow + countSigns(idx)
        Next

        chosenSigns = {}
        ' Index 0 of both arrays is baseSign alone because unitSigns(0) is empty; longSigns has
        ' six entries and shortSigns has four.
        longSigns = {baseSign, baseSign + unitSigns(1), baseSign + unitSigns(2), baseSign + unitSigns(3), baseSign + unitSigns(4), baseSign + unitSigns(5)}
        shortSigns = {baseSign, baseSign + unitSigns(1), baseSign + unitSigns(2), baseSign + unitSigns(3)}

        ' A wCUN(2) outside 0 to 4 leaves chosenSigns empty, so chosenRow becomes an empty string.
        Select Case wCUN(2)
            Case 0, 1
                ' For the two values with a distinct alternate set, when wCUN(3) is 1 the last two
                ' long composites use alternate units.
                If (CuneiFNM = "Akkadian" Or CuneiFNM = TokuteiGaijiFNM) And wCUN(3) = 1 Then
                    longSigns(4) = baseSign + altUnitSigns(4)
                    longSigns(5) = baseSign + altUnitSigns(5)
                End If
                chosenSigns = longSigns
            Case 2, 3, 4
                chosenSigns = shortSigns
        End Select

        chosenRow = ""
        For idx = 0 To chosenSigns.Length - 1
            If idx > 0 Then chosenRow = chosenRow + " "
            chosenRow = chosenRow + chosenSigns(idx)
        Next

        columnTip = ""
        chosenLine = ""

        displaySigns = {}

        ' wCUN(4) = 0 shows the composite row, and any other value shows the count row. baseSign
        ' is reassigned to the first entry of the chosen set so that baseVariants(0) below matches
        ' it.
        Select Case wCUN(2)
            Case 0, 1
                columnTip = chosenRow + vbNewLine + countRow
                If wCUN(4) = 0 Then
                    baseSign = chosenSigns(0)
                    chosenLine = chosenRow
                    displaySigns = chosenSigns
                Else
                    baseSign = countSigns(0)
                    chosenLine = countRow
                    displaySigns = countSigns
                End If
            Case 2, 3, 4
                ' Here the tail of full unit signs leads the tip. baseSign becomes full entry 6
                ' from the plain or alternate set, or the first short composite when wCUN(4) is
                ' nonzero.
                columnTip = unitTail + vbNewLine + chosenRow
                If wCUN(4) = 0 Then
                    If wCUN(3) = 0 Then
                        baseSign = unitSignsFull(6)
                    Else
                        baseSign = altUnitSignsFull(6)
                    End If
                    chosenLine = unitTail
                Else
                    baseSign = chosenSigns(0)
                    chosenLine = chosenRow
                End If
                ' activeUnitSigns refers to unitSignsFull or altUnitSignsFull, so these writes
                ' change entries 6 to 9 of that array in place, while unitTail and the tail rows
                ' keep the text they were built with. With wCUN(4) nonzero the four short
                ' composites fill those slots, which fits because shortSigns has exactly four
                ' entries.
                For idx = 6 To 9
                    If wCUN(4) = 0 Then
                        If wCUN(3) = 0 Then
                            activeUnitSigns(idx) = unitSignsFull(idx)
                        Else
                            activeUnitSigns(idx) = altUnitSignsFull(idx)
                        End If
                    Else
                        activeUnitSigns(idx) = chosenSigns(idx - 6)
                    End If
                Next
        End Select

        If TTSet = True Then ToolTip1.SetToolTip(CBcf01, columnTip)

        ' Replaces the initial base variant with the baseSign chosen above, so CBcf02 and the
        ' later tips list the selected base first.
        baseVariants(0) = baseSign

        baseTip = ""
        For idx = 0 To baseVariants.Length - 1
            If idx > 0 Then baseTip = baseTip + vbNewLine
            baseTip = baseTip + baseVariants(idx)
        Next

        If TTSet = True Then ToolTip1.SetToolTip(CBcf02, baseTip)

        displayRow = ""
        ' displaySigns is a filled array only when wCUN(2) is 0 or 1. Its first entry becomes the
        ' base variant picked by wCUN(5), which must be 0 to 2. Because displaySigns shares its
        ' array with chosenSigns or countSigns, that entry changes there too, after chosenRow and
        ' countRow were already built.
        If wCUN(2) = 0 Or wCUN(2) = 1 Then
            displaySigns(0) = baseVariants(wCUN(5))
            For idx = 0 To displaySigns.Length - 1
                ' Each sign is followed by a space, and TrimEnd removes the trailing one; {"a",
                ' "b"} gives "a b".
                displayRow = displayRow + displaySigns(idx) + " "
            Next
            displayRow = displayRow.TrimEnd
        End If

        headLine = entryRow + "  " + unitLine

        ' The compact tip repeats headLine three times. It ends with the suffix picked by wCUN(6),
        ' which must be 0 to 2, then five spaces and displayRow, which is empty when wCUN(2) is 2
        ' to 4.
        compactTip = headLine + vbNewLine +
            headLine + vbNewLine +
            headLine + vbNewLine +
            suffixSigns(wCUN(6)) + "     " + displayRow

        ' Joins all ten active entries; entry 0 is empty, so the row begins with a space.
        For idx = 0 To activeUnitSigns.Length - 1
            If idx > 0 Then
                activeUnitRow = activeUnitRow + " "
            End If
            activeUnitRow = activeUnitRow + activeUnitSigns(idx)
        Next

        ' With TTSet True the fixed RBcf20 receives the tip; otherwise RBcf(1)(wCUN(1)) does.
        ' Later calls below may replace that same radio tooltip, and the last SetToolTip call
        ' wins.
        If TTSet = True Then
            ToolTip1.SetToolTip(RBcf20, compactTip)
        Else
            ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), compactTip)
        End If

        gridTip = ""
        gridTip = headLine + vbNewLine
        appendClosing = False
        signTip = ""
        ' When wCUN(1) is 1 or 2, wCUN(2) is 0 or 1 and wCUN(7) is 0, grid row 3 is rebuilt from
        ' row 2 with closingSigns(1) appended to each sign. The new arrays have 11 and 7 slots,
        ' and any slot the copy loop leaves unfilled stays Nothing, which concatenates as empty
        ' text.
        If (wCUN(1) = 1 Or wCUN(1) = 2) AndAlso
            (wCUN(2) = 0 Or wCUN(2) = 1) AndAlso
            wCUN(7) = 0 Then

            appendClosing = True
            leftColumns(3) = New String(10) {}
            For idx = 0 To leftColumns(2).Length - 1
                leftColumns(3)(idx) = leftColumns(2)(idx) + closingSigns(1)
            Next
            rightColumns(3) = New String(6) {}
            For idx = 0 To rightColumns(2).Length - 1
                rightColumns(3)(idx) = rightColumns(2)(idx) + closingSigns(1)
            Next
        End If

        ' limitColumns caps how many left signs each row shows and pads the rest with filler. Only
        ' the listed CuneiFNM cases set it, and filler is a dot for two values and a space
        ' otherwise.
        limitColumns = False
        filler = " "
        Select Case CuneiFNM
            Case "Akkadian"
                limitColumns = True
                filler = "."
            Case "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB"
                limitColumns = True
                filler = " "
            Case TokuteiGaijiFNM
                filler = "."
        End Select

        firstRow = 1
        limit = 0
        ' For this one CuneiFNM value the grid skips row 1 and begins with headLine twice instead.
        If CuneiFNM = "Assyrian" Then
            firstRow = 2
            gridTip = headLine + vbNewLine + headLine + vbNewLine
        End If
        ' Worked example for row 1 with limitColumns and ten left entries: columns 1 to 5 show
        ' signs and columns 6 to 9 show filler, all separated by spaces, while rows 2 and 3 show
        ' three signs. Without limitColumns every left entry is shown. Column 0 is never read.
        For row = firstRow To 3
            For col = 1 To leftColumns(row).Length - 1
                If col > 1 Then
                    ' In a rebuilt row 3 the GoTo skips the separating space. The single shown
                    ' sign carries its own trailing space instead, so only column 1 appears,
                    ' followed by bare fillers.
                    If appendClosing And row = 3 Then
                        GoTo ContinueArgs
                    End If
                    gridTip = gridTip + " "
                End If
ContinueArgs:
                If limitColumns = True Then
                    If appendClosing And row = 3 Then
                        limit = 1
                    ElseIf row = 1 Then
                        limit = 5
                    Else
                        limit = 3
                    End If
                    If col <= limit Then
                        gridTip = gridTip + leftColumns(row)(col)
                        If appendClosing And row = 3 Then gridTip = gridTip + " "
                    Else
                        gridTip = gridTip + filler
                    End If
                Else
                    If appendClosing And row = 3 Then
                        limit = 1
                    Else
                        limit = leftColumns(row).Length - 1
                    End If
                    If col <= limit Then
                        gridTip = gridTip + leftColumns(row)(col)
                        If appendClosing And row = 3 Then gridTip = gridTip + " "
                    Else
                        gridTip = gridTip + filler
                    End If
                End If
            Next

            ' The two-space gap between the left and right halves is left out for a rebuilt row 3.
            If appendClosing And row = 3 Then
            Else
                gridTip = gridTip + "  "
            End If

            ' Right columns normally show every entry from 1 on, since the limit is 0. In a
            ' rebuilt row 3, columns 1 to 4 become filler, and columns 5 and 6 each get a space
            ' before their sign.
            For col = 1 To rightColumns(row).Length - 1
                If col > 1 Then
                    If appendClosing And row = 3 Then
                        GoTo ContinueSpargs
                    End If
                    gridTip = gridTip + " "
                End If
ContinueSpargs:

                If appendClosing And row = 3 Then
                    limit = 4
                Else
                    limit = 0
                End If
                If col > limit Then
                    If appendClosing And row = 3 Then gridTip = gridTip + " "
                    gridTip = gridTip + rightColumns(row)(col)
                Else
                    gridTip = gridTip + filler
                End If
            Next
            ' Rows are separated by newlines except after row 3, so text appended to gridTip
            ' continues on its last line.
            If row < 3 Then gridTip = gridTip + vbNewLine
        Next

        Select Case CuneiFNM
            ' These three CuneiFNM values give RBcf21 the compact tip instead of the grid.
            Case "CuneiformNAOutline", "Santakku", "UllikummiA"
                If TTSet = True Then
                    ToolTip1.SetToolTip(RBcf21, compactTip)
                Else
                    ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), compactTip)
                End If
            Case Else
                If TTSet = True Then
                    ToolTip1.SetToolTip(RBcf21, gridTip + "     " + suffixSigns(wCUN(6)) + "     " + displayRow)
                Else
                    ' Without TTSet, wCUN(1) = 5 leaves the radio tooltip as set earlier, and
                    ' values 1, 2 or 4 show the grid only when wCUN(2) is 1.
                    Select Case wCUN(1)
                        Case 5
                        Case 1, 2, 4
                            If wCUN(2) = 1 Then
                                ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), gridTip + "     " + suffixSigns(wCUN(6)) + "     " + displayRow)
                            Else
                                ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), compactTip)
                            End If
                        Case 0, 3
                            ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), compactTip)
                    End Select
                End If
        End Select

        ' The static tip stacks the entry row, the active unit row and a line holding the suffix,
        ' the base variant and endSign. Without TTSet it replaces the radio tooltip only when
        ' wCUN(2) is 2.
        staticTip = entryRow + vbNewLine + activeUnitRow
        staticTip = staticTip + vbNewLine + suffixSigns(wCUN(6)) + "     " + baseVariants(wCUN(5)) + "    " + endSign

        If TTSet = True Then
            ToolTip1.SetToolTip(RBcf22, staticTip)
        ElseIf wCUN(2) = 2 Then
            ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), staticTip)
        End If

        Dim DiMIfEndLine As String = ""
        Dim DiMIfBeginLine As String = ""
        ' Where openingSigns has two entries, wCUN(7) picks the opening sign and the closing sign
        ' stays at index 0; otherwise wCUN(7) picks the closing sign. Either way wCUN(7) must be 0
        ' or 1.
        If wCUN(1) = 3 Or CuneiFNM = "UllikummiA" Then
            DiMIfEndLine = closingSigns(0)
            DiMIfBeginLine = openingSigns(wCUN(7))
        Else
            DiMIfEndLine = closingSigns(wCUN(7))
            DiMIfBeginLine = openingSigns(0)
        End If

        If TTSet = True Then
            ToolTip1.SetToolTip(RBcf23, staticTip + "    " + DiMIfEndLine)
            ToolTip1.SetToolTip(RBcf24, staticTip + "    " + DiMIfEndLine + "    " + DiMIfBeginLine)
            ' CBcf04 gets an empty tip when wCUN(2) is 0. For 1 it gets signTip, which stays empty
            ' unless a listed CuneiFNM and a wCUN(1) of 1 or 2 apply. Any other value gets
            ' closingTip.
            Select Case wCUN(2)
                Case 0
                    ToolTip1.SetToolTip(CBcf04, "")
                Case 1
                    Select Case CuneiFNM
                        Case "Akkadian", "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB", TokuteiGaijiFNM
                            If wCUN(1) = 1 Or wCUN(1) = 2 Then
                                ' bigSigns entries 1 and 2 get the closing sign and a space, and
                                ' entries 3 to 9 become seven fillers; on the right only entry 5
                                ' is shown, after four fillers.
                                For idx = 1 To bigSigns.Length - 1
                                    If idx < 3 Then
                                        signTip = signTip + bigSigns(idx) + closingSigns(1) + " "
                                    Else
                                        signTip = signTip + filler
                                    End If
                                Next
                                For idx = 1 To bigSignsRight.Length - 1
                                    If idx > 4 Then
                                        signTip = signTip + " " + bigSignsRight(idx) + closingSigns(1)
                                    Else
                                        signTip = signTip + filler
                                    End If
                                Next

                                signTip = signTip + vbNewLine + pairSigns(1) + "  " + pairSigns(2)
                            End If
                    End Select
                    ToolTip1.SetToolTip(CBcf04, signTip)
                Case Else
                    ToolTip1.SetToolTip(CBcf04, closingTip)
            End Select
        Else
            ' These run after the earlier assignments. For wCUN(2) = 3 the radio tooltip ends as
            ' the static tip plus the end sign, and for 4 the begin sign is added as well.
            Select Case wCUN(2)
                Case 3
                    ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), staticTip + "    " + DiMIfEndLine)
                Case 4
                    ToolTip1.SetToolTip(RBcf(1)(wCUN(1)), staticTip + "    " + DiMIfEndLine + "    " + DiMIfBeginLine)
            End Select
        End If

        ' The standard tip for RBcf15 uses its own sign sets and is set whatever TTSet is. It
        ' shares only entryRow, filler, CuneiFNM and the wCUN(3) and wCUN(7) choices with the work
        ' above. tabSign ends with a tab character.
        tabSign = "𒃷" + ChrW(&H9)
        dimSign = "𒃲"
        headerSigns = "𒑘" + "  " + "𒑙"
        pairLine = "𒐲" + "  " + "𒐳"
        plainUnits = {"𒌋", "𒎙", "𒌍", "𒐏", "𒐐", "𒐑", "𒐒", "𒐓", "𒐔"}
        variantUnits = {"𒌋", "𒎙", "𒌍", "𒑩", "𒑪", "𒑫", "𒑬", "𒑭", "𒑮"}
        shownUnits = {}
        fractionSigns = {"𒐴", "𒐵", "𒐶", "𒐸", "𒐹"}
        largeSigns = {"𒄭", "𒐣", "𒐤", "𒐦", "𒐧", "𒐨", "𒐩", "𒐪", "𒐫"}
        largeSignsRight = {"𒐬", "𒐭", "𒐮", "𒐰", "𒐱"}
        ' shownUnits starts as the same array as plainUnits, so the entry 1 edit in the next
        ' branch also changes plainUnits, which the RBcf15 overview below reads.
        shownUnits = plainUnits
        Select Case CuneiFNM
            Case "Akkadian"
                variantUnits = {"𒌋", "𒎙", "𒌍", "𒑩", "𒑪", "𒑫", "𒑬", "𒑭", "𒑮"}
                If wCUN(3) = 1 Then shownUnits = variantUnits
            Case "Noto Sans Cuneiform", "CuneiformComposite", "CuneiformOB"
                variantUnits = {"𒌋", "𒎙", "𒌍", "𒐏", "𒐐", "𒐑", "𒐒", "𒐓", "𒐔"}
                shownUnits(1) = "𒌋𒌋"
                variantUnits(1) = "𒌋𒌋"
            Case TokuteiGaijiFNM
                tabSign = ChrW(&HE48E)
                dimSign = ChrW(&HE22D)
                headerSigns = ChrW(&HE22E) + "  " + ChrW(&HE22F)
                pairLine = ChrW(&HE49E) + "  " + ChrW(&HE49F)
                plainUnits = {ChrW(&HE230), ChrW(&HE231), ChrW(&HE232), ChrW(&HE4A9), ChrW(&HE4AA), ChrW(&HE4AB), ChrW(&HE4AC), ChrW(&HE4AD), ChrW(&HE4AE)}
                variantUnits = {ChrW(&HE230), ChrW(&HE231), ChrW(&HE232), ChrW(&HE233), ChrW(&HE234), ChrW(&HE235), ChrW(&HE236), ChrW(&HE237), ChrW(&HE238)}
                shownUnits = plainUnits
                fractionSigns = {ChrW(&HE23B), ChrW(&HE23C), ChrW(&HE23D), ChrW(&HE23E), ChrW(&HE23F)}
                largeSigns = {ChrW(&HE490), ChrW(&HE491), ChrW(&HE492), ChrW(&HE493), ChrW(&HE494), ChrW(&HE495), ChrW(&HE496), ChrW(&HE497), ChrW(&HE498)}
                largeSignsRight = {ChrW(&HE499), ChrW(&HE49A), ChrW(&HE49B), ChrW(&HE49C), ChrW(&HE49D)}
                If wCUN(3) = 1 Then shownUnits = variantUnits
        End Select

        unitsLine = ""
        ' Each unit is followed by a space and each fraction is preceded by one, so two spaces
        ' separate the last unit from the first fraction.
        For idx = 0 To shownUnits.Length - 1
            unitsLine = unitsLine + shownUnits(idx) + " "
        Next

        For idx = 0 To fractionSigns.Length - 1
            unitsLine = unitsLine + " " + fractionSigns(idx)
        Next

        largeLine = ""
        ' Except under TokuteiGaijiFNM, only the first three large signs are shown, and the other
        ' six become filler, each followed by a space; TokuteiGaijiFNM shows all nine.
        For idx = 0 To largeSigns.Length - 1
            If CuneiFNM <> TokuteiGaijiFNM Then
                If idx < 3 Then
                    largeLine = largeLine + largeSigns(idx) + " "
                Else
                    largeLine = largeLine + filler + " "
                End If
            Else
                largeLine = largeLine + largeSigns(idx) + " "
            End If
        Next

        For idx = 0 To largeSignsRight.Length - 1
            largeLine = largeLine + " " + largeSignsRight(idx)
        Next

        dimLine = ""
        ' With wCUN(7) = 0 the line holds large entries 0 to 2 with dimSign, then six fillers,
        ' then two more fillers, then right entries 2 to 4 with dimSign; any other wCUN(7) uses
        ' the pair line instead.
        If wCUN(7) = 0 Then
            For idx = 0 To largeSigns.Length - 1
                If idx < 3 Then
                    dimLine = dimLine + largeSigns(idx) + dimSign + " "
                Else
                    dimLine = dimLine + filler
                End If
            Next

            For idx = 0 To largeSignsRight.Length - 1
                If idx > 1 Then
                    dimLine = dimLine + " " + largeSignsRight(idx) + dimSign
                Else
                    dimLine = dimLine + filler
                End If
            Next
        Else
            dimLine = pairLine
        End If

        standardTip = entryRow + "    " + headerSigns + "          " +
            tabSign + vbNewLine +
            unitsLine + vbNewLine +
            largeLine + vbNewLine +
            dimLine

        ToolTip1.SetToolTip(RBcf15, standardTip)

        ' When RBcf15 is checked, the CBcf00 and CBcf04 tooltips set above are replaced, whatever
        ' TTSet is. CBcf00 gets plain versus variant units and CBcf04 gets the large signs.
        If RBcf15.Checked Then
            unitsOverview = ""
            For idx = 0 To plainUnits.Length - 1
                If idx > 0 Then
                    unitsOverview = unitsOverview + " "
                End If
                unitsOverview = unitsOverview + plainUnits(idx)
            Next
            unitsOverview = unitsOverview + vbNewLine
            For idx = 0 To variantUnits.Length - 1
                If idx > 0 Then
                    unitsOverview = unitsOverview + " "
                End If
                unitsOverview = unitsOverview + variantUnits(idx)
            Next
            ToolTip1.SetToolTip(CBcf00, unitsOverview)

            largeOverview = ""
            ' Here only large entries 0 and 1 carry dimSign and seven fillers follow; on the right
            ' only entry 4 is shown, after four fillers.
            For idx = 0 To largeSigns.Length - 1
                If idx < 2 Then
                    largeOverview = largeOverview + largeSigns(idx) + dimSign + " "
                Else
                    largeOverview = largeOverview + filler
                End If
            Next
            For idx = 0 To largeSignsRight.Length - 1
                If idx > 3 Then
                    largeOverview = largeOverview + " " + largeSignsRight(idx) + dimSign
                Else
                    largeOverview = largeOverview + filler
                End If
            Next

            largeOverview = largeOverview + vbNewLine + pairLine
            ToolTip1.SetToolTip(CBcf04, largeOverview)
        End If

    End Sub

End Class
