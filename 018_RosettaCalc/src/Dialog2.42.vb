Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

#Region "CultureNumericalPattern"
    ''' <summary>
    ''' RBxw must be "1", "2" or "3". Any other value leaves ns empty, and the Substring calls below
    ''' then fail. With "1", only vCSN, vMsw and vCsw are set before the early exit further down.
    ''' </summary>
    Private Sub CultureNumPattern(ByVal RBxw As String)

        Dim num As Double
        Dim ns As String
        Dim sDs() As String
        Dim sDs2() As String
        Dim c2 As Boolean

        Dim si As Integer

        Dim fNS As System.Globalization.NumberFormatInfo
        Dim cx2 As System.Globalization.CultureInfo

        Dim si1 As String
        Dim x As Integer
        Dim xx2 As String

        Dim LL As Integer
        Dim iLL As Integer
        Dim iNS As Integer
        Dim iDS As Integer

        ' The sample is -1234567890.1234. Its integer digits end in the only "0", which later
        ' marks where the integer part stops. Its fraction digits are 1, 2, 3, 4, so the last
        ' fraction digit shown equals the number of decimals the culture uses.
        num = -1.2345678901234E+09

        cx2 = System.Globalization.CultureInfo.GetCultureInfo(xCBL)

        ' Passing False for useUserOverride takes the culture's default settings rather than the
        ' current user's overrides, so the detected pattern does not depend on local
        ' customisation.
        fNS = New System.Globalization.CultureInfo(cx2.Name, False).NumberFormat

        'FULL NUMBER STYLE
        vCSN = cx2.NumberFormat.CurrencySymbol

        'Currency Symbol  
        If cx2.Name = "dv-MV" Then
            ' For dv-MV only, the currency symbol gets the extra character, so later searches and
            ' removals of vCSN in ns include it.
            xx2 = ChrW(&H200F)
            vCSN = vCSN & xx2
        End If

        ns = ""

        Select Case RBxw
            Case "1", "2" 'Display as currency
                ns = num.ToString("C", fNS)
                'Currency Symbol
                'Number Group Separator (sign)
                'Decimal Point Separator (sign)
            Case "3" 'Display as number
                ns = num.ToString("N", fNS)
                'Number Group Separator (sign)
                'Decimal Point Separator (sign)
        End Select

        vMsw = "L"

        ' When the negative pattern wraps the number in parentheses, the sign position is "K" and
        ' both brackets are stripped, so the later searches see only symbol, digits and
        ' separators.
        If ns.Substring(0, 1) = "(" And ns.Substring(ns.Length - 1, 1) = ")" Then
            'Left and Right - parentheses
            vMsw = "K"
            ns = ns.Replace("(", "")
            ns = ns.Replace(")", "")
        Else
            LL = 0
            ' Finds the first "-". If none is found, LL stays 0, so the sign counts as left and
            ' the character at 0 is removed below.
            For iNS = 0 To ns.Length - 1
                If ns.Substring(iNS, 1) = "-" Then
                    LL = iNS
                    Exit For
                End If
            Next iNS

            ' The grouped integer part alone takes at least ten characters, so a minus past index
            ' 10 sits after the digits. For example, "-1,234,567,890.12" gives LL = 0 and "L",
            ' while "1,234,567,890.12-" gives LL = 16 and "R".
            If LL > 10 Then
                'Right - negative mark
                vMsw = "R"
            Else
                vMsw = "L"
            End If

            Select Case RBxw
                Case "1", "2" 'Display as currency
                    ' The four sign and symbol orders are tried in this sequence. The first index
                    ' recorded wins, so the minus-before-symbol forms (0, 1) are preferred over
                    ' symbol-before-minus (2, 3).
                    sDs2 = New String() {"-" & vCSN, "- " & vCSN, vCSN & "-", vCSN & " -"}

                    iDS = -1
                    For iNS = 0 To sDs2.Length - 1
                        ' Each position whose character equals the pattern's first character
                        ' starts a comparison. iDS is set when the comparison reaches the
                        ' pattern's last character and that character matches, and the three
                        ' checks on iDS then leave all the loops.
                        For iLL = 0 To ns.Length - 1
                            If ns.Substring(iLL, 1) = sDs2(iNS).Substring(0, 1) Then
                                For x = 0 To sDs2(iNS).Length - 1
                                    If iLL + x < ns.Length Then
                                        If ns.Substring(iLL + x, 1) = sDs2(iNS).Substring(x, 1) Then
                                            If x = sDs2(iNS).Length - 1 Then
                                                iDS = iNS
                                                Exit For
                                            End If
                                        End If
                                    End If
                                    If iDS > -1 Then
                                        Exit For
                                    End If
                                Next x
                            End If
                            If iDS > -1 Then
                                Exit For
                            End If
                        Next iLL
                        If iDS > -1 Then
                            Exit For
                        End If
                    Next iNS

                    ' The combined code puts "C" on the side where the currency symbol sits
                    ' relative to the minus. For example, "-$1,234.12" matches pattern 0 and
                    ' yields "LC", while "$-1,234.12" matches pattern 2 and yields "CL".
                    Select Case iDS
                        Case 0, 1
                            'Left additional Currency Symbol
                            vMsw = vMsw & "C"
                        Case 2, 3
                            'Right additional Currency Symbol
                            vMsw = "C" & vMsw
                        Case Else
                    End Select
            End Select

            ' The minus at LL is removed so that only symbol, digits and separators remain for the
            ' later steps.
            ns = ns.Remove(LL, 1)

        End If

        ' The only "0" in the sample ends the integer digits, so the scan covers the decimal
        ' separator, the fraction and any trailing symbol.
        si = ns.IndexOf("0")
        sDs = New String() {"1", "2", "3", "4"}

        xx2 = ""
        ' xx2 keeps the last of 1 to 4 seen after the "0", which is the last fraction digit shown.
        ' ".12" gives "2", ".123" gives "3", and a culture with no decimals leaves "".
        For iNS = si To ns.Length - 1
            For iDS = 0 To sDs.Length - 1
                If ns.Substring(iNS, 1) = sDs(iDS) Then
                    xx2 = sDs(iDS)
                End If
            Next iDS
        Next iNS

        Select Case RBxw
            Case "1", "2" 'Display as currency
                'Image Style and Place
                LL = 0
                ' LL becomes the index of the first character of the currency symbol. If the
                ' symbol is not found, LL stays 0 and the symbol is treated as leading.
                For iNS = 0 To ns.Length - 1
                    If ns.Substring(iNS, 1) = vCSN.Substring(0, 1) Then
                        'Currency Symbol
                        LL = iNS
                        Exit For
                    End If
                Next iNS
                If LL = 0 Then
                    ' With a leading symbol, a "1" right after it means the symbol is attached
                    ' ("L0"). Anything else, such as a space, gives "L1".
                    If ns.Substring(vCSN.Length, 1) = "1" Then
                        'Left CurrencySymbol XXX1.XXX9,<<< 

                        vCsw = "L0"
                    Else
                        'Left CurrencySymbol 1XXX9,XXX7<<<
                        vCsw = "L1"
                    End If
                Else
                    ' With a trailing symbol, the character before it is compared with the last
                    ' fraction digit. When there are no decimals, xx2 is "" and never matches, so
                    ' the result is always "R1".
                    If ns.Substring(LL - 1, 1) = xx2 Then
                        'Right CurrencySymbol xxx1.xxx9
                        vCsw = "R0"
                    Else
                        'Right CurrencySymbol 1xxx9
                        vCsw = "R1"
                    End If
                End If
                '$1,987.65

                'L0   $XXXX.XX
                'L1   $XXX.XX<<
                'R0   XXXX.XX$
                'R1   XXXX.XX$

            Case "3" 'Display as number
                'Image Style and Place
                vCsw = ""
        End Select

        'Decimal Group Separator
        'Decimal Point Separator
        'Decimal Point Sign
        'Decimal Group Sign
        vDGs = 0 'Decimal Group Separator

        ' Only modes "2" and "3" go on to work out the decimal count and the separators.
        If RBxw = "1" Then Exit Sub

        If xx2 <> "" Then
            ' Val turns the last fraction digit into the decimal count. For example, "2" gives 2,
            ' and an empty xx2 leaves vDGs at 0.
            vDGs = Val(xx2)
            xx2 = ""
        End If

        ' The currency symbol and surrounding spaces are removed first, so the "0" search and the
        ' separator scan see only digits and separators.
        ns = ns.Replace(vCSN, "")

        ns = ns.Trim()
        si = ns.IndexOf("0")

        vDPT = ""
        ' The character right after the "0" is the decimal separator. When "0" is the last
        ' character, the culture shows no decimals and vDPT stays "".
        If si > -1 And si < ns.Length - 1 Then
            vDPT = ns.Substring(si + 1, 1)
        End If

        ' ns is cut to the grouped integer part, which ends at the "0".
        ns = ns.Substring(0, si + 1)
        sDs = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}

        c2 = False
        ' The first non-digit in the integer part is the group separator. If there is none, xx2 is
        ' still "", so vSPL becomes "".
        For iNS = 0 To ns.Length - 1
            c2 = False
            For x = 0 To sDs.Length - 1
                If ns.Substring(iNS, 1) = sDs(x) Then
                    c2 = True
                End If
            Next x
            If c2 = False Then
                xx2 = ns.Substring(iNS, 1)
                Exit For
            End If
        Next iNS

        vSPL = xx2
        wRBxc = ""
        si1 = ns

        ' The integer part is matched literally against grouping layouts built with vSPL. The
        ' first matching Case decides, and no match leaves wRBxc as "".
        Select Case si1
            Case "1" & vSPL & "234" & vSPL & "567" & vSPL & "890"
                wRBxc = "0" '1,234,567,890
            Case "12" & vSPL & "3456" & vSPL & "7890"
                wRBxc = "1" '12,3456,7890
            Case "1234" & vSPL & "567890"
                wRBxc = "2" '1234,567890
            Case "1234567" & vSPL & "890"
                wRBxc = "3" '1234567,890
            Case "1234567890"
                wRBxc = "4" '1234567890
            Case "1" & vSPL & "23" & vSPL & "45" & vSPL & "67" & vSPL & "890"
                wRBxc = "5" '1,23,45,67,890
            Case "123" & vSPL & "45" & vSPL & "67" & vSPL & "890"
                wRBxc = "6" '123,45,67,890
        End Select

        ' Select Case with a True selector picks the first Case whose condition holds. A missing
        ' decimal separator ("") is classified by the group separator alone, and an unlisted pair
        ' leaves wRBxp as "".
        wRBxp = ""
        c2 = True
        Select Case c2
            Case vSPL = "," And vDPT = "."
                wRBxp = "0" '1,234,567,890.987654■321
            Case vSPL = "," And vDPT = ""
                wRBxp = "0" '1,234,567,890.987654■321
            Case vSPL = "." And vDPT = ","
                wRBxp = "1" '1.234.567.890,987654■321
            Case vSPL = "." And vDPT = ""
                wRBxp = "1" '1.234.567.890,987654■321
            Case vSPL = " " And vDPT = ","
                wRBxp = "2" '1 234 567 890,987654■321 0xA0x0
            ' The no-break space U+00A0 is given the same codes as an ordinary space throughout
            ' this table.
            Case vSPL = ChrW(&HA0) And vDPT = ","
                wRBxp = "2" '1 234 567 890,987654■321 0xA0x0
            Case vSPL = " " And vDPT = ""
                wRBxp = "2" '1 234 567 890,987654■321 0xA0x0
            Case vSPL = ChrW(&HA0) And vDPT = ""
                wRBxp = "2" '1 234 567 890,987654■321 0xA0x0
            Case vSPL = "'" And vDPT = "."
                wRBxp = "3" '1'234'567'890.987654■321
            Case vSPL = "٬" And vDPT = "٫"
                wRBxp = "4" '١٬٢٣٤٬٥٦٧٬٨٩٠٫٩٨٧٦٥٤ ■٣٢١
            Case vSPL = " " And vDPT = "-"
                wRBxp = "5" '1 234 567 890-987654■321
            Case vSPL = ChrW(&HA0) And vDPT = "-"
                wRBxp = "5" '1 234 567 890-987654■321
            Case vSPL = " " And vDPT = "."
                wRBxp = "6" '1 234 567 890,987654■321
            Case vSPL = ChrW(&HA0) And vDPT = "."
                wRBxp = "6" '1 234 567 890,987654■321
            Case vSPL = " " And vDPT = ";"
                wRBxp = "7" '1 234 567 890,987654■321
            Case vSPL = ChrW(&HA0) And vDPT = ";"
                wRBxp = "7" '1 234 567 890,987654■321
            Case vSPL = "," And vDPT = "/"
                wRBxp = "8" '1,234,567,890.987654■321
            Case vSPL = "、" And vDPT = "・"
                wRBxp = "9" '一、二三四、五六七、八九零・九八七六五四■三二一
        End Select

    End Sub
