' Previews the numeral-style options on this settings form. Each option group has a handler that
' funnels its radio buttons and check boxes into one recalculation routine. That routine packs the
' control states into an integer array, passes it with a sample number to the matching Form1 style
' method, and shows the returned text in a label after a bracketed prefix. It also copies that
' text into the tooltips of the related labels and buttons. When Initialized is False, the
' routines either use fixed default arrays or, for the Katapayadi group, return early. The
' Katapayadi group also rebuilds its radio captions, row labels and combo Tags from a table that
' Form1 selects from ComboKatapaya's index.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves both radio buttons and all five check boxes, so any change in the group
    ''' rebuilds the whole preview rather than patching one part.
    ''' </summary>
    Private Sub RBCBoaS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBoa00.CheckedChanged, RBoa10.CheckedChanged, CbxOldNorthArabian.CheckedChanged, CbxOldSouthArabian1.CheckedChanged, CbxOldSouthArabian2.CheckedChanged, CbxOldSouthArabian3.CheckedChanged, CbxOldSouthArabian4.CheckedChanged

        OldArabiansChanged()

    End Sub

    ''' <summary>
    ''' Leaves the five check-box states in slots 0 to 4 of RBstyles and the index of the checked
    ''' RBoa button in slot 5. It renders either 1987 or 91 through Form1.OldArabiansStyle and then
    ''' refreshes the label text and the tooltips.
    ''' </summary>
    Private Sub OldArabiansChanged()

        ' The same title goes into the Tag of every control that shows this preview, so all of
        ' them are marked as belonging to this style.
        Const styleTitle As String = "OldArabians"
        LBoab.Tag = styleTitle
        CBoab.Tag = styleTitle
        LabelOldArabians1.Tag = styleTitle
        LabelOldArabians2.Tag = styleTitle

        Dim e As String = ""
        ' These defaults stay in use while the form is not yet initialized: every check slot is 1
        ' and the radio slot is 0.
        Dim RBstyles(5) As Integer
        RBstyles(0) = 1
        RBstyles(1) = 1
        RBstyles(2) = 1
        RBstyles(3) = 1
        RBstyles(4) = 1
        RBstyles(5) = 0

        If Initialized Then

            ' Each CBoa box fills the slot with its own index. The radio index always goes into
            ' slot 5, so these slots stay separate only while CBoa has at most five entries.
            For i = 0 To CBoa.Length - 1

                If CBoa(i).Checked Then
                    RBstyles(i) = "1"
                Else
                    RBstyles(i) = "0"
                End If

            Next i

            For i = 0 To RBoa.Length - 1

                If RBoa(i).Checked Then
                    RBstyles(5) = i.ToString
                    ' Setting the loop variable to the array length makes Next step past the end,
                    ' so the loop stops at the first checked button.
                    i = RBoa.Length
                End If

            Next i

        End If

        Dim numerals As String = ""
        Dim k As String = ""

        If RBoa00.Checked = True Then
            k = "1987"
            numerals = "[1,987]→　"
        Else
            k = "91"
            numerals = "[91]→　"
        End If

        ' These two Form1 flags are set before every style call in this file. The text left in e
        ' after the call is what gets displayed.
        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True
        Form1.OldArabiansStyle(k, e, RBstyles)
        LBoab.Text = numerals + e
        ToolTip1.SetToolTip(LBoab, e)
        ToolTip1.SetToolTip(CBoab, e)
        ToolTip1.SetToolTip(LabelOldArabians1, e)
        ToolTip1.SetToolTip(LabelOldArabians2, e)

        Dim e1 As String = ""

        ' CbxOldNorthArabian switches the RBoa10 tip between a string built from three private-use
        ' code points and a literal string.
        If CbxOldNorthArabian.Checked = True Then
            e1 = ChrW(&HE310) & " " & ChrW(&HE311) & " " & ChrW(&HE312)
        Else
            e1 = "𐪝　𐪞　𐪟"
        End If

        ToolTip1.SetToolTip(RBoa10, e1)

        ' The button's tip follows the selected radio: RBoa00 reuses that button's existing
        ' tooltip, and any other choice uses the RBoa10 text just built.
        If RBoa00.Checked = True Then
            e = ToolTip1.GetToolTip(RBoa00)
        Else
            e = e1
        End If

        ToolTip1.SetToolTip(ButtonOldArabians, e)

    End Sub


    Private Sub OldPercianChanged()

        Const styleTitle As String = "OldPercian"
        LBopc.Tag = styleTitle
        CBopc.Tag = styleTitle

        Dim e As String = ""
        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True
        Form1.OldPercianStyle("1987", e)

        Dim numerals As String = "[1,987]→　"
        LBopc.Text = numerals + e
        ToolTip1.SetToolTip(LBopc, e)
        ToolTip1.SetToolTip(CBopc, e)

    End Sub

    ''' <summary>
    ''' Every button in the Levantine radio groups and all three check boxes route here, so a change
    ''' anywhere recomputes the preview.
    ''' </summary>
    Private Sub RBlvS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBlv00.CheckedChanged, _
                                                                                             RBlv10.CheckedChanged, _
                                                                                             RBlv20.CheckedChanged, _
                                                                                             RBlv30.CheckedChanged, _
                                                                                             RBlv40.CheckedChanged, _
                                                                                             RBlv50.CheckedChanged, _
                                                                                             RBlv60.CheckedChanged, _
                                                                                             RBlv70.CheckedChanged, _
                                                                                             RBlv80.CheckedChanged, _
                                                                                             RBlv90.CheckedChanged, _
                                                                                             RBlvX0.CheckedChanged, _
                                                                                             RBlvX1.CheckedChanged, _
                                                                                             RBlvX2.CheckedChanged, _
                                                                                             RBlvX3.CheckedChanged, _
                                                                                             CbxLevantines1.CheckedChanged, _
                                                                                             CbxLevantines2.CheckedChanged, _
                                                                                             CbxLevantines3.CheckedChanged
        LevantineChanged()

    End Sub

    ''' <summary>
    ''' Collects one checked index per RBlv group into Lvs and lets the three check boxes force
    ''' slots 2 to 4. It picks the sample number from slot 0, renders it, and rebuilds the radio and
    ''' button tooltips from fixed strings.
    ''' </summary>
    Private Sub LevantineChanged()

        Const styleTitle As String = "Levantine"
        LBlev.Tag = styleTitle
        CBlev.Tag = styleTitle

        Dim e As String = ""
        ' All five slots default to 0, which is what Form1.LevantinesStyle receives when the form
        ' is not initialized.
        Dim Lvs(4) As Integer
        Lvs(0) = 0
        Lvs(1) = 0
        Lvs(2) = 0
        Lvs(3) = 0
        Lvs(4) = 0

        If Initialized Then

            For i = 0 To RBlv.Length - 1

                For j = 0 To RBlv(i).Length - 1

                    ' Stores the index of the checked button in group i, then ends the inner loop
                    ' early by pushing j past its bound. A group with nothing checked keeps its 0.
                    If RBlv(i)(j).Checked Then
                        Lvs(i) = j
                        j = RBlv(i).Length
                    End If

                Next j

            Next i

        End If
        ' A checked box forces its slot to 1 over whatever the radio loop stored there. An
        ' unchecked box leaves the loop's value in place.
        If CbxLevantines1.Checked = True Then

            Lvs(2) = 1
        End If
        If CbxLevantines2.Checked = True Then

            Lvs(3) = 1
        End If
        If CbxLevantines3.Checked = True Then

            Lvs(4) = 1
        End If

        Dim Lvo As String

        Form1.MyOwnSW = False
        Lvo = ""
        Select Case Lvs(0)
            Case 0, 4, 6, 7, 8, 9
                Form1.CalledFromSettei = True
                Form1.LevantinesStyle("198", e, Lvs)
                Lvo = "[198]→　"
            Case 1
                Form1.CalledFromSettei = True
                Form1.LevantinesStyle("19876", e, Lvs)
                Lvo = "[19,876]→　"
            Case Else
                Form1.CalledFromSettei = True
                Form1.LevantinesStyle("1987", e, Lvs)
                Lvo = "[1,987]→　"
        End Select

        LBlev.Text = Lvo + e
        ToolTip1.SetToolTip(LBlev, e)
        ToolTip1.SetToolTip(CBlev, e)
        ToolTip1.SetToolTip(LabelLevantines1, e)
        ToolTip1.SetToolTip(LabelLevantines2, e)
        ToolTip1.SetToolTip(LabelLevantines3, e)

        ' Each pair holds the tip for one radio button: p0 is used when CbxLevantines1 is checked
        ' and p1 when it is not. Every p0 string is empty.
        Dim e0p0 As String = ""
        Dim e0p1 As String = "𐤖　𐤚　𐤛　𐤗　𐤘　𐤙"
        Dim e1p0 As String = ""
        Dim e1p1 As String = "𐡘　𐡙　𐡚　𐡛　𐡜　𐡝　𐡞　𐡟"
        Dim e2p0 As String = ""
        Dim e2p1 As String = "𐭘　𐭙　𐭚　𐭛　𐭜　𐭝　𐭞　𐭟"
        Dim e3p0 As String = ""
        Dim e3p1 As String = "𐭸　𐭹　𐭺　𐭻　𐭼　𐭽　𐭾　𐭿"
        Dim e4p0 As String = ""
        Dim e4p1 As String = "𐮩　𐮪　𐮫　𐮬　𐮭　𐮮　𐮯"
        Dim e5p0 As String = ""
        Dim e5p1 As String = "𐩀　𐩁　𐩂　𐩃　𐩄　𐩅　𐩆　𐩇"
        Dim e6p0 As String = ""
        Dim e6p1 As String = "𐡹　𐡺　𐡻　𐡼　𐡽　𐡾　𐡿"
        Dim e7p0 As String = ""
        Dim e7p1 As String = "𐢧　𐢨　𐢩　𐢪　𐢬　𐢭　𐢮　𐢯"
        Dim e8p0 As String = ""
        Dim e8p1 As String = "𐣻　𐣼　𐣽　𐣾　𐣿"
        Dim e9p0 As String = ""
        Dim e9p1 As String = "𐫫　𐫬　𐫭　𐫮　𐫯"

        ' With CbxLevantines3 checked, RBlv70 and the button get an alternative text in place of
        ' the default e7p1 string.
        If CbxLevantines3.Checked = True Then
            e7p0 = ""
            e7p1 = "𐢧　𐢨　𐢩　𐢫　𐢬　𐢭　𐢮　𐢯"
        End If

        ' RBlev.Tag records the CbxLevantines1 state as the text "True" or "False", not as a
        ' Boolean.
        If CbxLevantines1.Checked = True Then
            RBlev.Tag = "True"
            ToolTip1.SetToolTip(RBlv00, e0p0)
            ToolTip1.SetToolTip(RBlv10, e1p0)
            ToolTip1.SetToolTip(RBlv20, e2p0)
            ToolTip1.SetToolTip(RBlv30, e3p0)
            ToolTip1.SetToolTip(RBlv40, e4p0)
            ToolTip1.SetToolTip(RBlv50, e5p0)
            ToolTip1.SetToolTip(RBlv60, e6p0)
            ToolTip1.SetToolTip(RBlv70, e7p0)
            ToolTip1.SetToolTip(RBlv80, e8p0)
            ToolTip1.SetToolTip(RBlv90, e9p0)
            ' Select Case True takes the first checked button among RBlv00 to RBlv90 for the
            ' button's tip. If none of those is checked, ButtonLevantines keeps its previous
            ' tooltip.
            Select Case True
                Case RBlv00.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e0p0)
                Case RBlv10.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e1p0)
                Case RBlv20.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e2p0)
                Case RBlv30.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e3p0)
                Case RBlv40.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e4p0)
                Case RBlv50.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e5p0)
                Case RBlv60.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e6p0)
                Case RBlv70.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e7p0)
                Case RBlv80.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e8p0)
                Case RBlv90.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e9p0)
            End Select
        Else
            RBlev.Tag = "False"
            ToolTip1.SetToolTip(RBlv00, e0p1)
            ToolTip1.SetToolTip(RBlv10, e1p1)
            ToolTip1.SetToolTip(RBlv20, e2p1)
            ToolTip1.SetToolTip(RBlv30, e3p1)
            ToolTip1.SetToolTip(RBlv40, e4p1)
            ToolTip1.SetToolTip(RBlv50, e5p1)
            ToolTip1.SetToolTip(RBlv60, e6p1)
            ToolTip1.SetToolTip(RBlv70, e7p1)
            ToolTip1.SetToolTip(RBlv80, e8p1)
            ToolTip1.SetToolTip(RBlv90, e9p1)
            ' Same selection as the branch above, but using the non-empty p1 texts.
            Select Case True
                Case RBlv00.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e0p1)
                Case RBlv10.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e1p1)
                Case RBlv20.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e2p1)
                Case RBlv30.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e3p1)
                Case RBlv40.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e4p1)
                Case RBlv50.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e5p1)
                Case RBlv60.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e6p1)
                Case RBlv70.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e7p1)
                Case RBlv80.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e8p1)
                Case RBlv90.Checked
                    ToolTip1.SetToolTip(ButtonLevantines, e9p1)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The four Brahmi radio buttons and CbxBrahmi share one handler, so every change recomputes
    ''' the preview.
    ''' </summary>
    Private Sub RBbhS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBbh01.CheckedChanged, _
                                                                                            RBbh00.CheckedChanged, _
                                                                                            RBbh11.CheckedChanged, _
                                                                                            RBbh10.CheckedChanged, _
                                                                                            CbxBrahmi.CheckedChanged

        BrahmisChanged()

    End Sub


    ''' <summary>
    ''' Packs the checked RBbh index and the CbxBrahmi state into a two-slot array, renders 1987
    ''' through Form1.BrahmisStyle, and sets the radio and button tips from fixed strings chosen by
    ''' the check box.
    ''' </summary>
    Private Sub BrahmisChanged()

        Const styleTitle As String = "Brahmi"
        LBbrh.Tag = styleTitle
        CBbrh.Tag = styleTitle

        Dim e As String = ""
        ' When the form is not initialized, the defaults are radio index 0 and check box on (1).
        Dim RBstyles(1) As Integer
        RBstyles(0) = 0
        RBstyles(1) = 1

        If Initialized Then

            ' Stops at the first checked button by moving i past the end. If nothing is checked,
            ' slot 0 keeps its default of 0.
            For i = 0 To RBbh.Length - 1

                If RBbh(i).Checked Then
                    RBstyles(0) = i
                    i = RBbh.Length
                End If

            Next i

            If CbxBrahmi.Checked Then
                RBstyles(1) = 1
            Else
                RBstyles(1) = 0
            End If

        End If

        Dim numerals As String = ""
        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True
        Form1.BrahmisStyle("1987", e, RBstyles)
        numerals = "[1,987]→　"
        LBbrh.Text = numerals + e
        ToolTip1.SetToolTip(LBbrh, e)
        ToolTip1.SetToolTip(CBbrh, e)
        ToolTip1.SetToolTip(LabelBrahmi, e)

        Dim e0p0 As String = ""
        ' The vbCrLf in e0p1 and e2p1 splits their tips over two lines. The p0 strings are empty
        ' and are used only while CbxBrahmi is checked.
        Dim e0p1 As String = "𑁒　𑁓　𑁔　𑁕　𑁖　𑁗　𑁘　𑁙　𑁚" + vbCrLf + "𑁛　𑁜　𑁝　𑁞　𑁟　𑁠　𑁡　𑁢　𑁣　　　𑁤　𑁥"
        Dim e1p0 As String = ""
        Dim e1p1 As String = "𑁦　𑁧　𑁨　𑁩　𑁪　𑁫　𑁬　𑁭　𑁮　𑁯"
        Dim e2p0 As String = ""
        Dim e2p1 As String = "𑇡　𑇢　𑇣　𑇤　𑇥　𑇦　𑇧　𑇨　𑇩" + vbCrLf + "𑇪　𑇫　𑇬　𑇭　𑇮　𑇯　𑇰　𑇱　𑇲　　　𑇳　𑇴"
        Dim e3p0 As String = ""
        Dim e3p1 As String = "෦ ෧ ෨ ෩ ෪ ෫ ෬ ෭ ෮ ෯"

        If CbxBrahmi.Checked = True Then
            ToolTip1.SetToolTip(RBbh00, e0p0)
            ToolTip1.SetToolTip(RBbh01, e1p0)
            ToolTip1.SetToolTip(RBbh10, e2p0)
            ToolTip1.SetToolTip(RBbh11, e3p0)
            ' The first checked button among the four decides the ButtonBrahmis tip. If none is
            ' checked, the tip is left as it was.
            Select Case True
                Case RBbh00.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e0p0)
                Case RBbh01.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e1p0)
                Case RBbh10.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e2p0)
                Case RBbh11.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e3p0)
            End Select
        Else
            ToolTip1.SetToolTip(RBbh00, e0p1)
            ToolTip1.SetToolTip(RBbh01, e1p1)
            ToolTip1.SetToolTip(RBbh10, e2p1)
            ToolTip1.SetToolTip(RBbh11, e3p1)
            Select Case True
                Case RBbh00.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e0p1)
                Case RBbh01.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e1p1)
                Case RBbh10.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e2p1)
                Case RBbh11.Checked
                    ToolTip1.SetToolTip(ButtonBrahmis, e3p1)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' All Aryabhata radio buttons, including the RBays row, route to one recalculation.
    ''' </summary>
    Private Sub RBayS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBay00.CheckedChanged, _
                                                                                             RBay01.CheckedChanged, _
                                                                                             RBay10.CheckedChanged, _
                                                                                             RBay11.CheckedChanged, _
                                                                                             RBay20.CheckedChanged, _
                                                                                             RBay21.CheckedChanged, _
                                                                                             RBay30.CheckedChanged, _
                                                                                             RBay31.CheckedChanged, _
                                                                                             RBays0.CheckedChanged, _
                                                                                             RBays1.CheckedChanged, _
                                                                                             RBays2.CheckedChanged, _
                                                                                             RBays3.CheckedChanged

        AryabhataChanged()

    End Sub

    ''' <summary>
    ''' Records the checked index of each RBay group in Arys, renders 1987 through
    ''' Form1.AryabhataStyle, and copies the result to the label and the five Aryabhata labels. It
    ''' has no check box and builds no per-button tips.
    ''' </summary>
    Private Sub AryabhataChanged()

        Const styleTitle As String = "Aryabhata"
        LBary.Tag = styleTitle
        CBary.Tag = styleTitle
        LabelAryabhata1.Tag = styleTitle
        LabelAryabhata2.Tag = styleTitle
        LabelAryabhata3.Tag = styleTitle
        LabelAryabhata4.Tag = styleTitle
        LabelAryabhata5.Tag = styleTitle

        Dim e As String = ""
        ' There are five slots, all defaulting to 0, so RBay can supply at most five groups. A
        ' group with nothing checked leaves its slot at 0.
        Dim Arys(4) As Integer
        Arys(0) = 0
        Arys(1) = 0
        Arys(2) = 0
        Arys(3) = 0
        Arys(4) = 0

        If Initialized Then
            For i = 0 To RBay.Length - 1

                For j = 0 To RBay(i).Length - 1

                    If RBay(i)(j).Checked Then
                        Arys(i) = j
                        j = RBay(i).Length
                    End If

                Next j

            Next i
        End If

        Dim Arye As String

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True
        Form1.AryabhataStyle("1987", e, Arys)

        Arye = "[1,987]→　"
        LBary.Text = Arye + e
        ToolTip1.SetToolTip(LBary, e)
        ToolTip1.SetToolTip(CBary, e)
        ToolTip1.SetToolTip(LabelAryabhata1, e)
        ToolTip1.SetToolTip(LabelAryabhata2, e)
        ToolTip1.SetToolTip(LabelAryabhata3, e)
        ToolTip1.SetToolTip(LabelAryabhata4, e)
        ToolTip1.SetToolTip(LabelAryabhata5, e)

    End Sub

    ''' <summary>
    ''' Returns all ten Katapaya rows to their first combo entry and first radio button. Each change
    ''' raises that control's change event, and where a handler exists that handler runs its own
    ''' recalculation.
    ''' </summary>
    Private Sub BtnKatapayaReset_Click(sender As System.Object, e As System.EventArgs) Handles BtnKatapayaReset.Click

        For i = 0 To 9
            CXkt(i).SelectedIndex = 0
            CXkp(i).SelectedIndex = 0
            RBkp(i)(0).Checked = True
        Next

    End Sub

    ''' <summary>
    ''' Unlike the other groups, this handler returns early before initialization, so no Katapayadi
    ''' preview is built while the form is being set up.
    ''' </summary>
    Private Sub RBkpS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles _
                    RBkp00.CheckedChanged, _
                    RBkp01.CheckedChanged, _
                    RBkp02.CheckedChanged, _
                    RBkp03.CheckedChanged, _
                    RBkp0a.CheckedChanged, _
                    RBkp0b.CheckedChanged, _
                    RBkp0c.CheckedChanged, _
                    RBkp0d.CheckedChanged, _
                    RBkp0e.CheckedChanged, _
                    RBkp0f.CheckedChanged, _
                    RBkp0g.CheckedChanged, _
                    RBkp0h.CheckedChanged, _
                    RBkp0i.CheckedChanged, _
                    RBkp0j.CheckedChanged, _
                    RBkp0k.CheckedChanged, _
                    RBkp0l.CheckedChanged, _
                    RBkp0m.CheckedChanged, _
                    RBkp0n.CheckedChanged, _
                    RBkp0o.CheckedChanged, _
                    RBkp0p.CheckedChanged, _
                    RBkp0q.CheckedChanged, _
                    RBkp0r.CheckedChanged, _
                    RBkp0s.CheckedChanged, _
                    RBkp0t.CheckedChanged, _
                    CbxKatapayadi.CheckedChanged, _
                    RBkp10.CheckedChanged, _
                    RBkp11.CheckedChanged, _
                    RBkp12.CheckedChanged, _
                    RBkp13.CheckedChanged, _
                    RBkp20.CheckedChanged, _
                    RBkp21.CheckedChanged, _
                    RBkp22.CheckedChanged, _
                    RBkp23.CheckedChanged, _
                    RBkp30.CheckedChanged, _
                    RBkp31.CheckedChanged, _
                    RBkp32.CheckedChanged, _
                    RBkp33.CheckedChanged, _
                    RBkp40.CheckedChanged, _
                    RBkp41.CheckedChanged, _
                    RBkp42.CheckedChanged, _
                    RBkp43.CheckedChanged, _
                    RBkp50.CheckedChanged, _
                    RBkp51.CheckedChanged, _
                    RBkp52.CheckedChanged, _
                    RBkp53.CheckedChanged, _
                    RBkp60.CheckedChanged, _
                    RBkp61.CheckedChanged, _
                    RBkp62.CheckedChanged, _
                    RBkp63.CheckedChanged, _
                    RBkp70.CheckedChanged, _
                    RBkp71.CheckedChanged, _
                    RBkp72.CheckedChanged, _
                    RBkp73.CheckedChanged, _
                    RBkp80.CheckedChanged, _
                    RBkp81.CheckedChanged, _
                    RBkp82.CheckedChanged, _
                    RBkp83.CheckedChanged, _
                    RBkp90.CheckedChanged, _
                    RBkp91.CheckedChanged, _
                    RBkp92.CheckedChanged, _
                    RBkp93.CheckedChanged

        If Initialized = False Then
            Exit Sub
        End If

        KatapayadiChanged()

    End Sub

    ''' <summary>
    ''' Refreshes the combo's own tip, rebuilds the preview (which also rewrites the ComboKatapaya
    ''' tooltip inside Katapaya_basic), and then shows the dialog tooltip for the sender.
    ''' </summary>
    Private Sub ComboKatapaya_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboKatapaya.SelectedIndexChanged

        If Initialized = False Then
            Exit Sub
        End If

        Dim cbx As ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        ComboKatapaya_SetToolTip(cbx)

        KatapayadiChanged()

        DialogToolTipHide()
        ' The ToolTip1 text is read after KatapayadiChanged has run, so the popup shows the
        ' table-based tip just built rather than an older one.
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    ''' <summary>
    ''' Runs the recalculation before CBXkpS_SetToolTip, so the tip is set after the new table text
    ''' and Tags exist.
    ''' </summary>
    Private Sub CBXkpS_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CBXkp0.SelectedIndexChanged, _
                                                                                                    CBXkp1.SelectedIndexChanged, _
                                                                                                    CBXkp2.SelectedIndexChanged, _
                                                                                                    CBXkp3.SelectedIndexChanged, _
                                                                                                    CBXkp4.SelectedIndexChanged, _
                                                                                                    CBXkp5.SelectedIndexChanged, _
                                                                                                    CBXkp6.SelectedIndexChanged, _
                                                                                                    CBXkp7.SelectedIndexChanged, _
                                                                                                    CBXkp8.SelectedIndexChanged, _
                                                                                                    CBXkp9.SelectedIndexChanged

        If Initialized = False Then
            Exit Sub
        End If

        Dim cbx As ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        KatapayadiChanged()
        CBXkpS_SetToolTip(cbx)
        DialogToolTipHide()
        ' The sender's Tag is read only after the recalculation. Katapaya_basic rewrites the CXkp
        ' and CXkt Tags, so any Tag changed there is the one passed to DialogToolTipShow.
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    ''' <summary>
    ''' Same order as the CBXkp handler: recalculate, set the sender's tip, then hide and reshow the
    ''' dialog tooltip.
    ''' </summary>
    Private Sub CBXktS_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CBXkt0.SelectedIndexChanged, _
                                                                                                    CBXkt1.SelectedIndexChanged, _
                                                                                                    CBXkt2.SelectedIndexChanged, _
                                                                                                    CBXkt3.SelectedIndexChanged, _
                                                                                                    CBXkt4.SelectedIndexChanged, _
                                                                                                    CBXkt5.SelectedIndexChanged, _
                                                                                                    CBXkt6.SelectedIndexChanged, _
                                                                                                    CBXkt7.SelectedIndexChanged, _
                                                                                                    CBXkt8.SelectedIndexChanged, _
                                                                                                    CBXkt9.SelectedIndexChanged

        If Initialized = False Then
            Exit Sub
        End If

        Dim cbx As ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        KatapayadiChanged()
        CBXktS_SetToolTip(cbx)
        DialogToolTipHide()
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    ''' <summary>
    ''' Refreshes the captions and row labels through Katapaya_basic, then packs all Katapayadi
    ''' controls into kpds. It renders 1987 for the label, and renders each digit for the button's
    ''' tip.
    ''' </summary>
    Private Sub KatapayadiChanged()

        ' This runs first, so the radio captions already match the table selected by the current
        ' ComboKatapaya index before any text is rendered.
        Katapaya_basic()

        Const styleTitle As String = "Katapayadi"
        LBkpd.Tag = styleTitle
        CBkpd.Tag = styleTitle

        Dim e As String = ""

        ' Layout: slot 0 holds the combo index, slots 1 to 10 the checked radio per RBkp group,
        ' slots 11 to 20 the CXkp indexes, slots 21 to 30 the CXkt indexes, and slot 31 the check
        ' box. The ranges stay separate only while each array has at most ten entries.
        Dim kpds(31) As Integer
        kpds(0) = 0
        kpds(1) = 0
        kpds(2) = 0
        kpds(3) = 0
        kpds(4) = 0
        kpds(5) = 0
        kpds(6) = 0
        kpds(7) = 0
        kpds(8) = 0
        kpds(9) = 0
        kpds(10) = 0
        kpds(11) = 0
        kpds(12) = 0
        kpds(13) = 0
        kpds(14) = 0
        kpds(15) = 0
        kpds(16) = 0
        kpds(17) = 0
        kpds(18) = 0
        kpds(19) = 0
        kpds(20) = 0
        kpds(21) = 0
        kpds(22) = 0
        kpds(23) = 0
        kpds(24) = 0
        kpds(25) = 0
        kpds(26) = 0
        kpds(27) = 0
        kpds(28) = 0
        kpds(29) = 0
        kpds(30) = 0
        ' Before initialization, every slot is 0 except the check-box slot, which defaults to 1.
        kpds(31) = 1

        If Initialized Then
            kpds(0) = ComboKatapaya.SelectedIndex

            For i = 0 To RBkp.Length - 1

                For j = 0 To RBkp(i).Length - 1

                    If RBkp(i)(j).Checked Then
                        ' Group i is stored at i + 1 because slot 0 is taken by the combo index.
                        kpds(i + 1) = j
                        j = RBkp(i).Length
                    End If

                Next j

            Next i

            For i = 0 To CXkp.Length - 1
                kpds(i + 11) = CXkp(i).SelectedIndex
            Next i

            For i = 0 To CXkt.Length - 1
                kpds(i + 21) = CXkt(i).SelectedIndex
            Next i

            If CbxKatapayadi.Checked Then
                kpds(31) = 1
            Else
                kpds(31) = 0
            End If

        End If

        Dim numerals As String
        Dim kpde As String

        numerals = ""
        kpde = ""
        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True
        Form1.KatapayadiStyle("1987", e, kpds)
        numerals = "[1,987]→　"
        kpde = e
        LBkpd.Text = numerals + kpde
        ToolTip1.SetToolTip(LBkpd, e)
        ToolTip1.SetToolTip(CBkpd, e)
        ToolTip1.SetToolTip(LabelKatapayadi1, e)
        ToolTip1.SetToolTip(LabelKatapayadi2, e)
        ToolTip1.SetToolTip(LabelKatapayadi3, e)

        ' Renders the digits 1 to 9 and then 0, each followed by a space except the last, giving a
        ' tip of the form "r1 r2 … r9 r0". The kpde variable is reused as the output of these
        ' calls after its 1987 text has already been shown.
        e = ""
        For i = 1 To 9
            ' The flag is set again before each call rather than once, so every call starts with
            ' it True even if an earlier call changed it.
            Form1.CalledFromSettei = True
            Form1.KatapayadiStyle(i.ToString, kpde, kpds)
            e = e + kpde + " "
        Next

        Form1.CalledFromSettei = True
        Form1.KatapayadiStyle("0", kpde, kpds)
        e = e + kpde

        ToolTip1.SetToolTip(ButtonKatapayadi, e)

    End Sub

    ''' <summary>
    ''' Fetches an eight-row string table for the current ComboKatapaya index. It uses the table for
    ''' the radio captions, a multi-line combo tip, the CXkt and CXkp Tags, and the LBkt row labels.
    ''' </summary>
    Private Sub Katapaya_basic()
        Dim dtip As String
        Dim linnae As String
        Dim linnav As String
        Dim gigitp As String
        Dim nginvp As String

        ' KPYDi is a jagged array of eight rows. Katapaya_selector fills it, and rows 0 to 7 are
        ' read below for separate purposes.
        Dim KPYDi(7)() As String
        Call Form1.Katapaya_selector(ComboKatapaya.SelectedIndex, KPYDi)

        Dim i As Integer
        Dim j As Integer
        ' Rows 0 to 8 take their captions transposed: button j of row i shows KPYDi(j)(i). Each
        ' table row j used here must therefore have at least nine entries.
        For i = 0 To 8
            For j = 0 To RBkp(i).Length - 1
                RBkp(i)(j).Text = KPYDi(j)(i)
            Next
        Next

        ' The tenth row does not follow the transposed pattern. Its buttons read straight along
        ' table row 4.
        For j = 0 To RBkp(9).Length - 1
            RBkp(9)(j).Text = KPYDi(4)(j)
        Next

        dtip = ""
        linnae = ""
        ' Builds the combo tip from table rows 0 to 3, each entry followed by a space, with a line
        ' break between rows but not after the last. An empty entry becomes a space to keep
        ' columns aligned: entries "a", "", "b" give "a   b ".
        For i = 0 To 3
            For j = 0 To KPYDi(i).Length - 1
                linnae = KPYDi(i)(j)
                If linnae = "" Then
                    linnae = " "
                End If
                dtip = dtip + linnae + " "
            Next
            If i < 3 Then
                dtip = dtip + vbCrLf
            End If
        Next
        ToolTip1.SetToolTip(ComboKatapaya, dtip)

        linnae = ""
        linnav = ""
        gigitp = ""
        nginvp = ""
        ' For each of the ten rows, KPYDi(6) is indexed by CXkt's selection and KPYDi(5) by CXkp's
        ' selection. Both combos therefore need a selection before this runs.
        For i = 0 To 9
            dtip = ""
            nginvp = KPYDi(6)(CXkt(i).SelectedIndex)
            gigitp = KPYDi(5)(CXkp(i).SelectedIndex)
            For j = 0 To RBkp(i).Length - 1
                ' Uses the caption of the checked button, with the same transposed or row-4
                ' mapping as above, and gives the row label that button's back colour. If nothing
                ' is checked, the caption text is empty and the colour is unchanged.
                If RBkp(i)(j).Checked Then
                    If i < 9 Then
                        dtip = KPYDi(j)(i)
                    Else
                        dtip = KPYDi(4)(j)
                    End If
                    LBkt(i).BackColor = RBkp(i)(j).BackColor
                    Exit For
                End If
            Next
            ' KPYDi(7)(0) is appended only when the CXkt entry is non-empty, so an empty choice
            ' adds nothing to the row.
            If Not nginvp = "" Then
                nginvp = nginvp + KPYDi(7)(0)
            End If
            linnae = nginvp + dtip
            ' Each Tag holds two lines: the chosen combo entry, then the caption combined with
            ' that entry. The combo handlers pass these Tags to DialogToolTipShow.
            CXkt(i).Tag = nginvp + vbCrLf + linnae

            linnav = dtip + gigitp
            CXkp(i).Tag = gigitp + vbCrLf + linnav

            ' The row label joins the CXkt part, the radio caption and the CXkp part, in that
            ' order.
            dtip = nginvp + dtip + gigitp
            LBkt(i).Text = dtip
        Next

    End Sub


    ''' <summary>
    ''' The two Dravidian radio buttons and CbxDravidians share this handler. It calls
    ''' DravidianChanged without an Initialized check.
    ''' </summary>
    Private Sub RBdra_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RBdv00.CheckedChanged, _
                                                                                             RBdv01.CheckedChanged, _
                                                                                             CbxDravidians.CheckedChanged

        DravidianChanged()

    End Sub

End Class
