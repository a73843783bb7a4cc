Imports Xunit

''' <summary>The numeral previews of the settings dialog as their options change, as the user sets them.</summary>
Public Class NumeralOptionsTests

    ''' <summary>The sign k times over.</summary>
    Private Shared Function Times(sign As String, k As Integer) As String
        Return String.Concat(Enumerable.Repeat(sign, k))
    End Function

    <Fact>
    Public Sub LevantinePreviewWritesTheChosenScriptsSigns()
        Dim d = SettingsDialogTests.Settings()
        d.RBlv10.Checked = True
        Assert.Equal("[19,876]→　𐡚𐡚𐡛𐡜𐡜𐡜𐡝𐡙𐡚𐡚𐡞𐡚𐡚𐡚𐡟𐡘", d.LBlev.Text)
        d.RBlv60.Checked = True
        Assert.Equal("[198]→　𐡻𐡽𐡾𐡿𐡿𐡿𐡿𐡿𐡿𐡿𐡿𐡿", d.LBlev.Text)
        d.RBlv80.Checked = True
        Assert.Equal("[198]→　𐣻𐣻𐣻𐣼𐣽𐣾𐣾𐣾𐣾𐣿𐣻", d.LBlev.Text)
        d.RBlv00.Checked = True
        Assert.Equal("[198]→　𐤚𐤛𐤛𐤗𐤘𐤘𐤘𐤘𐤙𐤖", d.LBlev.Text)
        Dim e As String = ""
        SettingsDialogTests.F1.LevantinesStyle("4", e, {7, 0, 0, 0, 1})
        Assert.Equal("𐢫", e)
    End Sub

    <Fact>
    Public Sub ScriptChoicesPickTheirLetters()
        Dim d = SettingsDialogTests.Settings()
        d.RBbh01.Checked = True
        Assert.Equal("[1,987]→　𑁧𑁯𑁮𑁭", d.LBbrh.Text)
        d.RBbh10.Checked = True
        Assert.Equal("[1,987]→　𑇴𑇳𑇩𑇱𑇧", d.LBbrh.Text)
        d.RBbh00.Checked = True
        Assert.Equal("[1,987]→　𑁥𑁤𑁚𑁢𑁘", d.LBbrh.Text)
        d.RBoa10.Checked = True
        Assert.Equal("[91]→　𐪟𐪟𐪟𐪟𐪞𐪝", d.LBoab.Text)
        d.RBoa00.Checked = True
        Assert.Equal("[1,987]→　𐩱𐩣𐩣𐩣𐩣𐩣𐩣𐩣𐩣𐩣𐩾𐩲𐩲𐩲𐩭𐩽𐩽", d.LBoab.Text)
        d.RBggt0.Checked = True
        Assert.Equal("[19,876]→　ႠჅჀႷႭႥ", d.LBgrg.Text)
        d.RBggt2.Checked = True
        Assert.Equal("[19,876]→　აჵჰყოვ", d.LBgrg.Text)
        d.RBh01.Checked = True
        Assert.Equal("[1,987]→　א׳ץפ״ז", d.LBheb.Text)
        d.RBh10.Checked = True
        Assert.Equal("[1,987]→　תתרץפ״ז", d.LBheb.Text)
        d.RBh00.Checked = True
        d.RBh11.Checked = True
        d.RBa31.Checked = True
        Assert.Equal("[1,987]→　شغفز", d.LBabj.Text)
        d.RBa30.Checked = True
        Assert.Equal("[1,987]→　غظفز", d.LBabj.Text)
        d.RBc00.Checked = True
        Assert.Equal("[198,765]→　҂РЧИѰѮЄ҃", d.LBcyr.Text)
        d.RBc01.Checked = True
        d.RBhg01.Checked = True
        Assert.Equal("[1,987]→　𓆼" & Times("𓍢", 9) & Times("𓎆", 8) & Times("𓐄", 7), d.LBhie.Text)
        d.RBhg00.Checked = True
        Dim hieratic As String = ChrW(&HE106) & ChrW(&HE117) & ChrW(&HE128) & ChrW(&HE130)
        d.RBeg01.Checked = True
        d.RBeg00.Checked = True
        Assert.Equal("[1,987]→　" & hieratic, d.LBegy.Text)
        d.RBeg11.Checked = True
        Assert.Equal("[1,987]→　" & StrReverse(hieratic), d.LBegy.Text)
        d.RBeg10.Checked = True
        d.RBcp01.Checked = True
        Assert.Equal("[1,987]→　ⲁ͇ⳁⲡⲍ", d.LBcpt.Text)
        d.RBcp00.Checked = True
        Assert.Equal("[1,987]→　Ⲁ͇ⳀⲠⲌ", d.LBcpt.Text)
        d.RBcf01.Checked = True
        Assert.Equal("[1,987]→　𒌍𒐈𒑂", d.LBcun.Text)
        d.RBcf00.Checked = True
        Assert.Equal("[1,987]→　𒌍𒐈𒑃", d.LBcun.Text)
    End Sub

    <Fact>
    Public Sub FormatOptionsShapeThePreview()
        Dim d = SettingsDialogTests.Settings()
        d.RBg50.Checked = True
        d.RBgt0.Checked = True
        Assert.Equal("[198,765]→　͵ΡϞΗΨΞΕʹ", d.LBgrI.Text)
        d.RBg51.Checked = True
        d.RBgt1.Checked = True
        Assert.Equal("[198,765]→　͵ρϟηψξε", d.LBgrI.Text)
        d.RBgtg0.Checked = True
        Assert.Equal("[198]→　𐍂𐍁𐌷", d.LBgth.Text)
        Assert.Equal(6, d.GothicLine(2))
        d.RBgtg4.Checked = True
        Assert.Equal("[198]→　•𐍂𐍁𐌷•", d.LBgth.Text)
        d.RBay31.Checked = True
        d.RBays2.Checked = True
        Assert.Equal("[1,987]→　षछधि", d.LBary.Text)
        d.RBay30.Checked = True
        d.RBays0.Checked = True
        Assert.Equal("[1,987]→　धिष्छ", d.LBary.Text)
        d.CbxKatapayadi.Checked = False
        Assert.Equal("[1,987]→　कझजछ", d.LBkpd.Text)
        d.CbxKatapayadi.Checked = True
        Assert.Equal("[1,987]→　छजझक", d.LBkpd.Text)
        d.CbxHebrewGershaim.Checked = False
        Assert.Equal("[1,987]→　א׳תתקפז", d.LBheb.Text)
        d.CbxHebrewGershaim.Checked = True
        d.RBep02.Checked = True
        Assert.Equal("[1,987]→　𐋡𐋠̃̃𐋻̃𐋱̃𐋧̃", d.LBcpE.Text)
        d.RBep00.Checked = True
        Assert.Equal("[1,987]→　𐋡𐋠𐋻𐋱𐋧", d.LBcpE.Text)
        d.RBrt4.Checked = True
        Assert.Equal("[11,987]→　ⅩⅠ ⅭⅯⅬⅩⅩⅩⅦ", d.LBrom.Text)
        d.CheckBoxRoman1.Checked = False
        d.RBrt0.Checked = True
        Assert.Equal("[11,987]→　XI DCCCCLXXXVII", d.LBrom.Text)
        d.CheckBoxRoman1.Checked = True
        d.CbxRumi2.Checked = False
        Assert.Equal("[1,987]→　𐹠𐹺𐹰𐹦", d.LBrum.Text)
        d.CbxRumi2.Checked = True
        Assert.Equal("[1,987]→　𐹦𐹰𐹺𐹠", d.LBrum.Text)
        Assert.Equal(6, d.RumiLine(3))
    End Sub

    <Fact>
    Public Sub SavedOptionsShowInThePreviewsWhenTheDialogOpensAgain()
        Dim d = SettingsDialogTests.Settings()
        d.RBrt4.Checked = True
        Dim roman As String = d.LBrom.Text
        SettingsDialogTests.Press(d.OK_Button)
        ' Shown again, the dialog imports the saved settings as a restart does.
        d.Hide()
        d = SettingsDialogTests.Settings()
        Try
            Assert.Equal(roman, d.LBrom.Text)
            Assert.StartsWith("[", d.LBgla.Text)
        Finally
            d.RBrt0.Checked = True
            SettingsDialogTests.Press(d.OK_Button)
        End Try
    End Sub

    <Fact>
    Public Sub BraillePreviewFollowsItsSignAndGroupingOptions()
        Dim d = SettingsDialogTests.Settings()
        Dim was = {d.RBbr00, d.RBbr01, d.RBbr10, d.RBbr11, d.RBbr12, d.RBbr13}.Where(Function(r) r.Checked).ToList()
        Try
            d.RBbr01.Checked = True
            d.RBbr13.Checked = True
            Assert.Equal("[-19,876]→　⠤⠼⠁⠊⠓⠛⠋", d.LBbri.Text)
            ' The word マイナス, and the 位取り点 every three digits.
            d.RBbr00.Checked = True
            d.RBbr12.Checked = True
            Assert.Equal("[-19,876]→　⠵⠃⠅⠹⠼⠁⠊⠄⠓⠛⠋", d.LBbri.Text)
            ' 万 from the user's table, each group after its number sign.
            d.RBbr10.Checked = True
            Assert.Equal("[-19,876]→　⠵⠃⠅⠹⠼⠁⠵⠴⠼⠊⠓⠛⠋", d.LBbri.Text)
            Dim e As String = ""
            SettingsDialogTests.F1.BrailleStyle("100200030", e, {1, 0}, True)
            Assert.Equal("⠼⠁⠊⠩⠼⠃⠚⠵⠴⠼⠉⠚", e)
            SettingsDialogTests.F1.BrailleStyle("100200030", e, {1, 1}, True)
            Assert.Equal("⠼⠁⠊⠩⠼⠚⠚⠃⠚⠵⠴⠼⠚⠚⠉⠚", e)
        Finally
            For Each r In was : r.Checked = True : Next
        End Try
    End Sub

    <Fact>
    Public Sub MayaAndCountingRodPreviewsFollowTheirOptions()
        Dim d = SettingsDialogTests.Settings()
        Dim maya = {d.RBmay0, d.RBmay1, d.RBmay2, d.RBmay3, d.RBmay4, d.RBmay5, d.RBmay6}.FirstOrDefault(Function(r) r.Checked)
        Dim rods As Boolean = d.CbxCountingRods.Checked
        Try
            ' E and F take the 特定外字 of the horizontal and the vertical signs.
            d.RBmay4.Checked = True
            Assert.Equal("[1,987]→　" & ChrW(&HE244) & ChrW(&HE253) & ChrW(&HE247), d.LBmay.Text)
            d.RBmay5.Checked = True
            Assert.Equal("[1,987]→　" & ChrW(&HE264) & ChrW(&HE273) & ChrW(&HE267), d.LBmay.Text)
            d.CbxCountingRods.Checked = False
            Assert.StartsWith("[1,987]→　", d.LBcrd.Text)
            d.CbxCountingRods.Checked = True
            Assert.StartsWith("[-1,987]→　", d.LBcrd.Text)
        Finally
            If maya IsNot Nothing Then maya.Checked = True
            d.CbxCountingRods.Checked = rods
        End Try
    End Sub

    <Fact>
    Public Sub GothicOverlineMarksAndAryabhataTwoLetterTeens()
        Dim d = SettingsDialogTests.Settings()
        Try
            ' The combining macron over each letter, or the overline joined from letter to letter.
            d.RBgtg1.Checked = True
            Assert.Equal("[198]→　𐍂" & ChrW(&H304) & "𐍁" & ChrW(&H304) & "𐌷" & ChrW(&H304), d.LBgth.Text)
            d.RBgtg2.Checked = True
            Assert.Equal("[198]→　𐍂" & ChrW(&H305) & "𐍁" & ChrW(&H305) & "𐌷" & ChrW(&H305), d.LBgth.Text)
            ' [19] as [10] + [9].
            d.RBay31.Checked = True
            d.RBays0.Checked = True
            d.RBay21.Checked = True
            Assert.Equal("[1,987]→　ञझिषछ", d.LBary.Text)
        Finally
            d.RBgtg4.Checked = True
            d.RBay20.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub CuneiformTypeChangeLeavesThePreviewAFontToPaintWith()
        Dim d = SettingsDialogTests.Settings()
        Dim was = {d.RBcf10, d.RBcf11, d.RBcf12, d.RBcf13, d.RBcf14, d.RBcf15}.First(Function(r) r.Checked)
        Try
            ' No cuneiform font is installed here, so a type change always sets the recommended one.
            If was Is d.RBcf12 Then d.RBcf10.Checked = True Else d.RBcf12.Checked = True
            Using bmp As New Drawing.Bitmap(d.LBcun.Width, d.LBcun.Height)
                d.LBcun.DrawToBitmap(bmp, d.LBcun.ClientRectangle)
            End Using
        Finally
            was.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub CuneiformTooltipsOfUllikummiAAndAssurbanipal()
        Dim d = SettingsDialogTests.Settings()
        ' As the dialog builds them for the preview's font (neither font is installed here).
        Dim build = Sub(opt As Integer(), font As String)
                        Dim rows(5)() As String
                        For Each m In {"CuneiOnes_SetToolTips", "CuneiOPTn_SetToolTips"}
                            d.GetType().GetMethod(m, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(d, {True, opt, rows, font})
                        Next
                    End Sub
        build({0, 1, 0, 0, 0, 0, 0, 0, 1}, "UllikummiA")
        Assert.EndsWith("    𒇷𒅎", d.ToolTip1.GetToolTip(d.RBcf23), StringComparison.Ordinal)
        build({0, 0, 0, 0, 0, 0, 0, 0, 1}, "Assurbanipal")
        ' The grid: the ones of the table, then the same with 𒄭 for the one.
        Dim grid = d.ToolTip1.GetToolTip(d.RBcf21).Split({vbNewLine}, StringSplitOptions.None)
        Assert.StartsWith("𒁹 𒈫 𒐈 𒍝", grid(1), StringComparison.Ordinal)
        Assert.StartsWith("𒄭 𒈫 𒐈 𒍝", grid(2), StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub MarkStylesRunThroughTheirSigns()
        Dim d = SettingsDialogTests.Settings()
        For Each c In {d.CBXmk0, d.CBXmk1}
            Dim styles = c.Items.Cast(Of String)()
            Assert.Contains("⠚⠁⠃⠉⠙⠑⠋⠛⠓⠊", styles)
            ' The weekdays in parentheses from 日 and from 月.
            Assert.Equal(2, styles.Count(Function(s) s.Contains("㈫㈬㈭")))
        Next
        For Each run In {"㊻㊼㊽", "ⓛⓜⓝ", "ΛΜΝ", "𝜕𝜖𝜗𝜘𝜙𝜚𝜛"}
            Assert.Contains(d.CBXmk1.Items.Cast(Of String)(), Function(s) s.Contains(run))
        Next
    End Sub

    <Fact>
    Public Sub AryabhataWritesThirtySevenAndAHundredAsChosen()
        SettingsDialogTests.Settings()
        Dim e As String = ""
        ' [10,000], a [100] of hundreds, with ह in its place (हि), or carried on as कु; [37] as [30] + [7] or as [21] + [16].
        SettingsDialogTests.F1.AryabhataStyle("10037", e, {0, 0, 0, 0, 0})
        Assert.Equal("हिय्छ", e)
        SettingsDialogTests.F1.AryabhataStyle("10037", e, {1, 1, 0, 0, 0})
        Assert.Equal("कुप्त", e)
    End Sub

    <Fact>
    Public Sub HieroglyphsRunRightToLeftWhenAsked()
        Dim d = SettingsDialogTests.Settings()
        Try
            d.RBhg01.Checked = True
            d.RBhg20.Checked = True
            Assert.Equal("[1,987]→　" & Times("𓐄", 7) & Times("𓎆", 8) & Times("𓍢", 9) & "𓆼", d.LBhie.Text)
        Finally
            d.RBhg25.Checked = True
            d.RBhg00.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub HieroglyphsRunDownAndTakeTheVendorSetsSigns()
        Dim d = SettingsDialogTests.Settings()
        Try
            d.RBhg01.Checked = True
            ' ↳: a place a line, the tens and then the units in the last.
            d.RBhg24.Checked = True
            Assert.Equal("[1,987]→　𓆼" & vbCrLf & Times("𓍢", 9) & vbCrLf & Times("𓎆", 8) & Times("𓐄", 7), d.LBhie.Text)
            ' Ｄ: the plane-15 signs of its buttons for 1, 10 and 100.
            d.RBhg25.Checked = True
            d.RBhg43.Checked = True
            Assert.Equal("[1,987]→　𓆼" & Times(Char.ConvertFromUtf32(&HF4A3E), 9) & Times(Char.ConvertFromUtf32(&HF4A6C), 8) & Times(Char.ConvertFromUtf32(&HF4C70), 7), d.LBhie.Text)
        Finally
            d.RBhg40.Checked = True
            d.RBhg25.Checked = True
            d.RBhg00.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub RomanThousandsTakeTheOverlineAsCombiningMarks()
        Dim d = SettingsDialogTests.Settings()
        Try
            d.RBrg1.Checked = True
            Assert.Equal("[11,987]→　X" & ChrW(&H304) & "I" & ChrW(&H304) & " CMLXXXVII", d.LBrom.Text)
            d.RBrg2.Checked = True
            Assert.Equal("[11,987]→　X" & ChrW(&H305) & "I" & ChrW(&H305) & " CMLXXXVII", d.LBrom.Text)
            Assert.Equal(0, d.RomanLine(8))
        Finally
            d.RBrg0.Checked = True
        End Try
        Assert.Equal(2, d.RomanLine(8))
    End Sub

    <Fact>
    Public Sub RomanPreviewFollowsItsAbbreviationFormsBoundaryAndSpacing()
        Dim d = SettingsDialogTests.Settings()
        d.RBrt0.Checked = True
        Try
            ' 略記法１: 950 is 1,000 less 50.
            d.RBro1.Checked = True
            Assert.Equal("[11,987]→　XI LMXXXVII", d.LBrom.Text)
            d.RBro0.Checked = True
            ' Ｃ: M wherever I̅ would stand.
            d.RBrz2.Checked = True
            Assert.Equal("[11,987]→　X MCMLXXXVII", d.LBrom.Text)
            Assert.Equal(1, d.RomanLine(8))
            d.RBrz0.Checked = True
            d.RBrx7.Checked = True
            Assert.Equal("[11,987]→　XI•M CMLXXXVII", d.LBrom.Text)
            d.RBrx8.Checked = True
            Assert.Equal("[11,987]→　XI $ CMLXXXVII", d.LBrom.Text)
            d.RBrx4.Checked = True
            Assert.Equal("[11,987]→　ↂↀCↀLXXXVII", d.LBrom.Text)
            ' Without 間隔 the ten M run on.
            d.RBrx0.Checked = True
            Assert.Equal("[11,987]→　MMMMMMMMMM MCMLXXXVII", d.LBrom.Text)
            d.CbxRoman2.Checked = False
            Assert.Equal("[11,987]→　MMMMMMMMMMMCMLXXXVII", d.LBrom.Text)
        Finally
            d.RBro0.Checked = True
            d.RBrz0.Checked = True
            d.RBrx6.Checked = True
            d.CbxRoman2.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub AtticPreviewWritesTheChosenSetsSigns()
        Dim d = SettingsDialogTests.Settings()
        Dim five = If(d.RBgA0.Checked, d.RBgA0, d.RBgA1)
        Try
            ' Ｂ (Messenian) has its own 10; Π stands for the 5 𐅃.
            d.RBgA0.Checked = True
            d.RBgAb.Checked = True
            Assert.Equal("[1,987]→　Χ𐅅ΗΗΗΗ𐅄𐅣𐅣𐅣ΠΙΙ", d.LBgrA.Text)
        Finally
            d.RBgAa.Checked = True
            five.Checked = True
        End Try
    End Sub

    <Fact>
    Public Sub MendeMarksStandBeforeTheirDigitsWithJoinedFirst()
        Dim d = SettingsDialogTests.Settings()
        Dim was = {d.CbxMendeKikakui.Checked, d.CbxMendeCombi.Checked}
        Dim U = Function(c As Integer) Char.ConvertFromUtf32(c)
        Try
            d.CbxMendeKikakui.Checked = False
            d.CbxMendeCombi.Checked = False
            Assert.Equal("[1,987]→　" & U(&H1E8C7) & U(&H1E8D3) & U(&H1E8CF) & U(&H1E8D2) & U(&H1E8CE) & U(&H1E8D1) & U(&H1E8CD), d.LBmnd.Text)
            ' 上位前置: the mark of the power before its digit.
            d.CbxMendeCombi.Checked = True
            Assert.Equal("[1,987]→　" & U(&H1E8D3) & U(&H1E8C7) & U(&H1E8D2) & U(&H1E8CF) & U(&H1E8D1) & U(&H1E8CE) & U(&H1E8CD), d.LBmnd.Text)
        Finally
            d.CbxMendeKikakui.Checked = was(0)
            d.CbxMendeCombi.Checked = was(1)
        End Try
    End Sub

End Class