#End Region
#Region "RomanChanged"
    ''' <summary>
    ''' Every one of these radio buttons re-runs the Roman preview. CheckedChanged fires for both
    ''' the button turned off and the one turned on, so one click calls RomanChanged twice.
    ''' </summary>
    Private Sub RBr0s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBrt0.CheckedChanged, _
        RBrt1.CheckedChanged, _
        RBrt2.CheckedChanged, _
        RBrt3.CheckedChanged, _
        RBrt4.CheckedChanged, _
        RBrt5.CheckedChanged, _
        RBrt6.CheckedChanged, _
        RBrt7.CheckedChanged, _
        RBrx0.CheckedChanged, _
        RBrx1.CheckedChanged, _
        RBrx2.CheckedChanged, _
        RBrx3.CheckedChanged, _
        RBrx4.CheckedChanged, _
        RBrx5.CheckedChanged, _
        RBrx6.CheckedChanged, _
        RBrx7.CheckedChanged, _
        RBrx8.CheckedChanged, _
        RBro0.CheckedChanged, _
        RBro1.CheckedChanged, _
        RBro2.CheckedChanged, _
        RBro3.CheckedChanged, _
        RBro4.CheckedChanged, _
        RBrg0.CheckedChanged, _
        RBrg1.CheckedChanged, _
        RBrg2.CheckedChanged, _
        RBrz0.CheckedChanged, _
        RBrz1.CheckedChanged, _
        RBrz2.CheckedChanged

        RomanChanged()
    End Sub
    ''' <summary>
    ''' Toggling any of the Roman check boxes rebuilds the preview the same way the radio buttons
    ''' do.
    ''' </summary>
    Private Sub CheckBoxRomanS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CbxRoman2.CheckedChanged, _
        CbxRoman3.CheckedChanged, _
        CbxRoman4.CheckedChanged, _
        CheckBoxRoman1.CheckedChanged

        RomanChanged()
    End Sub
    Private Sub RomanChanged()
        Dim s2 As String
        Dim RXXX As String = "Roman"
        Dim x2 As String

        ' Each preview control is tagged with the script name "Roman".
        LBrom.Tag = RXXX
        CBrom.Tag = RXXX
        LabelRoman1.Tag = RXXX
        LabelRoman2.Tag = RXXX
        x2 = ""

        ' RomStyle has nine slots. The first RBro.Length slots hold the checked index of each
        ' radio group, and the rest hold 1 or 0 for each box in CBro, so the two counts together
        ' must not exceed nine.
        Dim RomStyle() As Integer = {0, 0, 6, 0, 0, 1, 1, 0, 0}
        Dim i3, ix As Integer

        If Initialized Then
            For ix = 0 To RBro.Length - 1
                For i3 = 0 To RBro(ix).Length - 1
                    If RBro(ix)(i3).Checked Then
                        ' Setting i3 past its bound ends the inner loop after Next, so the first
                        ' checked button in a group decides. A group with none checked keeps its
                        ' default.
                        RomStyle(ix) = i3
                        i3 = RBro(ix).Length
                    End If
                Next i3
            Next ix
            For ix = 0 To CBro.Length - 1
                If CBro(ix).Checked Then
                    RomStyle(ix + RBro.Length) = 1
                Else
                    RomStyle(ix + RBro.Length) = 0
                End If
            Next ix
        End If

        ' Both Form1 flags are set before every style call in this class.
        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        Form1.RomanStyle("11987", x2, RomStyle)
        s2 = "[11,987]→　"

        ' Slots 0 to 3 and 4 to 7 receive the same four Form1 positions, and slots 8 to 11 receive
        ' the L variants.
        RomanLine(0) = Form1.RomanLine10
        RomanLine(1) = Form1.RomanLineS0
        RomanLine(2) = Form1.RomanLine20
        RomanLine(3) = Form1.RomanLineD0
        RomanLine(4) = Form1.RomanLine10
        RomanLine(5) = Form1.RomanLineS0
        RomanLine(6) = Form1.RomanLine20
        RomanLine(7) = Form1.RomanLineD0
        RomanLine(8) = Form1.RomanLine1L
        RomanLine(9) = Form1.RomanLineSL
        RomanLine(10) = Form1.RomanLine2L
        RomanLine(11) = Form1.RomanLineDL

        ' Only slots 0 to 3 are shifted by the prefix length, here 10, so they index into the
        ' label text "s2 & x2" rather than into x2 alone. The other slots stay unshifted.
        RomanLine(0) = RomanLine(0) + s2.Length
        RomanLine(1) = RomanLine(1) + s2.Length
        RomanLine(2) = RomanLine(2) + s2.Length
        RomanLine(3) = RomanLine(3) + s2.Length
        LBrom.Text = (s2 & x2)


        ' The tooltips get x2 without the prefix, so positions in them need no shift.
        ToolTip1.SetToolTip(LBrom, x2)
        ToolTip1.SetToolTip(CBrom, x2)

        ToolTip1.SetToolTip(LabelRoman1, x2)
        ToolTip1.SetToolTip(LabelRoman2, x2)
    End Sub

