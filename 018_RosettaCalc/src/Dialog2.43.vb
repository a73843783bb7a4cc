' Builds live previews for the numeral-style settings of several scripts: each radio-button or
' check-box group raises a CheckedChanged handler, and the handler calls that script's *Changed
' routine. The routine writes a script key into the Tag of the preview controls. It then fills an
' index array from the checked button in each radio row, or keeps hard-coded defaults while
' Initialized is False. It clears Form1.MyOwnSW, sets Form1.CalledFromSettei, and passes a fixed
' sample number to the matching Form1 style routine. The resulting strS goes into the preview
' label behind a bracketed sample caption and into the tooltips of the related controls.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

#Region "SettingDocumentation"

    Private Sub GeorgianChanged()
        'Georgian
        Dim buf, strS As String
        Dim tagS = "Georgian"
        LBgrg.Tag = tagS
        CBgrg.Tag = tagS
        LabelGeorgian1.Tag = tagS
        LabelGeorgian2.Tag = tagS
        strS = ""
        Dim RBIndex(1) As Integer
        RBIndex = New Integer() {2, 1}
        If Initialized Then
            For I = 0 To RBgg.Length - 1
                For J = 0 To RBgg(I).Length - 1
                    If RBgg(I)(J).Checked Then
                        RBIndex(I) = J
                        ' Setting J to the row length ends the inner loop once a checked button is
                        ' found, because Next then moves J past the upper bound Length - 1.
                        J = RBgg(I).Length
                    End If
                Next
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        ' Both flags are set just before the style call, so GeorgianStyle reads them for this call
        ' only.
        Form1.CalledFromSettei = True
        ' strS is emptied just above and passed to the style routine together with the sample
        ' "19876" and the row indexes; its value after the call is what the label and every
        ' tooltip below show.
        Form1.GeorgianStyle("19876", strS, RBIndex)
        ' ChrW(&H3000) is the ideographic space, which separates the sample caption from the
        ' result. Only the label gets this prefix; the tooltips receive the bare strS.
        buf = "[19,876]→" & ChrW(&H3000)
        LBgrg.Text = buf & strS
        ToolTip1.SetToolTip(LBgrg, strS)
        ToolTip1.SetToolTip(CBgrg, strS)
        ToolTip1.SetToolTip(LabelGeorgian1, strS)
        ToolTip1.SetToolTip(LabelGeorgian2, strS)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button being cleared and for the one being set, so one
    ''' click in a group can run ArmenuanChanged twice; the later run sees the final state.
    ''' </summary>
    Private Sub RBamS_CheckedChanged(sender As Object, e As EventArgs) Handles RBam00.CheckedChanged, RBam01.CheckedChanged, RBam02.CheckedChanged, RBamt0.CheckedChanged,
                                                                               RBamt1.CheckedChanged
        'Armenian
        ArmenuanChanged()
    End Sub

    Private Sub ArmenuanChanged()
        Dim buf, strS As String
        Dim tagS = "Armenian"
        LBarm.Tag = tagS
        CBarm.Tag = tagS
        LabelArmenian1.Tag = tagS
        LabelArmenian2.Tag = tagS
        strS = ""
        Dim RBIndex(1) As Integer
        ' The defaults {0, 0} apply only before Initialized is True; afterwards each slot takes
        ' the checked index in its RBam row.
        RBIndex = New Integer() {0, 0}
        If Initialized Then
            For I = 0 To RBam.Length - 1
                For J = 0 To RBam(I).Length - 1
                    If RBam(I)(J).Checked Then
                        RBIndex(I) = J
                        J = RBam(I).Length
                    End If
                Next
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        Form1.ArmenianStyle("198765", strS, RBIndex)
        buf = "[198,765]→" & ChrW(&H3000)
        ' ArmeniaLine takes the two line values Form1 left after ArmenianStyle; slots 0 and 1 both
        ' start from ArmeniaLine10 and slot 2 from ArmeniaLine1L.
        ArmeniaLine(0) = Form1.ArmeniaLine10
        ArmeniaLine(1) = Form1.ArmeniaLine10
        ArmeniaLine(2) = Form1.ArmeniaLine1L
        ' Shifting slot 0 by buf.Length makes it count positions in LBarm.Text, which has buf in
        ' front of strS. "[198,765]" is 9 characters, plus the arrow and the ideographic space, so
        ' the shift is 11.
        ArmeniaLine(0) += buf.Length
        LBarm.Text = buf & strS
        ToolTip1.SetToolTip(LBarm, strS)
        ToolTip1.SetToolTip(CBarm, strS)
        ToolTip1.SetToolTip(LabelArmenian1, strS)
        ToolTip1.SetToolTip(LabelArmenian2, strS)
    End Sub

    Private Sub RBcIs_CheckedChanged(sender As Object, e As EventArgs) Handles RBc00.CheckedChanged, RBc01.CheckedChanged, RBc72.CheckedChanged, RBc71.CheckedChanged,
                                                                               RBc70.CheckedChanged, RBc10.CheckedChanged, RBc11.CheckedChanged, RBc80.CheckedChanged,
                                                                               RBc81.CheckedChanged, RBc60.CheckedChanged, RBc61.CheckedChanged, RBc50.CheckedChanged,
                                                                               RBc51.CheckedChanged, RBc40.CheckedChanged, RBc41.CheckedChanged, RBc30.CheckedChanged,
                                                                               RBc31.CheckedChanged, RBc20.CheckedChanged, RBc21.CheckedChanged
        'Cyrillic
        CyrillicChanged()
    End Sub

    Private Sub CyrillicChanged()
        Dim buf, strS As String
        Dim tagS = "Cyrillic"
        LBcyr.Tag = tagS
        CBcyr.Tag = tagS
        LabelCyrillic1.Tag = tagS
        LabelCyrillic2.Tag = tagS
        LabelCyrillic3.Tag = tagS
        LabelCyrillic4.Tag = tagS
        strS = ""
        Dim RBIndex(8) As Integer
        ' Nine slots match the nine RBcy rows. Before Initialized is True the first slot defaults
        ' to 1 and the rest to 0.
        RBIndex = New Integer() {1, 0, 0, 0, 0, 0, 0, 0, 0}
        If Initialized Then
            For I = 0 To RBcy.Length - 1
                For J = 0 To RBcy(I).Length - 1
                    If RBcy(I)(J).Checked Then
                        RBIndex(I) = J
                        J = RBcy(I).Length
                    End If
                Next
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        ' The same six-digit sample is used for Armenian and Cyrillic, so those two previews can
        ' be compared directly.
        Form1.CyrillicStyle("198765", strS, RBIndex)
        buf = "[198,765]→" & ChrW(&H3000)
        LBcyr.Text = buf & strS
        ToolTip1.SetToolTip(LBcyr, strS)
        ToolTip1.SetToolTip(CBcyr, strS)
        ToolTip1.SetToolTip(LabelCyrillic1, strS)
        ToolTip1.SetToolTip(LabelCyrillic2, strS)
        ToolTip1.SetToolTip(LabelCyrillic3, strS)
        ToolTip1.SetToolTip(LabelCyrillic4, strS)
        ' The fifteen variant buttons in rows 1 to 7 are relabelled to match the case chosen by
        ' RBc00: uppercase letters carrying the combining titlo when it is checked, lowercase
        ' forms otherwise. This runs after the preview is built, and changing Text does not change
        ' any Checked state.
        If RBc00.Checked Then
            'Uppercase
            RBc10.Text = "Ѕ҃"
            RBc11.Text = "Ꙃ҃"
            RBc20.Text = "З҃"
            RBc21.Text = "Ꙁ҃"
            RBc30.Text = "І҃"
            RBc31.Text = "Ї҃"
            RBc40.Text = "Ч҃"
            RBc41.Text = "Ҁ҃"
            RBc50.Text = "Ѡ҃"
            RBc51.Text = "Ѿ҃"
            RBc60.Text = "Ц҃"
            RBc61.Text = "Ѧ҃"
            RBc70.Text = "Ѵ҃"
            RBc71.Text = "Ѹ҃"
            RBc72.Text = "Ꙋ҃"
        Else
            'Lowercase
            RBc10.Text = "ѕ҃"
            RBc11.Text = "ꙃ҃"
            RBc20.Text = "з҃"
            RBc21.Text = "ꙁ҃"
            RBc30.Text = "і҃"
            RBc31.Text = "ї҃"
            RBc40.Text = "ч҃"
            RBc41.Text = "ҁ҃"
            RBc50.Text = "ѡ҃"
            RBc51.Text = "ѿ҃"
            RBc60.Text = "ц҃"
            RBc61.Text = "ѧ҃"
            RBc70.Text = "ѵ҃"
            RBc71.Text = "ѹ҃"
            RBc72.Text = "ꙋ҃"
        End If
    End Sub

    Private Sub RBgla_CheckedChanged(sender As Object, e As EventArgs) Handles RBgl00.CheckedChanged, RBgl01.CheckedChanged
        'Glagolitic
        GlagoliticChanged()
    End Sub

    Private Sub GlagoliticChanged()
        Dim buf, strS As String
        Dim tagS = "Glagolitic"
        LBgla.Tag = tagS
        CBgla.Tag = tagS
        LabelGlagolitic.Tag = tagS
        strS = ""
        ' A single row of buttons, so a plain integer is enough. It stays 0 when nothing in RBgl
        ' is checked or before initialization.
        Dim RBIndex As Integer = 0
        If Initialized Then
            For I = 0 To RBgl.Length - 1
                If RBgl(I).Checked Then
                    RBIndex = I
                    ' Assigning I = RBgl.Length leaves the loop at the first checked button, in
                    ' the same way as the nested loops above.
                    I = RBgl.Length
                End If
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        Form1.GlagoliticStyle("1987", strS, RBIndex)
        buf = "[1,987]→" & ChrW(&H3000)
        LBgla.Text = buf & strS
        ToolTip1.SetToolTip(LBgla, strS)
        ToolTip1.SetToolTip(CBgla, strS)
        ToolTip1.SetToolTip(LabelGlagolitic, strS)
    End Sub

    Private Sub RBgzs_CheckedChanged(sender As Object, e As EventArgs) Handles RBgz0.CheckedChanged, RBgz1.CheckedChanged, RBgz2.CheckedChanged, RBgz3.CheckedChanged
        'Ethiopic
        GeezChanged()
    End Sub

    Private Sub GeezChanged()
        Dim buf, strS As String
        Dim tagS = "Geez"
        LBgez.Tag = tagS
        CBgez.Tag = tagS
        LabelGeez1.Tag = tagS
        strS = ""
        ' The default before initialization is option 3, not 0. The loop below stops at the first
        ' checked button in RBgz.
        Dim RBIndex As Integer = 3
        If Initialized Then
            For I = 0 To RBgz.Length - 1
                If RBgz(I).Checked Then
                    RBIndex = I
                    I = RBgz.Length
                End If
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        Form1.GeezStyle("1987", strS, RBIndex)
        buf = "[1,987]→" & ChrW(&H3000)
        LBgez.Text = buf & strS
        ToolTip1.SetToolTip(LBgez, strS)
        ToolTip1.SetToolTip(CBgez, strS)
        ToolTip1.SetToolTip(LabelGeez1, strS)
    End Sub

    Private Sub RBhbS_CheckedChanged(sender As Object, e As EventArgs) Handles RBh00.CheckedChanged, RBh01.CheckedChanged, RBh10.CheckedChanged, RBh11.CheckedChanged
        'Hebrew
        HebrewChanged()
    End Sub

    ' Hebrew geresh and gershaim
    Private Sub CheckBoxHebrewMark_CheckedChanged(sender As Object, e As EventArgs) Handles CbxHebrewGershaim.CheckedChanged, CbxHebrewGeresh.CheckedChanged
        ' Both Hebrew mark check boxes feed slots 2 and 3 of the same index array, so either one
        ' rebuilds the whole Hebrew preview.
        HebrewChanged()
    End Sub

    Private Sub HebrewChanged()
        Dim buf, strS As String
        Dim tagS = "Hebrew"
        LBheb.Tag = tagS
        CBheb.Tag = tagS
        LabelHebrew1.Tag = tagS
        LabelHebrew2.Tag = tagS
        LabelHebrew3.Tag = tagS
        strS = ""
        Dim RBIndex(3) As Integer
        ' Slots 0 and 1 come from the RBhe rows, and slots 2 and 3 come from the two check boxes.
        ' Before initialization the defaults {0, 1, 1, 1} apply.
        RBIndex = New Integer() {0, 1, 1, 1}
        If Initialized Then
            For I = 0 To RBhe.Length - 1
                For J = 0 To RBhe(I).Length - 1
                    ' Unlike the other scripts, every button in a row overwrites the slot, so the
                    ' value left is 1 exactly when the row's last button is checked. For a
                    ' two-button row this equals the checked index: checking the second button
                    ' gives 1, checking the first gives 0.
                    If RBhe(I)(J).Checked Then
                        RBIndex(I) = 1
                    Else
                        RBIndex(I) = 0
                    End If
                Next
            Next
            ' The check boxes are read after the loop, so they set slots 2 and 3 whatever the RBhe
            ' loop wrote there.
            If CbxHebrewGershaim.Checked Then
                RBIndex(2) = 1
            Else
                RBIndex(2) = 0
            End If
            If CbxHebrewGeresh.Checked Then
                RBIndex(3) = 1
            Else
                RBIndex(3) = 0
            End If
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        Form1.HebrewStyle("1987", strS, RBIndex)
        buf = "[1,987]→" & ChrW(&H3000)
        LBheb.Text = buf & strS
        ToolTip1.SetToolTip(LBheb, strS)
        ToolTip1.SetToolTip(CBheb, strS)
        ToolTip1.SetToolTip(LabelHebrew1, strS)
        ToolTip1.SetToolTip(LabelHebrew2, strS)
        ToolTip1.SetToolTip(LabelHebrew3, strS)
    End Sub

    Private Sub RBabS_CheckedChanged(sender As Object, e As EventArgs) Handles RBa00.CheckedChanged, RBa01.CheckedChanged, RBa10.CheckedChanged, RBa11.CheckedChanged, RBa12.CheckedChanged,
                                                                               RBa20.CheckedChanged, RBa21.CheckedChanged, RBa30.CheckedChanged, RBa31.CheckedChanged
        'Abjad
        AbjadChanged()
    End Sub

    Private Sub AbjadChanged()
        Dim buf, strS As String
        Dim tagS = "Abjad"
        LBabj.Tag = tagS
        CBabj.Tag = tagS
        LabelAbjad1.Tag = tagS
        LabelAbjad2.Tag = tagS
        LabelAbjad3.Tag = tagS
        LabelAbjad4.Tag = tagS
        strS = ""
        Dim RBIndex(3) As Integer
        ' Four rows, all defaulting to option 0 before Initialized is True.
        RBIndex = New Integer() {0, 0, 0, 0}
        If Initialized Then
            For I = 0 To RBab.Length - 1
                For J = 0 To RBab(I).Length - 1
                    If RBab(I)(J).Checked Then
                        RBIndex(I) = J
                        J = RBab(I).Length
                    End If
                Next
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        Form1.AbjadStyle("1987", strS, RBIndex)
        buf = "[1,987]→" & ChrW(&H3000)
        LBabj.Text = buf & strS
        ToolTip1.SetToolTip(LBabj, strS)
        ToolTip1.SetToolTip(CBabj, strS)
        ToolTip1.SetToolTip(LabelAbjad1, strS)
        ToolTip1.SetToolTip(LabelAbjad2, strS)
        ToolTip1.SetToolTip(LabelAbjad3, strS)
        ToolTip1.SetToolTip(LabelAbjad4, strS)
    End Sub

    Private Sub CheckBoxBrailleReadWrite_CheckedChanged(sender As Object, e As EventArgs) Handles CbxBrailleReadWrite.CheckedChanged
        ' The caption switches between the two Japanese mode names as the box toggles; the preview
        ' is then rebuilt with the new state.
        If CbxBrailleReadWrite.Checked Then
            CbxBrailleReadWrite.Text = "読み（凸面）"
        Else
            CbxBrailleReadWrite.Text = "書き（凹面反転）"
        End If
        BrailleChanged()
    End Sub

    Private Sub CheckBoxBrailleLanguage_CheckedChanged(sender As Object, e As EventArgs) Handles CbxBrailleLanguage.CheckedChanged
        ' The caption names the selected braille language in Japanese and English, then the
        ' preview is regenerated.
        If CbxBrailleLanguage.Checked Then
            CbxBrailleLanguage.Text = "日本語 Japanese"
        Else
            CbxBrailleLanguage.Text = "英語 English"
        End If
        BrailleChanged()
    End Sub

    Private Sub RBbri_CheckedChanged(sender As Object, e As EventArgs) Handles RBbr00.CheckedChanged, RBbr01.CheckedChanged, RBbr10.CheckedChanged, RBbr11.CheckedChanged, RBbr12.CheckedChanged,
                                                                               RBbr13.CheckedChanged
        'Braille
        BrailleChanged()
    End Sub

    Private Sub BrailleChanged()
        Dim buf, strS As String
        Dim tagS = "Braille"
        LBbri.Tag = tagS
        CBbri.Tag = tagS
        LabelBraille1.Tag = tagS
        LabelBraille2.Tag = tagS
        LabelBraille3.Tag = tagS
        strS = ""
        Dim RBIndex(3) As Integer
        ' Slots 2 and 3 default to 1 while slots 0 and 1 default to 0; these values apply only
        ' before initialization.
        RBIndex = New Integer() {0, 0, 1, 1}
        If Initialized Then
            For I = 0 To RBbr.Length - 1
                For J = 0 To RBbr(I).Length - 1
                    If RBbr(I)(J).Checked Then
                        RBIndex(I) = J
                        J = RBbr(I).Length
                    End If
                Next
            Next
        End If
        Dim flg As Boolean = True
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        ' The sample is negative ("-19876"), and flg = True is passed as a fourth argument.
        Form1.BrailleStyle("-19876", strS, RBIndex, flg)
        buf = "[-19,876]→" & ChrW(&H3000)
        LBbri.Text = buf & strS
        ToolTip1.SetToolTip(LBbri, strS)
        ToolTip1.SetToolTip(CBbri, strS)
        ToolTip1.SetToolTip(LabelBraille1, strS)
        ToolTip1.SetToolTip(LabelBraille2, strS)
        ToolTip1.SetToolTip(LabelBraille3, strS)
    End Sub

    Private Sub RBhg4s_CheckedChanged(sender As Object, e As EventArgs) Handles RBhg40.CheckedChanged, RBhg41.CheckedChanged, RBhg42.CheckedChanged, RBhg43.CheckedChanged
        'Hieroglyphs(4signs)
        HieroglyphsChanged()
    End Sub

    Private Sub RBhgf_CheckedChanged(sender As Object, e As EventArgs) Handles RBhg00.CheckedChanged, RBhg01.CheckedChanged, RBhg02.CheckedChanged, RBhg10.CheckedChanged, RBhg11.CheckedChanged,
                                                                               RBhg20.CheckedChanged, RBhg21.CheckedChanged, RBhg22.CheckedChanged, RBhg23.CheckedChanged, RBhg24.CheckedChanged,
                                                                               RBhg25.CheckedChanged, RBhg30.CheckedChanged, RBhg31.CheckedChanged, RBhg32.CheckedChanged
        'Hieroglyphs
        HieroglyphsChanged()
    End Sub

    Private Sub HieroglyphsChanged()
        ' Hiero_basic runs first so that the button labels, the font tooltip and (once
        ' initialized) the preview font match the checked sign set before the preview text is
        ' built.
        Hiero_basic(False)
        TT1Bound(23)
        Dim buf, strS As String
        ' The tag carries the two bounds after the key as comma-separated fields. With bounds 3
        ' and 7, for example, it reads "Hieroglyphs,3,7".
        Dim tagS = "Hieroglyphs," + TT1BoundL.ToString + "," + TT1BoundR.ToString
        LBhie.Tag = tagS
        CBhie.Tag = tagS
        LabelHieroglyphs0.Tag = tagS
        LabelHieroglyphs1.Tag = tagS
        LabelHieroglyphs2.Tag = tagS
        LabelHieroglyphs3.Tag = tagS
        LabelHieroglyphs4.Tag = tagS
        strS = ""
        Dim RBIndex(4) As Integer
        ' Five rows; the third defaults to option 5 and the others to 0 before Initialized is
        ' True.
        RBIndex = New Integer() {0, 0, 5, 0, 0}
        If Initialized Then
            For I = 0 To RBhg.Length - 1
                For J = 0 To RBhg(I).Length - 1
                    If RBhg(I)(J).Checked Then
                        RBIndex(I) = J
                        J = RBhg(I).Length
                    End If
                Next
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        Form1.HieroglyphStyle("1987", strS, RBIndex)
        buf = "[1,987]→" & ChrW(&H3000)
        LBhie.Text = buf & strS
        ToolTip1.SetToolTip(LBhie, strS)
        ToolTip1.SetToolTip(CBhie, strS)
        ToolTip1.SetToolTip(LabelHieroglyphs0, strS)
        ToolTip1.SetToolTip(LabelHieroglyphs1, strS)
        ToolTip1.SetToolTip(LabelHieroglyphs2, strS)
        ToolTip1.SetToolTip(LabelHieroglyphs3, strS)
        ToolTip1.SetToolTip(LabelHieroglyphs4, strS)
        ' TT1Clear runs after the tags and tooltips are written, which closes the TT1Bound call
        ' made at the top.
        TT1Clear()
    End Sub

    ''' <summary>
    ''' Relabels the hieroglyph option buttons for whichever of RBhg40 to RBhg43 is checked first,
    ''' chooses the font name for that set through EgyHieFnm, and puts a mismatch notice on
    ''' ButtonHieroglyphs when LBhie's font cannot show that set. When fntchg is True or the dialog
    ''' is not yet initialized, labels and tooltip are refreshed but EgyHie_FontSet is not called.
    ''' If none of the four is checked, no label changes, TTerr stays empty and DFname stays "".
    ''' </summary>
    Private Sub Hiero_basic(fntchg As Boolean)
        Dim TTerr As String = ""
        Dim DFname As String = ""
        Dim OSswF As Boolean = True
        'Hieroglyphs_basic
        If OSswF = RBhg40.Checked Then
            'original
            RBhg00.Text = "𓏺"
            RBhg01.Text = "𓐄"
            RBhg02.Text = "𓃉"
            RBhg10.Text = "𓆐"
            RBhg11.Text = "𓆏"
            RBhg30.Text = ""
            RBhg31.Text = ""
            RBhg32.Text = ""
            TTerr = ""
            DFname = EgyHieFnm("A")
        ElseIf OSswF = RBhg41.Checked Then
            ' ChrW takes one UTF-16 code unit, so each label here is built from single-unit code
            ' points.
            RBhg00.Text = ChrW(CInt("&HE3FA"))
            RBhg01.Text = ChrW(CInt("&HE404"))
            RBhg02.Text = ChrW(CInt("&HE0C9"))
            RBhg10.Text = ChrW(CInt("&HE190"))
            RBhg11.Text = ChrW(CInt("&HE18F"))
            ' In this set rows 30 to 32 get text: three space-separated signs per row, and the
            ' last row repeats each of its three signs five times.
            RBhg30.Text = ChrW(CInt("&HE38A")) & "  " & ChrW(CInt("&HE366")) & "  " & ChrW(CInt("&HE0B1"))
            RBhg31.Text = ChrW(CInt("&HE392")) & "  " & ChrW(CInt("&HE36B")) & "  " & ChrW(CInt("&HE0B6"))
            RBhg32.Text = ChrW(CInt("&HE386")) & ChrW(CInt("&HE386")) & ChrW(CInt("&HE386")) & ChrW(CInt("&HE386")) & ChrW(CInt("&HE386")) & "  " &
                          ChrW(CInt("&HE362")) & ChrW(CInt("&HE362")) & ChrW(CInt("&HE362")) & ChrW(CInt("&HE362")) & ChrW(CInt("&HE362")) & "  " &
                          ChrW(CInt("&HE0AD")) & ChrW(CInt("&HE0AD")) & ChrW(CInt("&HE0AD")) & ChrW(CInt("&HE0AD")) & ChrW(CInt("&HE0AD"))
            TTerr = ""
            DFname = EgyHieFnm("B")
        ElseIf OSswF = RBhg42.Checked Then
            RBhg00.Text = "𓏺"
            RBhg01.Text = "𓐄"
            RBhg02.Text = "𓃉"
            ' Each pair of ChrW calls is a high surrogate followed by a low surrogate, forming one
            ' character outside the basic plane; ChrW cannot produce such a character in one call.
            RBhg10.Text = ChrW(CInt("&HDB90")) & ChrW(CInt("&HDD3B"))
            RBhg11.Text = ChrW(CInt("&HDB90")) & ChrW(CInt("&HDD56"))
            RBhg30.Text = ""
            RBhg31.Text = ""
            RBhg32.Text = ""
            TTerr = ""
            DFname = EgyHieFnm("C")
        ElseIf OSswF = RBhg43.Checked Then
            RBhg00.Text = ChrW(CInt("&HDB93")) & ChrW(CInt("&HDC66"))
            RBhg01.Text = ChrW(CInt("&HDB93")) & ChrW(CInt("&HDC70"))
            RBhg02.Text = ChrW(CInt("&HDB93")) & ChrW(CInt("&HDC79"))
            RBhg10.Text = ChrW(CInt("&HDB8F")) & ChrW(CInt("&HDE90"))
            RBhg11.Text = ChrW(CInt("&HDB8F")) & ChrW(CInt("&HDEB3"))
            RBhg30.Text = ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE71")) & "  " &
                          ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE42")) & "  " &
                          ChrW(CInt("&HDB8D")) & ChrW(CInt("&HDF39"))
            RBhg31.Text = ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE79")) & "  " &
                          ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE47")) & "  " &
                          ChrW(CInt("&HDB8D")) & ChrW(CInt("&HDF3E"))
            RBhg32.Text = ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE6C")) & ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE6C")) & ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE6C")) & ChrW(CInt("&HDB92")) &
                          ChrW(CInt("&HDE6C")) & ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE6C")) & "  " &
                          ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE3E")) & ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE3E")) & ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE3E")) & ChrW(CInt("&HDB92")) &
                          ChrW(CInt("&HDE3E")) & ChrW(CInt("&HDB92")) & ChrW(CInt("&HDE3E")) & "  " &
                          ChrW(CInt("&HDB8D")) & ChrW(CInt("&HDF34")) & ChrW(CInt("&HDB8D")) & ChrW(CInt("&HDF34")) & ChrW(CInt("&HDB8D")) & ChrW(CInt("&HDF34")) & ChrW(CInt("&HDB8D")) &
                          ChrW(CInt("&HDF34")) & ChrW(CInt("&HDB8D")) & ChrW(CInt("&HDF34"))
            TTerr = ""
            DFname = EgyHieFnm("D")
        End If
        ' The font name of the preview label is compared with the listed families. If the checked
        ' set is one that family does not cover, TTerr gets a Japanese notice that the current
        ' font and the sample characters do not match. In every other case TTerr keeps the empty
        ' value set in the branch, which clears the button tooltip.
        Dim LBhieFont = LBhie.Font.Name
        If LBhieFont = "Aegyptus" Then
            If RBhg41.Checked Or RBhg43.Checked Then
                TTerr = "<表示環境> この拡大表示欄には現在の設定では表示できません。" + vbCrLf + "（現フォントと例示用文字の不整合）"
            End If
        ElseIf LBhieFont = "Abydos" Then
            If RBhg41.Checked Or RBhg42.Checked Then
                TTerr = "<表示環境> この拡大表示欄には現在の設定では表示できません。" + vbCrLf + "（現フォントと例示用文字の不整合）"
            End If
        ElseIf ((LBhieFont = "Gardiner") OrElse (LBhieFont = "JSesh font") OrElse (LBhieFont = "Nilus") OrElse (LBhieFont = "Noto Sans Egyptian Hieroglyphs") OrElse (LBhieFont = "Noto Sans EgyptHiero")) Then
            If RBhg41.Checked Or RBhg42.Checked Or RBhg43.Checked Then
                TTerr = "<表示環境> この拡大表示欄には現在の設定では表示できません。" + vbCrLf + "（現フォントと例示用文字の不整合）"
            End If
        ElseIf LBhieFont = "NewGardiner" OrElse LBhieFont = "AegyptusSubset" Then
            If RBhg40.Checked Or RBhg42.Checked Or RBhg43.Checked Then
                TTerr = "<表示環境> この拡大表示欄には現在の設定では表示できません。" + vbCrLf + "（現フォントと例示用文字の不整合）"
            End If
        End If
        ToolTip1.SetToolTip(ButtonHieroglyphs, TTerr)
        ' The font is applied only after initialization and only when fntchg is False;
        ' HieroglyphsChanged passes False.
        If Initialized And Not fntchg Then
            EgyHie_FontSet(DFname)
        End If
    End Sub

    Private Sub RBegS_CheckedChanged(sender As Object, e As EventArgs) Handles RBeg00.CheckedChanged, RBeg01.CheckedChanged, RBeg02.CheckedChanged, RBeg03.CheckedChanged, RBeg04.CheckedChanged, RBeg10.CheckedChanged, RBeg11.CheckedChanged
        'Egyptian numerals
        EgyptianChanged()
    End Sub

    Private Sub EgyptianChanged()
        Dim buf, strS As String
        Dim tagS = "Egyptian"
        LBegy.Tag = tagS
        CBegy.Tag = tagS
        strS = ""
        Dim RBIndex(1) As Integer
        ' Two rows of RBeg buttons; both slots default to 0 before Initialized is True.
        RBIndex = New Integer() {0, 0}
        If Initialized Then
            For I = 0 To RBeg.Length - 1
                For J = 0 To RBeg(I).Length - 1
                    If RBeg(I)(J).Checked Then
                        RBIndex(I) = J
                        J = RBeg(I).Length
                    End If
                Next
            Next
        End If
        Form1.MyOwnSW = False   'Do not set "RosettaCalc.Form1.istr" and "RosettaCalc.Form1.strS"
        Form1.CalledFromSettei = True
        ' Unlike the other previews, no Tag is written to LabelEgyptians1 and LabelEgyptians2
        ' here, though their tooltips are set.
        Form1.EgyptiansStyle("1987", strS, RBIndex)
        buf = "[1,987]→" & ChrW(&H3000)
        LBegy.Text = buf & strS
        ToolTip1.SetToolTip(LBegy, strS)
        ToolTip1.SetToolTip(CBegy, strS)
        ToolTip1.SetToolTip(LabelEgyptians1, strS)
        ToolTip1.SetToolTip(LabelEgyptians2, strS)
        Dim strJSeth As String = ""
        Dim strNewGardiner As String = ""
        Dim strNewGardiaux As String = ""
        Dim strNotoSansEgyptHiero As String = ""
        Dim strAigyptusSubset As String = ""
        strJSeth = ""
        strNewGardiner = ""
        strNewGardiaux = ""
        strNotoSansEgyptHiero = ""
        ' Only the last of the five per-option strings has content: ten space-separated
        ' characters, shown as RBeg04's tooltip. The other four tooltips are set to empty strings.
        strAigyptusSubset = "𐧀 𐧁 𐧂 𐧃 𐧄 𐧅 𐧆 𐧇 𐧈 𐧉"
        ToolTip1.SetToolTip(RBeg00, strJSeth)
        ToolTip1.SetToolTip(RBeg01, strNewGardiner)
        ToolTip1.SetToolTip(RBeg02, strNewGardiaux)
        ToolTip1.SetToolTip(RBeg03, strNotoSansEgyptHiero)
        ToolTip1.SetToolTip(RBeg04, strAigyptusSubset)
        ' Any of the first four options puts the four per-option strings, joined by line breaks,
        ' on ButtonEgyptians, and marks RBegy.Tag with the string "True". RBeg04, or none of the
        ' five checked, shows the character list instead and stores "False".
        If RBeg00.Checked Or RBeg01.Checked Or RBeg02.Checked Or RBeg03.Checked Then
            ToolTip1.SetToolTip(ButtonEgyptians, strJSeth + vbCrLf + strNewGardiner + vbCrLf + strNewGardiaux + vbCrLf + strNotoSansEgyptHiero)
            RBegy.Tag = "True"
        Else
            ToolTip1.SetToolTip(ButtonEgyptians, strAigyptusSubset)
            RBegy.Tag = "False"
        End If
    End Sub

    ''' <summary>
    ''' Three check boxes and three radio buttons share this handler, so a change in either group
    ''' leads to the same RumiChanged call.
    ''' </summary>
    Private Sub CheckBoxRumiS_CheckedChanged(sender As Object, e As EventArgs) Handles CbxRumi1.CheckedChanged, CbxRumi2.CheckedChanged, CbxRumi3.CheckedChanged, RBrm00.CheckedChanged,
                                                                               RBrm01.CheckedChanged, RBrm02.CheckedChanged
        'RumiNumeral
        RumiChanged()
    End Sub

#End Region

End Class
