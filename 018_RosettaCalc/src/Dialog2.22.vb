' Restores the settings dialog from one slash-separated settings string taken from
' Form1.LabelParamWork.Text. SettingImport splits it into at least 103 positional fields. It then
' splits many of those fields again on commas, underscores or single characters, and spreads the
' parts over check boxes, radio-button arrays, combo boxes, numeric controls and class-level
' arrays and variables. Field order is fixed, so the string must have been written in exactly the
' same layout. The values i1 and i2 are read partway through, and every later per-mode array
' lookup depends on them.
Partial Public Class Dialog2
    Inherits Form

    ''' <summary>
    ''' Returns at once when the label is empty, leaving every control unchanged. There is no error
    ''' handling, so a missing field or a value that CInt, CBool or CDec cannot parse throws, and
    ''' the controls set before that point keep their new values.
    ''' </summary>
    Private Sub SettingImport()
        If Form1.LabelParamWork.Text = "" Then Exit Sub
        Dim Import As String = Form1.LabelParamWork.Text

        Dim rtnPanelMin, rtnReserved4 As String
        Dim i2, iDec, iTbd, i1 As Integer
        Dim tbnames, szFktors, GPosiList As String
        Dim strMC, strCR, strRJ, strRX, strR10, strKX, strST, strRT As String()
        Dim Spr() As String
        Dim TBab, TBam, TBay, TBbh, TBbr, TBcf, TBcp, TBcy, TBdv, TBeg, TBeg1, TBeg2, fontTx, TBgg, TBgr, TBhe, TBhg As String()
        Dim tbops2, spp, spn, TBkp, TBlv, TBma, TBoa, TBrm, TBro, tbops, TBX4 As String()
        Dim rtnBOH1, rtnAddThruInn, crnBSinline, rtnReserved1, rtnEg1, rtnEg2 As String
        Dim vki As String()
        Dim rtnMende, rtnOa, rtnPahawhHmong, rtnRm, rtnOptions0, crnBSonline, rtnX4, rtnColorFlame, rtnColorBase, rtnColorText, rtnColorDisp As String
        Dim rtnStatusLnD, rtnStatusLn1, rtnReserved3, rtnEp, rtnReserved2, rtnGaiji, rtnOpFlags0, rtnHyoujiButton, rtnMaxDecimal As String
        Dim rtCmplMaya, rtCmplR16, rtCmplR13, rtCmplR12, rtWork9, rtWork7, rtMaxFractionDigitsUnused As String
        Dim rtnMaxFractionDigits, rtnOpTaxRate, rtnShftpUnused As String
        Dim rtnAb, rtnAm, rtnAy, rtRBrbdx, rtnBh, rtCmplIntg, rtCmplKata, rtnBr, rtnRBc, rtnCf, rtnCn, rtnCp, rtnGr As String
        Dim rtnRBdc, rtCmplR19Unused As String
        Dim rtnDv, rtnEg, rtnEt, rtnGg, rtnGl, rtnGraph, rtnCy, rtnGz, rtnHe, rtnHg As String
        Dim rtCmplIntgS, rtCmplR14, rtShftp, rtnRBi, rtRBrjdx, rtCmplIntgP, rtCmplR11, rtnPrgOutputRadix As String
        Dim vkn As String()
        Dim rtnKp, rtnLv, rtMCrdx, rtRBrodx, rtnMa, rtCmplIntgK, rtCmplR10 As String
        Dim rtWork16, rtWork11, rtWork8, rtWork9a, rtnRo, rtWork13, rtnMemDisplay, rtnMemSelect, rtnOtherOPs As String
        Dim rtnStayDisp, rtnCopySafe, rtnFontSetts1, rtnTabsVar, rtCmplTate, rtCmplR19, rtCmplR18, rtCmplR17, rtWork10 As String
        Dim rtVbrte, rtnToolTip, rtnFontSetts2, rtnFontSetts3, rtnFontSetts4, rtRBrhdx, rtCmpl As String
        Dim i, j, ik As Integer

        ' Indexes 0 to 102 are read below, so fewer than 103 pieces raise IndexOutOfRangeException
        ' and extra pieces are ignored. No field can itself contain a slash, or every later
        ' position shifts by one.
        Spr = Import.Split("/"c)

        rtnAddThruInn = Spr(0) : rtnRBi = Spr(1) : crnBSonline = Spr(2) : crnBSinline = Spr(3)
        rtnOtherOPs = Spr(4) : rtnStatusLn1 = Spr(5) : rtnPrgOutputRadix = Spr(6) : rtnStatusLnD = Spr(7)
        tbnames = Spr(8) : szFktors = Spr(9) : GPosiList = Spr(10) : rtnMaxFractionDigits = Spr(11)
        rtnRo = Spr(12) : rtnGr = Spr(13) : rtnCp = Spr(14) : rtnGraph = Spr(15)
        rtnGg = Spr(16) : rtnAm = Spr(17) : rtnCy = Spr(18) : rtnGz = Spr(19)
        rtnHe = Spr(20) : rtnAb = Spr(21) : rtnTabsVar = Spr(22) : rtnPanelMin = Spr(23)
        rtnMemSelect = Spr(24) : rtnOpTaxRate = Spr(25) : rtnRBc = Spr(26) : rtnReserved1 = Spr(27)
        rtnMaxDecimal = Spr(28) : rtCmplIntgP = Spr(29) : rtCmplIntg = Spr(30) : rtCmplIntgK = Spr(31)
        rtCmplIntgS = Spr(32) : rtCmplR13 = Spr(33) : rtCmplMaya = Spr(34) : rtCmplR12 = Spr(35)
        rtCmplR16 = Spr(36) : rtCmplR11 = Spr(37) : rtCmplKata = Spr(38) : rtCmplR10 = Spr(39)
        rtCmplR14 = Spr(40) : rtCmplR18 = Spr(41) : rtCmplTate = Spr(42)
        rtCmplR17 = Spr(43) : rtCmplR19 = Spr(44) : rtRBrjdx = Spr(45)
        rtRBrbdx = Spr(46) : rtRBrodx = Spr(47) : rtRBrhdx = Spr(48)
        rtMCrdx = Spr(49) : rtnRBdc = Spr(50) : rtnColorFlame = Spr(51)
        rtnColorBase = Spr(52)
        rtnColorText = Spr(53) : rtnColorDisp = Spr(54) : rtWork8 = Spr(55)
        rtWork9 = Spr(56) : rtWork9a = Spr(57) : rtWork10 = Spr(58)
        rtWork11 = Spr(59) : rtWork13 = Spr(60) : rtWork7 = Spr(61)
        rtWork16 = Spr(62) : rtShftp = Spr(63) : rtnBr = Spr(64)
        rtnHg = Spr(65) : rtnCf = Spr(66) : rtnEg = Spr(67)
        rtnLv = Spr(68) : rtnEt = Spr(69) : rtnMa = Spr(70)
        rtnRm = Spr(71) : rtnCn = Spr(72) : rtnBh = Spr(73)
        rtnAy = Spr(74) : rtnDv = Spr(75) : rtnX4 = Spr(76)
        rtnReserved2 = Spr(77) : rtnStayDisp = Spr(78) : rtnToolTip = Spr(79)
        rtnCopySafe = Spr(80) : rtVbrte = Spr(81) : rtnReserved3 = Spr(82)
        rtnHyoujiButton = Spr(83) : rtnGaiji = Spr(84) : rtnBOH1 = Spr(85)
        rtnFontSetts1 = Spr(86) : rtnFontSetts2 = Spr(87) : rtnFontSetts3 = Spr(88)
        rtnFontSetts4 = Spr(89) : rtnOpFlags0 = Spr(90) : rtnEp = Spr(91)
        rtnGl = Spr(92) : rtnOa = Spr(93) : rtnKp = Spr(94)
        rtnOptions0 = Spr(95) : rtnPahawhHmong = Spr(96) : rtnMende = Spr(97)
        rtnEg1 = Spr(98) : rtnEg2 = Spr(99) : rtnReserved4 = Spr(100)
        rtnMemDisplay = Spr(101) : rtCmpl = Spr(102)

        ' The four font setting strings are kept raw in class-level variables before any control
        ' is touched.
        SGF = rtnFontSetts1 : UAF = rtnFontSetts2 : UDF = rtnFontSetts3 : UWF = rtnFontSetts4


        ' The raw field is stored in the button's Tag without parsing.
        ButtonGaijiFont.Tag = rtnOpFlags0

        ' This flag and the similar ones below check the box only for exactly "1". Any other text,
        ' including an empty field, unchecks it.
        If rtnStayDisp = "1" Then
            CheckBoxStayDisp.Checked = True
        Else : CheckBoxStayDisp.Checked = False
        End If
        ' Three-state mapping: "0" or empty gives Unchecked, "1" Checked, "2" Indeterminate. Any
        ' other value matches no case and leaves the current state as it was.
        Select Case rtnToolTip
            Case "0", ""
                CheckBoxSetteiToolTip.CheckState = CheckState.Unchecked
            Case "1" : CheckBoxSetteiToolTip.CheckState = CheckState.Checked
            Case "2" : CheckBoxSetteiToolTip.CheckState = CheckState.Indeterminate
        End Select
        If rtnCopySafe = "1" Then
            CheckBoxCopySafe.Checked = True
        Else : CheckBoxCopySafe.Checked = False
        End If
        If rtnHyoujiButton = "1" Then
            CheckBoxHyoujiButton.Checked = True
        Else : CheckBoxHyoujiButton.Checked = False
        End If
        If rtnGaiji = "1" Then
            CheckBoxGaiji.Checked = True
        Else : CheckBoxGaiji.Checked = False
        End If
        If rtnBOH1 = "1" Then
            CheckBoxBOH1.Checked = True
        Else : CheckBoxBOH1.Checked = False
        End If
        If rtnAddThruInn = "1" Then
            CheckBoxAddThruInn.Checked = True
        Else : CheckBoxAddThruInn.Checked = False
        End If

        ' Each color field is a signed 32-bit ARGB value in decimal text, so "-16777216" (hex
        ' FF000000) gives opaque black. The same four values color the two preview controls and
        ' the four swatch labels.
        RBcX.ForeColor = Color.FromArgb(CInt(rtnColorFlame))
        RBcX.BackColor = Color.FromArgb(CInt(rtnColorBase))
        RBdcX.ForeColor = Color.FromArgb(CInt(rtnColorText))
        RBdcX.BackColor = Color.FromArgb(CInt(rtnColorDisp))

        LabelFlameColor.BackColor = Color.FromArgb(CInt(rtnColorFlame))
        LabelBaseColor.BackColor = Color.FromArgb(CInt(rtnColorBase))
        LabelTextColor.BackColor = Color.FromArgb(CInt(rtnColorText))
        LabelDispColor.BackColor = Color.FromArgb(CInt(rtnColorDisp))

        ' CHGbyPG stays True until just after the decimal and tax controls are set, and so covers
        ' the control changes made from here to there.
        CHGbyPG = True
        iDec = CInt(rtnMaxDecimal)
        ' The stored value is an index into Form1.vMaxDecimals. If the entry at that index is 500
        ' or more, index 9 is selected instead. For example, a stored "3" with vMaxDecimals(3) =
        ' 600 selects item 9.
        If Form1.vMaxDecimals(iDec) >= 500 Then iDec = 9
        ComboBoxMaxDecimal.SelectedIndex = iDec
        If rtnMemSelect = "0" Then
            RBs0.Checked = True : RBs1.Checked = False
        Else : RBs0.Checked = False : RBs1.Checked = True
        End If
        ' These fields are plain indexes into radio-button arrays, so each must lie within the
        ' array's bounds.
        RBc(CInt(rtnRBc)).Checked = True

        RBi(CInt(rtnRBi)).Checked = True

        RBdc(CInt(rtnRBdc)).Checked = True

        ' The three comma lists are stored as string arrays in class fields without further
        ' checks.
        TBf1 = tbnames.Split(","c)
        TBf2 = szFktors.Split(","c)
        TBf3 = GPosiList.Split(","c)


        ' Each character is one flag, so "101" checks CBx(0), unchecks CBx(1) and checks CBx(2).
        ' The string must not be longer than CBx, and any CBx entries past its length keep their
        ' state.
        For i = 0 To crnBSonline.Length - 1
            If crnBSonline.Substring(i, 1) = "1" Then
                CBx(i).Checked = True
            Else : CBx(i).Checked = False
            End If
        Next

        ' Same per-character mapping as above, applied to the CBa check boxes.
        For i = 0 To crnBSinline.Length - 1
            If crnBSinline.Substring(i, 1) = "1" Then
                CBa(i).Checked = True
            Else : CBa(i).Checked = False
            End If
        Next

        ' Five groups of five comma items: group i uses items 5i to 5i+4, so group 2 reads items
        ' 10 to 14. The first item of each group stays text and the other four are parsed as
        ' integers, so at least 25 items are needed.
        tbops = rtnStatusLn1.Split(","c)
        For i = 0 To 4
            iCBxL(i) = tbops(5 * i + 0)
            iRBxw(i) = CInt(tbops(5 * i + 1))
            iRBxL(i) = CInt(tbops(5 * i + 2))
            iRBxc(i) = CInt(tbops(5 * i + 3))
            iRBxp(i) = CInt(tbops(5 * i + 4))
        Next

        ' Five groups of six items: group i uses items 6i to 6i+5, so group 3 reads items 18 to
        ' 23. At least 30 items are needed.
        tbops2 = rtnStatusLnD.Split(","c)

        vki = {"", "", "", "", ""}
        vkn = {"", "", "", "", ""}

        ' The first four items of each group are integers. The last two are underscore lists,
        ' which the next loop splits.
        For i = 0 To 4
            iRBkS(i) = CInt(tbops2(6 * i + 0))
            iRBky(i) = CInt(tbops2(6 * i + 1))
            iRBkc(i) = CInt(tbops2(6 * i + 2))
            iRBkd(i) = CInt(tbops2(6 * i + 3))
            vki(i) = tbops2(6 * i + 4)
            vkn(i) = tbops2(6 * i + 5)
        Next

        ' Item k of group i's underscore list goes to iCBkc(k)(i) or iRBkn(k)(i). The outer index
        ' of these jagged arrays is the item and the inner one the group. Each list needs at least
        ' as many items as the matching array has rows.
        For i = 0 To 4
            spp = vki(i).Split("_"c)
            For ik = 0 To iCBkc.Length - 1
                If spp(ik) = "1" Then
                    iCBkc(ik)(i) = True
                Else : iCBkc(ik)(i) = False
                End If
            Next
            spn = vkn(i).Split("_"c)
            For ik = 0 To iRBkn.Length - 1
                iRBkn(ik)(i) = CInt(spn(ik))
            Next
        Next

        ' The first RBro.Length items each choose one button inside the matching RBro group. The
        ' items after them are the CBro flags. For example, with three groups and two boxes,
        ' "1_0_2_1_0" selects buttons 1, 0 and 2 and checks only CBro(0).
        TBro = rtnRo.Split("_"c)
        For i = 0 To RBro.Length - 1
            RBro(i)(CInt(TBro(i))).Checked = True
        Next

        For i = 0 To CBro.Length - 1
            If TBro(i + RBro.Length) = "1" Then
                CBro(i).Checked = True
            Else : CBro(i).Checked = False
            End If
        Next

        TBgr = rtnGr.Split("_"c)
        For i = 0 To RBgr.Length - 1
            RBgr(i)(CInt(TBgr(i))).Checked = True
        Next

        ' The flag sits directly after the radio indexes.
        If TBgr(RBgr.Length) = "1" Then
            CbxIonianMark.Checked = True
        Else : CbxIonianMark.Checked = False
        End If

        ' One item per RBcp group, each an index of the button to select in that group.
        TBcp = rtnCp.Split("_"c)
        For i = 0 To RBcp.Length - 1
            RBcp(i)(CInt(TBcp(i))).Checked = True
        Next

        ' Single-index fields select one button in a flat array.
        RBep(CInt(rtnEp)).Checked = True

        RBgt(CInt(rtnGraph)).Checked = True

        TBgg = rtnGg.Split("_"c)
        For i = 0 To RBgg.Length - 1
            RBgg(i)(CInt(TBgg(i))).Checked = True
        Next

        TBam = rtnAm.Split("_"c)
        For i = 0 To RBam.Length - 1
            RBam(i)(CInt(TBam(i))).Checked = True
        Next

        TBcy = rtnCy.Split("_"c)
        For i = 0 To RBcy.Length - 1
            RBcy(i)(CInt(TBcy(i))).Checked = True
        Next

        RBgz(CInt(rtnGz)).Checked = True

        TBhe = rtnHe.Split("_"c)
        For i = 0 To RBhe.Length - 1
            RBhe(i)(CInt(TBhe(i))).Checked = True
        Next
        ' Fixed positions 2 and 3 of the list hold two extra flags, read independently of the loop
        ' above.
        If TBhe(2) = "1" Then
            CbxHebrewGershaim.Checked = True
        Else : CbxHebrewGershaim.Checked = False
        End If
        If TBhe(3) = "1" Then
            CbxHebrewGeresh.Checked = True
        Else : CbxHebrewGeresh.Checked = False
        End If

        TBab = rtnAb.Split("_"c)
        For i = 0 To RBab.Length - 1
            RBab(i)(CInt(TBab(i))).Checked = True
        Next

        TBbr = rtnBr.Split("_"c)
        For i = 0 To RBbr.Length - 1
            RBbr(i)(CInt(TBbr(i))).Checked = True
        Next
        ' As with the Hebrew list, positions 2 and 3 hold flags for two check boxes.
        If TBbr(2) = "1" Then
            CbxBrailleReadWrite.Checked = True
        Else : CbxBrailleReadWrite.Checked = False
        End If
        If TBbr(3) = "1" Then
            CbxBrailleLanguage.Checked = True
        Else : CbxBrailleLanguage.Checked = False
        End If

        TBhg = rtnHg.Split("_"c)
        For i = 0 To RBhg.Length - 1
            RBhg(i)(CInt(TBhg(i))).Checked = True
        Next

        TBcf = rtnCf.Split("_"c)
        For i = 0 To RBcf.Length - 1
            RBcf(i)(CInt(TBcf(i))).Checked = True
        Next

        ' The check flags are applied only when the list holds exactly one item per radio group
        ' plus one per check box. Otherwise every CBcf keeps its state. Two-state boxes check only
        ' on "1". Three-state boxes map "0", "1" and "2", and leave their state unchanged for
        ' other text.
        If TBcf.Length = RBcf.Length + CBcf.Length Then
            j = 0
            For i = 0 To CBcf.Length - 1
                j = i + RBcf.Length
                If CBcf(i).ThreeState = False Then
                    If TBcf(j) = "1" Then
                        CBcf(i).Checked = True
                    Else
                        CBcf(i).Checked = False
                    End If
                Else
                    Select Case TBcf(j)
                        Case "0" : CBcf(i).CheckState = CheckState.Unchecked
                        Case "1" : CBcf(i).CheckState = CheckState.Checked
                        Case "2" : CBcf(i).CheckState = CheckState.Indeterminate
                    End Select
                End If
            Next
        End If

        TBeg = rtnEg.Split("_"c)
        For i = 0 To RBeg.Length - 1
            RBeg(i)(CInt(TBeg(i))).Checked = True
        Next

        TBlv = rtnLv.Split("_"c)
        For i = 0 To RBlv.Length - 1
            RBlv(i)(CInt(TBlv(i))).Checked = True
        Next
        ' Positions 2, 3 and 4 are three independent flags.
        If TBlv(2) = "1" Then
            CbxLevantines1.Checked = True
        Else : CbxLevantines1.Checked = False
        End If
        If TBlv(3) = "1" Then
            CbxLevantines2.Checked = True
        Else : CbxLevantines2.Checked = False
        End If
        If TBlv(4) = "1" Then
            CbxLevantines3.Checked = True
        Else : CbxLevantines3.Checked = False
        End If

        RBet(CInt(rtnEt)).Checked = True

        ' Item 0 is the index of the RBma button to select, and item 1 is the flag read below.
        TBma = rtnMa.Split("_"c)
        For i = 0 To RBma.Length - 1
            RBma(CInt(TBma(0))).Checked = True
        Next
        If TBma(1) = "1" Then
            CbxMaya20.Checked = True
        Else : CbxMaya20.Checked = False
        End If

        ' This layout is the reverse of the RBro one. The first CBrm.Length items are flags, and
        ' the single item after them selects the RBrm button. For example, with two boxes, "1_0_3"
        ' checks CBrm(0) and selects RBrm(3).
        TBrm = rtnRm.Split("_"c)
        For i = 0 To CBrm.Length - 1
            If TBrm(i) = "1" Then
                CBrm(i).Checked = True
            Else : CBrm(i).Checked = False
            End If
        Next
        RBrm(CInt(TBrm(CBrm.Length))).Checked = True

        ' Same layout as the previous list: CBoa flags first, then one RBoa index.
        TBoa = rtnOa.Split("_"c)
        For i = 0 To CBoa.Length - 1
            If TBoa(i) = "1" Then
                CBoa(i).Checked = True
            Else : CBoa(i).Checked = False
            End If
        Next
        RBoa(CInt(TBoa(CBoa.Length))).Checked = True

        RBgl(CInt(rtnGl)).Checked = True

        RBcn(CInt(rtnCn)).Checked = True

        TBbh = rtnBh.Split("_"c)
        ' Two items: the RBbh button index, then a flag.
        RBbh(CInt(TBbh(0))).Checked = True
        If TBbh(1) = "1" Then
            CbxBrahmi.Checked = True
        Else : CbxBrahmi.Checked = False
        End If

        ' Fixed offsets: item 0 is the combo index, items 1 onward are RBkp group indexes, items
        ' 11 onward are CXkp indexes, items 21 onward are CXkt indexes, and item 31 is a flag. At
        ' least 32 items are needed, and each group of controls must fit before the next offset.
        TBkp = rtnKp.Split("_"c)
        ComboKatapaya.SelectedIndex = CInt(TBkp(0))

        For i = 0 To RBkp.Length - 1
            RBkp(i)(CInt(TBkp(i + 1))).Checked = True
        Next

        For i = 0 To CXkp.Length - 1
            CXkp(i).SelectedIndex = CInt(TBkp(i + 11))
        Next

        For i = 0 To CXkt.Length - 1
            CXkt(i).SelectedIndex = CInt(TBkp(i + 21))
        Next

        If TBkp(31) = "1" Then
            CbxKatapayadi.Checked = True
        Else : CbxKatapayadi.Checked = False
        End If

        If rtnOptions0 = "1" Then
            CbxWarangCiti.Checked = True
        Else : CbxWarangCiti.Checked = False
        End If
        If rtnPahawhHmong = "1" Then
            CbxPahawhHmong.Checked = True
        Else : CbxPahawhHmong.Checked = False
        End If
        ' Characters 0 and 1 of this field are separate flags, so the field needs at least two
        ' characters.
        If rtnMende.Substring(0, 1) = "1" Then
            CbxMendeKikakui.Checked = True
        Else : CbxMendeKikakui.Checked = False
        End If
        If rtnMende.Substring(1, 1) = "1" Then
            CbxMendeCombi.Checked = True
        Else : CbxMendeCombi.Checked = False
        End If

        ' Each underscore item is a SelectedIndex. A value of -1 clears the selection, and any
        ' other out-of-range value throws.
        TBeg1 = rtnEg1.Split("_"c)
        For i = 0 To CXeg1.Length - 1
            CXeg1(i).SelectedIndex = CInt(TBeg1(i))
        Next

        TBeg2 = rtnEg2.Split("_"c)
        For i = 0 To CXeg2.Length - 1
            CXeg2(i).SelectedIndex = CInt(TBeg2(i))
        Next

        ' One item per RBay group, each selecting a button within that group.
        TBay = rtnAy.Split("_"c)
        For i = 0 To RBay.Length - 1
            RBay(i)(CInt(TBay(i))).Checked = True
        Next

        ' Item 0 selects the RBdv button, and item 1 is the flag below.
        TBdv = rtnDv.Split("_"c)
        For i = 0 To RBdv.Length - 1
            RBdv(CInt(TBdv(0))).Checked = True
        Next
        If TBdv(1) = "1" Then
            CbxDravidians.Checked = True
        Else : CbxDravidians.Checked = False
        End If

        ' One combo index per CBX4 box.
        TBX4 = rtnX4.Split("_"c)
        For i = 0 To CBX4.Length - 1
            CBX4(i).SelectedIndex = CInt(TBX4(i))
        Next

        ' Passes Form1's FTx array to FontsSett.
        fontTx = Form1.FTx : FontsSett(fontTx)

        ' Values of 500 or more are clamped to 20, so "750" shows 20. NumericUpDown.Value throws
        ' if the result falls outside the control's Minimum and Maximum.
        iTbd = CInt(rtnMaxFractionDigits)
        If iTbd >= 500 Then iTbd = 20
        NumUDdecimal.Value = iTbd
        ' CDec parses with the current culture, so the decimal separator in the stored rate must
        ' match it.
        NumUDtax.Value = CDec(rtnOpTaxRate)

        CHGbyPG = False
        ' These three indexes are kept in class-level variables rather than applied to controls.
        TABi = CInt(rtnTabsVar) : RBXi = CInt(rtnOtherOPs) : RBKi = CInt(rtnPrgOutputRadix)

        ' i1 picks the entry from each per-radix array below, and i2 picks from each four-element
        ' array. For example, rtCmpl "2" makes the cmki lookup use the value read from
        ' rtCmplIntgP.
        i1 = CInt(rtnMemDisplay) : RBRX(i1).Checked = True
        i2 = CInt(rtCmpl) : RBCM(i2).Checked = True

        strMC = rtWork7.Split(","c)

        ' NmRx sets the loop length, so strMC needs at least that many items. Each value is both
        ' shown and kept in rdrd.
        For i = 0 To NmRx.Length - 1
            NmRx(i).Value = CInt(strMC(i))
            rdrd(i) = CInt(strMC(i))
        Next

        '4way
        cmki(0) = CBool(rtCmplIntg) : cmki(1) = CBool(rtCmplIntgK) : cmki(2) = CBool(rtCmplIntgP)
        cmki(3) = CBool(rtCmplIntgS)

        ' The two buttons show the chosen entry as a pair, so exactly one is checked. i2 must be 0
        ' to 3.
        If cmki(i2) Then
            rbiCmpl0.Checked = False : rbiCmpl1.Checked = True
        Else : rbiCmpl0.Checked = True : rbiCmpl1.Checked = False
        End If

        'radix
        strRX = rtWork8.Split(","c)

        ' The item count of the comma list sets the loop length here, so rdki must hold at least
        ' that many entries. The same holds for the rdkn, rdkk, rdkt, rdkd, rdks and rdkc lists
        ' below.
        For i = 0 To strRX.Length - 1
            rdki(i) = CBool(strRX(i))
        Next

        If rdki(i1) Then
            rbiRdix0.Checked = False : rbiRdix1.Checked = True
        Else : rbiRdix0.Checked = True : rbiRdix1.Checked = False
        End If

        '4way
        cmkn(0) = CInt(rtCmplMaya) : cmkn(1) = CInt(rtCmplR12) : cmkn(2) = CInt(rtCmplR13)
        cmkn(3) = CInt(rtCmplR16)

        ' Only the entry picked by i2 is shown, and all four are kept in cmkn.
        NumUpDnCmpl.Value = cmkn(i2)

        'radix
        strKX = rtWork9.Split(","c)

        For i = 0 To strKX.Length - 1
            rdkn(i) = CInt(strKX(i))
        Next

        NumUpDnRdix.Value = rdkn(i1)

        '4way
        cmkk(0) = CBool(rtCmplKata) : cmkk(1) = CBool(rtCmplR10) : cmkk(2) = CBool(rtCmplR11)
        cmkk(3) = CBool(rtCmplR14)

        If cmkk(i2) Then
            rbkCmpl0.Checked = False : rbkCmpl1.Checked = True
        Else : rbkCmpl0.Checked = True : rbkCmpl1.Checked = False
        End If

        'radix
        strR10 = rtWork9a.Split(","c)

        For i = 0 To strR10.Length - 1
            rdkk(i) = CBool(strR10(i))
        Next

        If rdkk(i1) Then
            rbkRdix0.Checked = False : rbkRdix1.Checked = True
        Else : rbkRdix0.Checked = True : rbkRdix1.Checked = False
        End If

        '4way
        cmkt(0) = CInt(rtCmplTate) : cmkt(1) = CInt(rtCmplR17) : cmkt(2) = CInt(rtCmplR18)
        cmkt(3) = CInt(rtCmplR19)

        ' The track bar and its label show the same value.
        TbkCmpl.Value = cmkt(i2) : LbkCmpl.Text = cmkt(i2).ToString

        'radix
        strRT = rtWork10.Split(","c)

        For i = 0 To strRT.Length - 1
            rdkt(i) = CInt(strRT(i))
        Next

        ' The radix track bar and label show entry i1 of rdkt.
        TbkRdix.Value = rdkt(i1) : LbkRdix.Text = rdkt(i1).ToString

        ' Four radix indexes are kept in class variables and also select one button in each of
        ' four arrays.
        gRBjd = CInt(rtRBrjdx) : gRBbd = CInt(rtRBrbdx) : gRBod = CInt(rtRBrodx) : gRBhd = CInt(rtRBrhdx)

        RBdj(gRBjd).Checked = True : RBdb(gRBbd).Checked = True
        RBdo(gRBod).Checked = True : RBdh(gRBhd).Checked = True

        strRJ = rtWork11.Split(","c)

        For i = 0 To strRJ.Length - 1
            rdkd(i) = CInt(strRJ(i))
        Next
        ' The stored value rdkd(i1) is itself used as a radio index, so it must be within RBdr's
        ' bounds.
        RBdr(rdkd(i1)).Checked = True

        RBmn(CInt(rtMCrdx)).Checked = True
        RBsh(CInt(rtShftp)).Checked = True

        strST = rtWork13.Split(","c)

        For i = 0 To strST.Length - 1
            rdks(i) = CBool(strST(i))
        Next
        ' Same paired-button display as above, driven by rdks(i1).
        If rdks(i1) Then
            rbsRdix0.Checked = False : rbsRdix1.Checked = True
        Else : rbsRdix0.Checked = True : rbsRdix1.Checked = False
        End If

        strCR = rtWork16.Split(","c)

        For i = 0 To strCR.Length - 1
            rdkc(i) = CInt(strCR(i))
        Next

        ' As with RBdr, the chosen rdkc entry is a radio index.
        RBcr(rdkc(i1)).Checked = True

        ' The field is stored as raw text.
        TenKeyTops = rtVbrte


        ' Any non-empty field applies these fixed minimum panel sizes. An empty field leaves the
        ' current minimums untouched.
        If rtnPanelMin <> "" Then
            SplitContainer4.Panel1MinSize = 105
            SplitContainer1.Panel1MinSize = 47
            SplitContainer3.Panel1MinSize = 25
        End If
    End Sub

End Class