#End Region
#Region "AegeanChanged"
    ''' <summary>
    ''' The Aegean preview has no style options. It only renders 1987 and sets its label and
    ''' tooltips.
    ''' </summary>
    Private Sub AegeanChanged()
        Dim s2 As String
        Dim RXXX As String = "Aegean"
        Dim x2 As String

        LBaeg.Tag = RXXX
        CBaeg.Tag = RXXX
        x2 = ""

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        Form1.AegeanStyle("1987", x2)
        s2 = "[1,987]→　"

        LBaeg.Text = (s2 & x2)
        ToolTip1.SetToolTip(LBaeg, x2)
        ToolTip1.SetToolTip(CBaeg, x2)
    End Sub

#End Region
#Region "GreekAtticChanged"
    ''' <summary>
    ''' The Attic radio buttons, including RBgA0 and RBgA1, all rebuild the Attic preview.
    ''' </summary>
    Private Sub RBgAs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBgAa.CheckedChanged, RBgAb.CheckedChanged, RBgAc.CheckedChanged, RBgAd.CheckedChanged, _
        RBgAe.CheckedChanged, RBgAf.CheckedChanged, RBgAg.CheckedChanged, RBgAh.CheckedChanged, RBgAi.CheckedChanged, _
        RBgAj.CheckedChanged, RBgAk.CheckedChanged, RBgAl.CheckedChanged, RBgAm.CheckedChanged, RBgAn.CheckedChanged, _
        RBgAo.CheckedChanged, RBgAq.CheckedChanged, RBgAp.CheckedChanged, _
        RBgA0.CheckedChanged, RBgA1.CheckedChanged
        GreekAtticChanged()
    End Sub
    Private Sub GreekAtticChanged()
        Dim s2 As String
        Dim RXXX As String = "GreekAttic"
        Dim x2 As String

        LBgrA.Tag = RXXX
        CBgrA.Tag = RXXX
        LabelGreekAttic1.Tag = RXXX
        x2 = ""

        ' The ten defaults are used until Initialized is set. The first RBgr.Length slots take the
        ' checked index of each group, and slot RBgr.Length takes the Ionian mark box.
        Dim GreekStl() As Integer = {1, 2, 1, 1, 1, 4, 1, 1, 0, 1}
        Dim i2, ix As Integer

        If Initialized Then
            For ix = 0 To RBgr.Length - 1
                For i2 = 0 To RBgr(ix).Length - 1
                    If RBgr(ix)(i2).Checked Then
                        GreekStl(ix) = i2
                        i2 = RBgr(ix).Length
                    End If
                Next i2
            Next ix
            If CbxIonianMark.Checked Then
                GreekStl(RBgr.Length) = 1
            Else
                GreekStl(RBgr.Length) = 0
            End If
        End If

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        ' This reads the same RBgr groups and CbxIonianMark as the Ionian preview, so both
        ' renderings share one set of choices.
        Form1.GreekStyleAttic("1987", x2, GreekStl)
        s2 = "[1,987]→　"

        LBgrA.Text = (s2 & x2)
        ToolTip1.SetToolTip(LBgrA, x2)
        ToolTip1.SetToolTip(CBgrA, x2)
        ToolTip1.SetToolTip(LabelGreekAttic1, x2)
        ToolTip1.SetToolTip(LabelGreekAttic2, x2)

    End Sub
#End Region
#Region "GreekIonianChanged"
    Private Sub CheckBoxIonianMark_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CbxIonianMark.CheckedChanged
        ' The Ionian mark box feeds both Greek style arrays, but this handler refreshes only the
        ' Ionian preview.
        GreekIonianChanged()
    End Sub

    Private Sub RBgIs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBgI0.CheckedChanged, RBgI1.CheckedChanged, RBgI2.CheckedChanged, RBgI3.CheckedChanged, RBgI4.CheckedChanged, _
        RBg10.CheckedChanged, RBg11.CheckedChanged, RBg12.CheckedChanged, RBg13.CheckedChanged, RBg14.CheckedChanged, _
        RBg20.CheckedChanged, RBg21.CheckedChanged, _
        RBg30.CheckedChanged, RBg31.CheckedChanged, RBg40.CheckedChanged, RBg41.CheckedChanged, _
        RBg50.CheckedChanged, RBg51.CheckedChanged, _
        RBgt0.CheckedChanged, RBgt1.CheckedChanged

        ' RBgt0 and RBgt1 choose the letter case. They also refresh the captions below.
        GreekIonianChanged()

    End Sub
    Private Sub GreekIonianChanged()
        Dim s2 As String
        Dim RXXX As String = "GreekIonian"
        Dim x2 As String

        LBgrI.Tag = RXXX
        CBgrI.Tag = RXXX
        LabelGreekIonian1.Tag = RXXX
        LabelGreekIonian2.Tag = RXXX
        LabelGreekIonian3.Tag = RXXX
        LabelGreekIonian4.Tag = RXXX
        LabelGreekIonian5.Tag = RXXX
        LabelGreekIonian6.Tag = RXXX
        x2 = ""

        ' The gathering here matches GreekAtticChanged, including the first-checked-wins loop
        ' exit.
        Dim GreekStl() As Integer = {1, 2, 1, 1, 1, 4, 1, 1, 0, 1}
        Dim i2, ix As Integer

        If Initialized Then
            For ix = 0 To RBgr.Length - 1
                For i2 = 0 To RBgr(ix).Length - 1
                    If RBgr(ix)(i2).Checked Then
                        GreekStl(ix) = i2
                        i2 = RBgr(ix).Length
                    End If
                Next i2
            Next ix
            If CbxIonianMark.Checked Then
                GreekStl(RBgr.Length) = 1
            Else
                GreekStl(RBgr.Length) = 0
            End If
        End If

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        Form1.GreekStyleIonian("198765", x2, GreekStl)
        s2 = "[198,765]→　"

        LBgrI.Text = (s2 & x2)
        ToolTip1.SetToolTip(LBgrI, x2)
        ToolTip1.SetToolTip(CBgrI, x2)
        ToolTip1.SetToolTip(LabelGreekIonian1, x2)
        ToolTip1.SetToolTip(LabelGreekIonian2, x2)
        ToolTip1.SetToolTip(LabelGreekIonian3, x2)
        ToolTip1.SetToolTip(LabelGreekIonian4, x2)
        ToolTip1.SetToolTip(LabelGreekIonian5, x2)
        ToolTip1.SetToolTip(LabelGreekIonian6, x2)

        ' The captions of the digit-form buttons follow the chosen case. RBgt0 shows capital forms
        ' and any other state shows small forms, so each caption matches what the preview renders.
        If RBgt0.Checked Then
            RBg10.Text = "Ϝʹ"
            RBg11.Text = "ΣΤʹ"
            RBg12.Text = "Ϛʹ"
            RBg14.Text = "Ͷʹ"

            RBg20.Text = "Ϙʹ"
            RBg21.Text = "Ϟʹ"

            RBg30.Text = "Ͳʹ"
            RBg31.Text = "Ϡʹ"
        Else
            RBg10.Text = "ϝʹ"
            RBg11.Text = "στʹ"
            RBg12.Text = "ϛʹ"
            RBg14.Text = "ͷʹ"

            RBg20.Text = "ϙʹ"
            RBg21.Text = "ϟʹ"

            RBg30.Text = "ͳʹ"
            RBg31.Text = "ϡʹ"

        End If
    End Sub
#End Region
#Region "CopticChanged"
    Private Sub RBcpt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBcp00.CheckedChanged, _
        RBcp01.CheckedChanged, _
        RBcp02.CheckedChanged, _
        RBcp03.CheckedChanged, _
        RBcp10.CheckedChanged, _
        RBcp11.CheckedChanged, _
        RBcp12.CheckedChanged, _
        RBcp13.CheckedChanged

        ' CopticChanged must run first because CopticScriptChanged passes vCPT, which that call
        ' fills, into Form1.CopticStyle.
        CopticChanged()
        CopticScriptChanged()

    End Sub

    ''' <summary>
    ''' Before Initialized is set, vCPT keeps whatever values it already holds.
    ''' </summary>
    Private Sub CopticChanged()
        Dim x, i1 As Integer


        If Initialized Then
            For x = 0 To RBcp.Length - 1
                For i1 = 0 To RBcp(x).Length - 1
                    If RBcp(x)(i1).Checked Then
                        vCPT(x) = i1
                        i1 = RBcp(x).Length
                    End If
                Next i1
            Next x
        End If

    End Sub


    Private Sub CopticScriptChanged()
        Dim s2 As String
        Dim RXXX As String = "CopticScript"
        Dim x2 As String

        LBcpt.Tag = RXXX
        CBcpt.Tag = RXXX
        LabelCopticC1.Tag = RXXX
        LabelCopticC2.Tag = RXXX
        x2 = ""

        ' The four Form1 position fields are reset before the call: ZERO to 0 and the others to
        ' -2. Any value still at -2 afterwards was not set by CopticStyle.
        Form1.CopticZERO = 0
        Form1.CopticLENG = -2
        Form1.Coptic1000 = -2
        Form1.Coptic1000000 = -2

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        Form1.CopticStyle("1987", x2, vCPT)
        s2 = "[1,987]→　"

        CopticLine(0) = Form1.CopticZERO
        CopticLine(1) = Form1.CopticZERO
        CopticLine(2) = Form1.CopticLENG
        CopticLine(3) = Form1.Coptic1000
        CopticLine(4) = Form1.Coptic1000000

        CopticLine(0) = CopticLine(0) + s2.Length

        LBcpt.Text = (s2 & x2)
        ToolTip1.SetToolTip(LBcpt, x2)
        ToolTip1.SetToolTip(CBcpt, x2)

        ToolTip1.SetToolTip(LabelCopticC1, x2)
        ToolTip1.SetToolTip(LabelCopticC2, x2)

    End Sub
#End Region
#Region "CopticEpactChanged"
    ''' <summary>
    ''' When one radio button is checked, another is unchecked and both raise CheckedChanged. Acting
    ''' only on the checked sender runs the update once per change, and nothing happens before
    ''' Initialized.
    ''' </summary>
    Private Sub CheckBoxCopticNs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBep00.CheckedChanged, _
        RBep01.CheckedChanged, _
        RBep02.CheckedChanged, _
        RBep03.CheckedChanged

        If Not Initialized Then Exit Sub

        Dim cbxx As Windows.Forms.RadioButton
        cbxx = CType(sender, Windows.Forms.RadioButton)

        If cbxx.Checked Then
            CopticEpactChanged()
        End If

    End Sub
    ''' <summary>
    ''' Public so it can be called from outside the handlers. Each checked button, normally only
    ''' one, renders its epact style by index.
    ''' </summary>
    Public Sub CopticEpactChanged()
        Dim i As Integer

        For i = 0 To RBep.Length - 1
            If RBep(i).Checked Then
                CopticEpactTooltipSet(i)
            End If
        Next i

    End Sub
    Private Sub CopticEpactTooltipSet(ByVal i As Integer)
        Dim s2 As String
        Dim RXXX As String = "CopticEpact"
        Dim x2 As String

        LBcpE.Tag = RXXX
        CBcpE.Tag = RXXX
        LabelCopticEpact.Tag = RXXX
        x2 = ""

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        ' The label's font name is passed along, so the epact rendering can depend on the font the
        ' label uses.
        Form1.CopticEpactStyle("1987", x2, i, LBcpE.Font.Name)
        s2 = "[1,987]→　"

        LBcpE.Text = (s2 & x2)

        ' CptEptLNG holds the rendered length only for the fourth style (RBep03). Every other
        ' style resets it to 0.
        If RBep03.Checked Then
            CptEptLNG = x2.Length
        Else
            CptEptLNG = 0
        End If

        ToolTip1.SetToolTip(LBcpE, x2)
        ToolTip1.SetToolTip(CBcpE, x2)
        ToolTip1.SetToolTip(LabelCopticEpact, x2)

    End Sub
    ''' <summary>
    ''' Sets one radio button's own tooltip to the rendering of its style index. CptEptLNG is
    ''' updated according to which button i names, whether or not that button is checked.
    ''' </summary>
    Private Sub CopticEpactRBsTooltipSet(ByVal i As Integer)
        Dim RXXX As String = "CopticEpact"
        Dim x2 As String

        RBep(i).Tag = RXXX
        x2 = ""

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        Form1.CopticEpactStyle("1987", x2, i, LBcpE.Font.Name)
        ' The buttons are compared by Name, so only index i pointing at RBep03 records the length.
        If RBep(i).Name = RBep03.Name Then
            CptEptLNG = x2.Length
        Else
            CptEptLNG = 0
        End If

        ToolTip1.SetToolTip(RBep(i), x2)

    End Sub
#End Region
#Region "GothicChanged"
    ''' <summary>
    ''' Any of the five Gothic style buttons rebuilds the Gothic preview.
    ''' </summary>
    Private Sub RBgot_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBgtg0.CheckedChanged, _
        RBgtg1.CheckedChanged, _
        RBgtg2.CheckedChanged, _
        RBgtg3.CheckedChanged, _
        RBgtg4.CheckedChanged

        GothicChanged()

    End Sub
    Private Sub GothicChanged()
        Dim s2 As String
        Dim RXXX As String = "Gothic"
        Dim x2 As String

        LBgth.Tag = RXXX
        CBgth.Tag = RXXX
        LabelGothic1.Tag = RXXX
        x2 = ""

        ' The style defaults to 4 until Initialized. Afterwards it is the index of the first
        ' checked button in RBgt.
        Dim GothicStl As Integer = 4
        Dim i1 As Integer

        If Initialized Then
            For i1 = 0 To RBgt.Length - 1
                If RBgt(i1).Checked Then
                    GothicStl = i1
                    i1 = RBgt.Length
                End If
            Next i1
        End If

        Form1.MyOwnSW = False
        Form1.CalledFromSettei = True

        Form1.GothicStyle("198", x2, GothicStl)
        s2 = "[198]→　"

        GothicLine(0) = Form1.GothicLine10
        GothicLine(1) = Form1.GothicLine10
        GothicLine(2) = Form1.GothicLine1L
        GothicLine(0) = GothicLine(0) + s2.Length

        LBgth.Text = (s2 & x2)
        ToolTip1.SetToolTip(LBgth, x2)
        ToolTip1.SetToolTip(CBgth, x2)
        ToolTip1.SetToolTip(LabelGothic1, x2)

    End Sub
#End Region
#Region "GeorgianChanged"
    Private Sub RBggS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RBggt1.CheckedChanged, RBggt2.CheckedChanged, RBggt0.CheckedChanged

        ' Each change of the three Georgian buttons is passed on to GeorgianChanged.
        GeorgianChanged()

    End Sub

#End Region

End Class
