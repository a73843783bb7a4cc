' Sets up a settings dialog when it loads by copying the main form's current options into its
' controls and preparing everything those controls need. It fills two fixed lookup tables with
' five columns each. It gathers designer controls into arrays whose shared indexes tie a radio
' button, check box, button, label and grid row to the same item, then attaches paint and mouse
' handlers through those arrays. It builds two grids: a read-mostly list of every specific culture
' with sample currency and number strings, and an editable table with one row per item whose three
' integer codes are shown through drop-down columns. It finishes by reading user files, running
' the per-tab setup, resetting label fonts, setting Initialized and calling LatePreviews, in that
' order.
Imports System.Globalization

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load runs these steps top to bottom, and later steps depend on earlier ones: the control
    ''' arrays must exist before the handler, tooltip and grid loops index them, and Initialized
    ''' becomes True only after every other step has run.
    ''' </summary>
    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form1.CalledFromSettei = True

        ' The font name taken from the main form is kept in the field and also in the button's
        ' Tag, so the button carries the name in effect when the dialog opened.
        TokuteiGaijiFNM = Form1.UserTokuteiGaijiFont
        ButtonGaijiFont.Tag = TokuteiGaijiFNM

        GaijiLink.SetShieldIcon(ButtonGaijiLink)
        TokuteiGaijiLabelFont()

        ' The handlers are attached in code, not by Handles clauses; the Draw event is raised only
        ' while the tooltip's OwnerDraw property is True.
        AddHandler ToolTip1.Popup, AddressOf ToolTip1_Popup
        AddHandler ToolTip1.Draw, AddressOf ToolTip1_Draw

        Dim ii As Integer = 0
        ComboBoxMaxDecimal.Items.Clear()
        ' The combo gets the main form's entries in array order, so item n is vMaxDecimals(n); the
        ' index 9 chosen next needs at least ten entries, or setting SelectedIndex throws
        ' ArgumentOutOfRangeException.
        For ii = 0 To Form1.vMaxDecimals.Length - 1
            ComboBoxMaxDecimal.Items.Add(Form1.vMaxDecimals(ii))
        Next
        ComboBoxMaxDecimal.SelectedIndex = 9

        ' The backdrop panel copies the main keypad panel's colour so the imitation keys sit on
        ' the same background.
        TableLayoutPanelImitateBase.BackColor = Form1.TableLayoutPanel_dentakuKeys.BackColor
        ' With the system double-click time as its interval, the timer fires after the span in
        ' which a second click would still have counted as a double click.
        Timer1.Interval = SystemInformation.DoubleClickTime

        CheckBoxRdixALL.Checked = Form1.RdixALL
        CheckBoxCmplALL.Checked = Form1.CmplALL

        ' Both buttons of each pair are set explicitly in both branches, so the dialog's state
        ' never depends on designer defaults: a False flag selects POSITIVE and a True flag
        ' selects NEGATIVE.
        If Form1.RdixNEGA = False Then
            rbdpRdixPOSITIVE.Checked = True
            rbdpRdixNEGATIVE.Checked = False
        Else
            rbdpRdixPOSITIVE.Checked = False
            rbdpRdixNEGATIVE.Checked = True
        End If
        If Form1.CmplNEGA = False Then
            rbdpCmplPOSITIVE.Checked = True
            rbdpCmplNEGATIVE.Checked = False
        Else
            rbdpCmplPOSITIVE.Checked = False
            rbdpCmplNEGATIVE.Checked = True
        End If

        cbdpRdixSyousu.Checked = Form1.RdixSYOSU
        cbdpCmplSyousu.Checked = Form1.CmplSYOSU

        ' Values 0, 1 and 2 select rbmnCmpl1, 2 and 3, while 3 selects rbmnCmpl0; this matches the
        ' order of RBmn built further down, where index n is the button for value n. Any value
        ' outside 0 to 3 leaves the designer's selection unchanged.
        Select Case Form1.CmplMINUS
            Case 0
                rbmnCmpl1.Checked = True
            Case 1
                rbmnCmpl2.Checked = True
            Case 2
                rbmnCmpl3.Checked = True
            Case 3
                rbmnCmpl0.Checked = True
        End Select

        ' Rows are stored by index, so iCBkc must already hold at least 45 slots (0 to 44); each
        ' row carries five flags, the same count as the five-member RBk, LBk and LBF2 groups.
        iCBkc(0) = New Boolean() {True, True, True, True, True}
        iCBkc(1) = New Boolean() {False, False, False, True, False}

        iCBkc(2) = New Boolean() {True, False, True, True, True}
        iCBkc(3) = New Boolean() {False, False, True, True, False}
        iCBkc(4) = New Boolean() {False, False, False, True, False}
        iCBkc(5) = New Boolean() {True, True, True, True, False}

        iCBkc(6) = New Boolean() {False, False, False, False, False}
        iCBkc(7) = New Boolean() {False, False, False, False, False}
        iCBkc(8) = New Boolean() {False, False, False, False, False}
        iCBkc(9) = New Boolean() {False, False, False, True, False}

        iCBkc(10) = New Boolean() {False, False, False, False, False}
        iCBkc(11) = New Boolean() {False, False, False, False, False}
        iCBkc(12) = New Boolean() {False, False, False, False, False}
        iCBkc(13) = New Boolean() {False, False, False, False, False}
        iCBkc(14) = New Boolean() {False, False, False, False, False}
        iCBkc(15) = New Boolean() {False, False, False, False, False}
        iCBkc(16) = New Boolean() {False, False, False, False, False}
        iCBkc(17) = New Boolean() {False, False, False, True, False}
        iCBkc(18) = New Boolean() {False, False, False, False, False}
        iCBkc(19) = New Boolean() {False, False, False, False, False}
        iCBkc(20) = New Boolean() {False, False, False, False, False}
        iCBkc(21) = New Boolean() {False, False, False, False, False}
        iCBkc(22) = New Boolean() {False, False, False, False, False}
        iCBkc(23) = New Boolean() {False, False, False, False, False}
        iCBkc(24) = New Boolean() {False, False, False, False, False}
        iCBkc(25) = New Boolean() {False, False, False, False, False}
        iCBkc(26) = New Boolean() {True, False, False, False, False}
        iCBkc(27) = New Boolean() {False, False, False, False, False}
        iCBkc(28) = New Boolean() {False, False, False, False, False}
        iCBkc(29) = New Boolean() {False, False, False, False, False}
        iCBkc(30) = New Boolean() {False, False, False, False, False}
        iCBkc(31) = New Boolean() {False, False, False, False, False}
        iCBkc(32) = New Boolean() {False, False, False, False, False}
        iCBkc(33) = New Boolean() {False, False, False, False, False}
        iCBkc(34) = New Boolean() {False, False, False, False, False}
        iCBkc(35) = New Boolean() {False, False, False, False, False}
        iCBkc(36) = New Boolean() {False, False, False, False, False}
        iCBkc(37) = New Boolean() {False, False, False, False, False}
        iCBkc(38) = New Boolean() {False, False, False, False, False}
        iCBkc(39) = New Boolean() {False, False, False, False, False}
        iCBkc(40) = New Boolean() {False, False, False, False, False}
        iCBkc(41) = New Boolean() {False, False, False, False, False}
        iCBkc(42) = New Boolean() {False, False, False, False, True}
        iCBkc(43) = New Boolean() {False, False, False, False, False}
        iCBkc(44) = New Boolean() {True, False, False, False, False}


        ' Sixty-six rows (0 to 65) of five integers are handed to the main form's KanjiBunkaKen
        ' call further down. Checked row by row: the second value is 0 everywhere, the first is 1
        ' only in rows 0 to 9, the fourth never exceeds the fifth, and rows 32 to 36 and 61 to 65
        ' are all zeros.
        iRBkn(0) = New Integer() {1, 0, 1, 4, 7}
        iRBkn(1) = New Integer() {1, 0, 2, 6, 10}
        iRBkn(2) = New Integer() {1, 0, 2, 7, 11}
        iRBkn(3) = New Integer() {1, 0, 2, 6, 9}
        iRBkn(4) = New Integer() {1, 0, 1, 6, 9}
        iRBkn(5) = New Integer() {1, 0, 1, 4, 6}
        iRBkn(6) = New Integer() {1, 0, 1, 4, 6}
        iRBkn(7) = New Integer() {1, 0, 1, 7, 10}
        iRBkn(8) = New Integer() {1, 0, 1, 4, 7}
        iRBkn(9) = New Integer() {1, 0, 1, 4, 8}
        iRBkn(10) = New Integer() {0, 0, 1, 4, 7}
        iRBkn(11) = New Integer() {0, 0, 0, 4, 6}

        iRBkn(12) = New Integer() {0, 0, 0, 4, 6}
        iRBkn(13) = New Integer() {0, 0, 0, 3, 5}
        iRBkn(14) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(15) = New Integer() {0, 0, 0, 0, 2}
        iRBkn(16) = New Integer() {0, 0, 0, 0, 5}
        iRBkn(17) = New Integer() {0, 0, 0, 0, 5}
        iRBkn(18) = New Integer() {0, 0, 0, 2, 7}
        iRBkn(19) = New Integer() {0, 0, 0, 1, 5}
        iRBkn(20) = New Integer() {0, 0, 0, 3, 5}
        iRBkn(21) = New Integer() {0, 0, 0, 3, 5}
        iRBkn(22) = New Integer() {0, 0, 0, 0, 2}
        iRBkn(23) = New Integer() {0, 0, 0, 1, 3}
        iRBkn(24) = New Integer() {0, 0, 0, 1, 3}
        iRBkn(25) = New Integer() {0, 0, 0, 0, 4}
        iRBkn(26) = New Integer() {0, 0, 0, 0, 9}
        iRBkn(27) = New Integer() {0, 0, 0, 0, 5}
        iRBkn(28) = New Integer() {0, 0, 0, 1, 3}
        iRBkn(29) = New Integer() {0, 0, 0, 4, 7}
        iRBkn(30) = New Integer() {0, 0, 0, 1, 3}
        iRBkn(31) = New Integer() {0, 0, 0, 0, 3}

        iRBkn(32) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(33) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(34) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(35) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(36) = New Integer() {0, 0, 0, 0, 0}

        iRBkn(37) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(38) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(39) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(40) = New Integer() {0, 0, 0, 2, 3}
        iRBkn(41) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(42) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(43) = New Integer() {0, 0, 0, 2, 3}
        iRBkn(44) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(45) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(46) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(47) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(48) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(49) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(50) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(51) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(52) = New Integer() {0, 0, 0, 0, 1}
        iRBkn(53) = New Integer() {0, 0, 0, 2, 3}
        iRBkn(54) = New Integer() {0, 0, 0, 0, 2}
        iRBkn(55) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(56) = New Integer() {0, 0, 0, 0, 4}
        iRBkn(57) = New Integer() {0, 0, 0, 2, 3}
        iRBkn(58) = New Integer() {0, 0, 0, 1, 2}
        iRBkn(59) = New Integer() {0, 0, 0, 1, 3}
        iRBkn(60) = New Integer() {0, 0, 0, 0, 2}
        iRBkn(61) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(62) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(63) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(64) = New Integer() {0, 0, 0, 0, 0}
        iRBkn(65) = New Integer() {0, 0, 0, 0, 0}


        RBs = {RBs0, RBs1}
        RBc = {RBc0, RBc1, RBc2, RBc3, RBc4, RBc5, RBc6, RBc7, RBc8, RBc9, RBcA, RBcB, RBcX}
        RBdc = {RBdc1, RBdc2, RBdc3, RBdcX}

        ' RBi holds 57 entries in a fixed order: indexes 0 to 4 are the x group, 5 to 9 the k
        ' group, 10 to 43 the 34 script items, 44 to 47 the mk items and 48 to 56 the nN and
        ' n-number items. CBx, CBa, BtA and BtF below use the same 57-slot order, so one index
        ' means one item across all five arrays.
        RBi = {RBx01, RBx02, RBx03, RBx04, RBx05, _
               RBk01, RBk02, RBk03, RBk04, RBk05, _
               RBrom, RBaeg, RBgrA, RBgrI, RBcpt, RBgth, RBgrg, RBarm, _
               RBcyr, RBgla, RBgez, RBheb, _
               RBabj, RBbri, RBhie, RBegy, RBcpE, RBrum, RBcun, _
               RBopc, RBoab, RBlev, RBbrh, RBary, _
               RBkpd, RBdra, RBwct, RBphm, RBmnd, RBcrd, _
               RBmay, RBetr, _
               RBeg1, RBeg2, _
               RBmk0, RBmk1, RBmk2, RBmk3, _
               RBnN1, RBnN2, RBnN3, RBnN4, RBnN5, RBn020, RBn080, RBn100, RBn160}

        CBx = {CBx01, CBx02, CBx03, CBx04, CBx05, _
               CBk01, CBk02, CBk03, CBk04, CBk05, _
               CBrom, CBaeg, CBgrA, CBgrI, CBcpt, CBgth, CBgrg, CBarm, _
               CBcyr, CBgla, CBgez, CBheb, _
               CBabj, CBbri, CBhie, CBegy, CBcpE, CBrum, CBcun, _
               CBopc, CBoab, CBlev, CBbrh, CBary, _
               CBkpd, CBdra, CBwct, CBphm, CBmnd, CBcrd, _
               CBmay, CBetr, _
               CBeg1, CBeg2, _
               CBmk0, CBmk1, CBmk2, CBmk3, _
               CBnN1, CBnN2, CBnN3, CBnN4, CBnN5, CBn020, CBn080, CBn100, CBn160}

        CBa = {CAx01, CAx02, CAx03, CAx04, CAx05, _
               CAk01, CAk02, CAk03, CAk04, CAk05, _
               CArom, CAaeg, CAgrA, CAgrI, CAcpt, CAgth, CAgrg, CAarm, _
               CAcyr, CAgla, CAgez, CAheb, _
               CAabj, CAbri, CAhie, CAegy, CAcpE, CArum, CAcun, _
               CAopc, CAoab, CAlev, CAbrh, CAary, _
               CAkpd, CAdra, CAwct, CAphm, CAmnd, CAcrd, _
               CAmay, CAetr, _
               CAeg1, CAeg2, _
               CAmk0, CAmk1, CAmk2, CAmk3, _
               CAnN1, CAnN2, CAnN3, CAnN4, CAnN5, CAn020, CAn080, CAn100, CAn160}

        BtA = {BAx01, BAx02, BAx03, BAx04, BAx05, _
               BAk01, BAk02, BAk03, BAk04, BAk05, _
               BArom, BAaeg, BAgrA, BAgrI, BAcpt, BAgth, BAgrg, BAarm, _
               BAcyr, BAgla, BAgez, BAheb, _
               BAabj, BAbri, BAhie, BAegy, BAcpE, BArum, BAcun, _
               BAopc, BAoab, BAlev, BAbrh, BAary, _
               BAkpd, BAdra, BAwct, BAphm, BAmnd, BAcrd, _
               BAmay, BAetr, _
               BAeg1, BAeg2, _
               BAmk0, BAmk1, BAmk2, BAmk3, _
               BAnN1, BAnN2, BAnN3, BAnN4, BAnN5, BAn020, BAn080, BAn100, BAn160}

        BtF = {BFx01, BFx02, BFx03, BFx04, BFx05, _
               BFk01, BFk02, BFk03, BFk04, BFk05, _
               BFrom, BFaeg, BFgrA, BFgrI, BFcpt, BFgth, BFgrg, BFarm, _
               BFcyr, BFgla, BFgez, BFheb, _
               BFabj, BFbri, BFhie, BFegy, BFcpE, BFrum, BFcun, _
               BFopc, BFoab, BFlev, BFbrh, BFary, _
               BFkpd, BFdra, BFwct, BFphm, BFmnd, BFcrd, _
               BFmay, BFetr, _
               BFeg1, BFeg2, _
               BFmk0, BFmk1, BFmk2, BFmk3, _
               BFnN1, BFnN2, BFnN3, BFnN4, BFnN5, BFn020, BFn080, BFn100, BFn160}

        ' LBF has no entries for the four mk items, so it holds 53 labels; from the nN items on,
        ' its index is four lower than the matching index in CBx.
        LBF = {LBx01, LBx02, LBx03, LBx04, LBx05, _
               LBk01, LBk02, LBk03, LBk04, LBk05, _
               LBrom, LBaeg, LBgrA, LBgrI, LBcpt, LBgth, LBgrg, LBarm, _
               LBcyr, LBgla, LBgez, LBheb, _
               LBabj, LBbri, LBhie, LBegy, LBcpE, LBrum, LBcun, _
               LBopc, LBoab, LBlev, LBbrh, LBary, _
               LBkpd, LBdra, LBwct, LBphm, LBmnd, LBcrd, _
               LBmay, LBetr, _
               LBeg1, LBeg2, _
               LBnN1, LBnN2, LBnN3, LBnN4, LBnN5, LBn020, LBn080, LBn100, LBn160}

        ' These four groups have five members each; the saved indexes RBXi and RBKi select a
        ' member of RBx and RBk near the end of Load and must lie in 0 to 4.
        RBx = {RBx1, RBx2, RBx3, RBx4, RBx5}

        LBx = {LBx1, LBx2, LBx3, LBx4, LBx5}

        RBk = {RBk1, RBk2, RBk3, RBk4, RBk5}

        LBk = {LBk1, LBk2, LBk3, LBk4, LBk5}

        ' Each jagged row is one independent option group, and a button's position within its row
        ' is the value that option takes.
        RBro(0) = New RadioButton() {RBrt0, RBrt1, RBrt2, RBrt3, RBrt4, RBrt5, RBrt6, RBrt7}
        RBro(1) = New RadioButton() {RBro0, RBro1, RBro2, RBro3, RBro4}
        RBro(2) = New RadioButton() {RBrx0, RBrx1, RBrx2, RBrx3, RBrx4, RBrx5, RBrx6, RBrx7, RBrx8}
        RBro(3) = New RadioButton() {RBrg0, RBrg1, RBrg2}
        RBro(4) = New RadioButton() {RBrz0, RBrz1, RBrz2}
        CBro = {CheckBoxRoman1, CbxRoman2, CbxRoman3, CbxRoman4}

        RBgr(0) = New RadioButton() {RBgA0, RBgA1}
        RBgr(1) = New RadioButton() {RBg10, RBg11, RBg12, RBg13, RBg14}
        RBgr(2) = New RadioButton() {RBg20, RBg21}
        RBgr(3) = New RadioButton() {RBg30, RBg31}
        RBgr(4) = New RadioButton() {RBg40, RBg41}
        RBgr(5) = New RadioButton() {RBgI0, RBgI1, RBgI2, RBgI3, RBgI4}
        RBgr(6) = New RadioButton() {RBgt0, RBgt1}
        RBgr(7) = New RadioButton() {RBg50, RBg51}
        RBgr(8) = New RadioButton() {RBgAa, RBgAb, RBgAc, RBgAd, RBgAe, RBgAf, RBgAg, RBgAh, RBgAi, _
                                     RBgAj, RBgAk, RBgAl, RBgAm, RBgAn, RBgAo, RBgAp, RBgAq}

        RBcp(0) = New RadioButton() {RBcp10, RBcp11, RBcp12, RBcp13}
        RBcp(1) = New RadioButton() {RBcp00, RBcp01, RBcp02, RBcp03}

        RBep = {RBep00, RBep01, RBep02, RBep03}

        RBgt = {RBgtg0, RBgtg1, RBgtg2, RBgtg3, RBgtg4}

        RBgg(0) = New RadioButton() {RBggt0, RBggt1, RBggt2}
        RBgg(1) = New RadioButton() {RBgg00, RBgg01}

        RBam(0) = New RadioButton() {RBam00, RBam01, RBam02}
        RBam(1) = New RadioButton() {RBamt0, RBamt1}
        RBcy(0) = New RadioButton() {RBc00, RBc01}
        RBcy(1) = New RadioButton() {RBc10, RBc11}
        RBcy(2) = New RadioButton() {RBc20, RBc21}
        RBcy(3) = New RadioButton() {RBc30, RBc31}
        RBcy(4) = New RadioButton() {RBc40, RBc41}
        RBcy(5) = New RadioButton() {RBc50, RBc51}
        RBcy(6) = New RadioButton() {RBc60, RBc61}
        RBcy(7) = New RadioButton() {RBc70, RBc71, RBc72}
        RBcy(8) = New RadioButton() {RBc80, RBc81}
        RBgz = {RBgz0, RBgz1, RBgz2, RBgz3}

        RBhe(0) = New RadioButton() {RBh00, RBh01}
        RBhe(1) = New RadioButton() {RBh10, RBh11}
        CBhe = {CbxHebrewGershaim, CbxHebrewGeresh}
        RBab(0) = New RadioButton() {RBa00, RBa01}
        RBab(1) = New RadioButton() {RBa10, RBa11, RBa12}
        RBab(2) = New RadioButton() {RBa20, RBa21}
        RBab(3) = New RadioButton() {RBa30, RBa31}
        RBbr(0) = New RadioButton() {RBbr00, RBbr01}
        RBbr(1) = New RadioButton() {RBbr10, RBbr11, RBbr12, RBbr13}

        CBbr = {CbxBrailleReadWrite, CbxBrailleLanguage}
        RBhg(0) = New RadioButton() {RBhg00, RBhg01, RBhg02}
        RBhg(1) = New RadioButton() {RBhg10, RBhg11}
        RBhg(2) = New RadioButton() {RBhg20, RBhg21, RBhg22, RBhg23, RBhg24, RBhg25}
        RBhg(3) = New RadioButton() {RBhg30, RBhg31, RBhg32}
        RBhg(4) = New RadioButton() {RBhg40, RBhg41, RBhg42, RBhg43}

        RBcf(0) = New RadioButton() {RBcf00, RBcf01, RBcf02, RBcf03, RBcf04, RBcf05}
        RBcf(1) = New RadioButton() {RBcf10, RBcf11, RBcf12, RBcf13, RBcf14, RBcf15}
        RBcf(2) = New RadioButton() {RBcf20, RBcf21, RBcf22, RBcf23, RBcf24}
        CBcf = {CBcf00, CBcf01, CBcf02, CBcf03, CBcf04, CBcf05}
        RBeg(0) = New RadioButton() {RBeg00, RBeg01, RBeg02, RBeg03, RBeg04}
        RBeg(1) = New RadioButton() {RBeg10, RBeg11}
        RBlv(0) = New RadioButton() {RBlv00, RBlv10, RBlv20, RBlv30, RBlv40, _
                                     RBlv50, RBlv60, RBlv70, RBlv80, RBlv90}
        RBlv(1) = New RadioButton() {RBlvX0, RBlvX1, RBlvX2, RBlvX3}

        RBet = {RBet00, RBet10, RBet20, RBet01, RBet11, RBet21}
        RBma = {RBmay0, RBmay1, RBmay2, RBmay3, RBmay4, RBmay5, RBmay6}
        RBrm = {RBrm00, RBrm01, RBrm02}
        CBrm = {CbxRumi1, CbxRumi2, CbxRumi3}
        RBoa = {RBoa00, RBoa10}
        CBoa = {CbxOldSouthArabian1, CbxOldSouthArabian2, CbxOldSouthArabian3, _
                CbxOldSouthArabian4, CbxOldNorthArabian}
        RBgl = {RBgl00, RBgl01}
        RBcn = {RBcrd0, RBcrd1, RBcrd2, RBcrd3}
        RBbh = {RBbh00, RBbh01, RBbh10, RBbh11}

        ' The ten entries run 1 to 9 and then 0, so index 9 holds the 0 controls, and the three
        ' arrays stay parallel by that order.
        LBkt = {LBkt1, LBkt2, LBkt3, LBkt4, LBkt5, LBkt6, LBkt7, LBkt8, LBkt9, LBkt0}
        CXkt = {CBXkt1, CBXkt2, CBXkt3, CBXkt4, CBXkt5, CBXkt6, CBXkt7, CBXkt8, CBXkt9, CBXkt0}
        CXkp = {CBXkp1, CBXkp2, CBXkp3, CBXkp4, CBXkp5, CBXkp6, CBXkp7, CBXkp8, CBXkp9, CBXkp0}

        RBkp(0) = New RadioButton() {RBkp10, RBkp11, RBkp12, RBkp13}
        RBkp(1) = New RadioButton() {RBkp20, RBkp21, RBkp22, RBkp23}
        RBkp(2) = New RadioButton() {RBkp30, RBkp31, RBkp32, RBkp33}
        RBkp(3) = New RadioButton() {RBkp40, RBkp41, RBkp42, RBkp43}
        RBkp(4) = New RadioButton() {RBkp50, RBkp51, RBkp52, RBkp53}
        RBkp(5) = New RadioButton() {RBkp60, RBkp61, RBkp62, RBkp63}
        RBkp(6) = New RadioButton() {RBkp70, RBkp71, RBkp72, RBkp73}
        RBkp(7) = New RadioButton() {RBkp80, RBkp81, RBkp82, RBkp83}
        RBkp(8) = New RadioButton() {RBkp90, RBkp91, RBkp92, RBkp93}
        RBkp(9) = New RadioButton() {RBkp00, RBkp01, RBkp02, RBkp03, RBkp0a, RBkp0b, RBkp0c, RBkp0d, RBkp0e, _
                                     RBkp0f, RBkp0g, RBkp0h, RBkp0i, RBkp0j, RBkp0k, RBkp0l, RBkp0m, RBkp0n, _
                                     RBkp0o, RBkp0p, RBkp0q, RBkp0r, RBkp0s, RBkp0t}

        RBay(0) = New RadioButton() {RBay00, RBay01}
        RBay(1) = New RadioButton() {RBay10, RBay11}
        RBay(2) = New RadioButton() {RBay20, RBay21}
        RBay(3) = New RadioButton() {RBay30, RBay31}
        RBay(4) = New RadioButton() {RBays0, RBays1, RBays2, RBays3}
        RBdv = {RBdv00, RBdv01}

        CXeg1 = {ComboEnglish1a, ComboEnglish1b, ComboEnglish1c}
        CXeg2 = {ComboEnglish2a, ComboEnglish2b, ComboEnglish2c}

        ' The radio buttons and numeric boxes are paired by index, and procRdix is later called
        ' once for each index 0 to 4.
        RBRX = {rbRadix1, rbRadix2, rbRadix3, rbRadix4, rbRadix5}
        NmRx = {NumUpDnRadix1, NumUpDnRadix2, NumUpDnRadix3, NumUpDnRadix4, NumUpDnRadix5}

        RBir = {rbiRdix0, rbiRdix1}
        RBdr = {rbdRadix0, rbdRadix1, rbdRadix2, rbdRadix3, rbdRadix4, rbdRadix5, rbdRadix6}
        RBkr = {rbkRdix0, rbkRdix1}
        RBsr = {rbsRdix0, rbsRdix1}
        RBcr = {rbcRdix0, rbcRdix1, rbcRdix2, rbcRdix3}

        ' RBCM lists the four bases in the order B, O, D, H, and each of the four base groups that
        ' follow holds fifteen buttons, indexed 00 to 14.
        RBCM = {rbCmplB, rbCmplO, rbCmplD, rbCmplH}
        RBdb = {rbdBina00, rbdBina01, rbdBina02, rbdBina03, rbdBina04, rbdBina05, rbdBina06, rbdBina07, _
                rbdBina08, rbdBina09, rbdBina10, rbdBina11, rbdBina12, rbdBina13, rbdBina14}
        RBdo = {rbdOcta00, rbdOcta01, rbdOcta02, rbdOcta03, rbdOcta04, rbdOcta05, rbdOcta06, rbdOcta07, _
                rbdOcta08, rbdOcta09, rbdOcta10, rbdOcta11, rbdOcta12, rbdOcta13, rbdOcta14}
        RBdj = {rbdDeci00, rbdDeci01, rbdDeci02, rbdDeci03, rbdDeci04, rbdDeci05, rbdDeci06, rbdDeci07, _
                rbdDeci08, rbdDeci09, rbdDeci10, rbdDeci11, rbdDeci12, rbdDeci13, rbdDeci14}
        RBdh = {rbdHexa00, rbdHexa01, rbdHexa02, rbdHexa03, rbdHexa04, rbdHexa05, rbdHexa06, rbdHexa07, _
                rbdHexa08, rbdHexa09, rbdHexa10, rbdHexa11, rbdHexa12, rbdHexa13, rbdHexa14}

        RBih = {rbiCmpl0, rbiCmpl1}
        RBkh = {rbkCmpl0, rbkCmpl1}
        RBsh = {rbhxCmpl0, rbhxCmpl1}
        ' Index order here is what lets a stored CmplMINUS value n refer to RBmn(n), as in the
        ' selection made above.
        RBmn = {rbmnCmpl1, rbmnCmpl2, rbmnCmpl3, rbmnCmpl0}

        ' ''''' フォントサンプル '''''' '
        BtF1 = {BFx01, BFx02, BFx03, BFx04, BFx05}
        ' BtF1 to BtF6 split BtF into its index ranges: 0 to 4, 5 to 9, 10 to 43, 44 to 47, 48 to
        ' 52 and 53 to 56.
        BtF2 = {BFk01, BFk02, BFk03, BFk04, BFk05}
        BtF3 = {BFrom, BFaeg, BFgrA, BFgrI, BFcpt, BFgth, BFgrg, BFarm, _
                BFcyr, BFgla, BFgez, BFheb, _
                BFabj, BFbri, BFhie, BFegy, BFcpE, BFrum, BFcun, _
                BFopc, BFoab, BFlev, BFbrh, BFary, _
                BFkpd, BFdra, BFwct, BFphm, BFmnd, BFcrd, _
                BFmay, BFetr, _
                BFeg1, BFeg2}
        BtF4 = {BFmk0, BFmk1, BFmk2, BFmk3}
        BtF5 = {BFnN1, BFnN2, BFnN3, BFnN4, BFnN5}
        BtF6 = {BFn020, BFn080, BFn100, BFn160}

        ' The 38 buttons here share one enter/leave handler pair with the BtA buttons, attached in
        ' the loops below.
        BTNs = {BTNrom, BTNaeg, BTNgre, BTNcpt, BTNgth, BTNgrg, BTNarm, BTNcyr, BTNgla, BTNgez, _
                BTNheb, BTNabj, BTNbri, BTNhie, BTNegy, BTNcpE, BTNrum, BTNcun, BTNopc, BTNoab, _
                BTNlev, BTNbrh, BTNary, BTNkpd, BTNdra, BTNwct, BTNphm, BTNmnd, BTNcrd, BTNmay, _
                BTNetr, BTNeng, BTNmrk, BTN3WP1, BTNrdx1, BTNbodh1, BTNbodh2, BTNbodh3} 'ﾎﾞﾀﾝ配列

        ' These groups use the same sizes as the BtF groups: 5, 5, 34, 4, 5 and 4.
        BtA1 = {BAx01, BAx02, BAx03, BAx04, BAx05}
        BtA2 = {BAk01, BAk02, BAk03, BAk04, BAk05}
        BtA3 = {BArom, BAaeg, BAgrA, BAgrI, BAcpt, BAgth, BAgrg, BAarm, _
                BAcyr, BAgla, BAgez, BAheb, _
                BAabj, BAbri, BAhie, BAegy, BAcpE, BArum, BAcun, _
                BAopc, BAoab, BAlev, BAbrh, BAary, _
                BAkpd, BAdra, BFwct, BFphm, BFmnd, BAcrd, _
                BAmay, BAetr, _
                BFeg1, BFeg2}
        BtA4 = {BAmk0, BAmk1, BAmk2, BAmk3}
        BtA5 = {BAnN1, BAnN2, BAnN3, BAnN4, BAnN5}
        BtA6 = {BAn020, BAn080, BAn100, BAn160}

        CBF1 = {CBx01, CBx02, CBx03, CBx04, CBx05}
        CBF2 = {CBk01, CBk02, CBk03, CBk04, CBk05}
        LBF1 = {LBx01, LBx02, LBx03, LBx04, LBx05}
        LBF2 = {LBk01, LBk02, LBk03, LBk04, LBk05}
        ' LBF3 covers the 34 script labels, from LBrom through LBeg2, in the same order as BtF3.
        LBF3 = {LBrom, LBaeg, LBgrA, LBgrI, LBcpt, LBgth, LBgrg, LBarm, _
                LBcyr, LBgla, LBgez, LBheb, _
                LBabj, LBbri, LBhie, LBegy, LBcpE, LBrum, LBcun, _
                LBopc, LBoab, LBlev, LBbrh, LBary, _
                LBkpd, LBdra, LBwct, LBphm, LBmnd, LBcrd, _
                LBmay, LBetr, LBeg1, LBeg2}
        CBF4 = {CBmk0, CBmk1, CBmk2, CBmk3}
        CBX4 = {CBXmk0, CBXmk1, CBXmk2, CBXmk3}
        LBF5 = {LBnN1, LBnN2, LBnN3, LBnN4, LBnN5}
        LBF6 = {LBn020, LBn080, LBn100, LBn160}

        ' The five LBk labels and the five LBF2 labels share one paint handler, the 34 LBF3 labels
        ' use another, and the nine nN and n-number labels use a third.
        For ii = 0 To LBk.Length - 1
            AddHandler LBk(ii).Paint, AddressOf Label_KanjiBunkaken_Paint
        Next

        For ii = 0 To LBF2.Length - 1
            AddHandler LBF2(ii).Paint, AddressOf Label_KanjiBunkaken_Paint
        Next

        For ii = 0 To LBF3.Length - 1
            AddHandler LBF3(ii).Paint, AddressOf Label_KisuuHou_Paint
        Next

        For ii = 0 To LBF5.Length - 1
            AddHandler LBF5(ii).Paint, AddressOf Label_SinHou_Paint
        Next

        For ii = 0 To LBF6.Length - 1
            AddHandler LBF6(ii).Paint, AddressOf Label_SinHou_Paint
        Next

        For jj As Integer = 0 To BTNs.Length - 1
            AddHandler BTNs(jj).MouseEnter, AddressOf ButtonSettings_MouseEnter2
            AddHandler BTNs(jj).MouseLeave, AddressOf ButtonSettings_MouseLeave2
        Next
        For jj As Integer = 0 To BtA.Length - 1
            AddHandler BtA(jj).MouseEnter, AddressOf ButtonSettings_MouseEnter2
            AddHandler BtA(jj).MouseLeave, AddressOf ButtonSettings_MouseLeave2
        Next

        ' CBa is indexed with RBi's counter, which works because both arrays hold 57 entries;
        ' adding an item to one list without the other makes this loop fail with
        ' IndexOutOfRangeException or leaves items without the handler.
        For jj As Integer = 0 To RBi.Length - 1
            AddHandler RBi(jj).MouseEnter, AddressOf ButtonSettings_MouseEnter3
            AddHandler CBa(jj).MouseEnter, AddressOf ButtonSettings_MouseEnter3
        Next


        Dim sTTT As String
        Dim kk As Integer
        ' Each check box's tooltip text is copied to the control that stands for the same item.
        ' Indexes below 44 map straight to LBF, the mk items 44 to 47 map to CBX4(0 to 3), and
        ' later ones map to LBF four places lower. For example, kk = 48 (CBnN1) goes to LBF(44),
        ' LBnN1, and kk = 56 goes to LBF(52), LBn160.
        For kk = 0 To CBx.Length - 1
            sTTT = ToolTip2.GetToolTip(CBx(kk))
            Select Case True
                Case kk < 44
                    ToolTip2.SetToolTip(LBF(kk), sTTT)
                Case kk >= 44 And kk <= 47
                    ToolTip2.SetToolTip(CBX4(kk - 44), sTTT)
                Case kk > 47
                    ToolTip2.SetToolTip(LBF(kk - 4), sTTT)
            End Select
        Next

        ' Setting index 0 on each of these combos requires every one to already contain at least
        ' one item.
        For kk = 0 To CBX4.Length - 1
            CBX4(kk).SelectedIndex = 0
        Next
        ComboKatapaya.SelectedIndex = 0
        For kk = 0 To CXkp.Length - 1
            CXkp(kk).SelectedIndex = 0
        Next
        For kk = 0 To CXkt.Length - 1
            CXkt(kk).SelectedIndex = 0
        Next

        ' These six fixed starting choices also need each combo to hold enough items:
        ' ComboEnglish1c needs at least five.
        ComboEnglish1a.SelectedIndex = 2
        ComboEnglish1b.SelectedIndex = 0
        ComboEnglish1c.SelectedIndex = 4
        ComboEnglish2a.SelectedIndex = 0
        ComboEnglish2b.SelectedIndex = 1
        ComboEnglish2c.SelectedIndex = 1


        '*******************
        '*  加算減算表示  '
        '*******************
        TBP1_Initializing()
        ' Both initializers run on both paths of the branch below.
        TBP2_Initializing()

        ' An empty parameter label means there are no settings to import, so built-in defaults are
        ' used. ReDim takes an upper bound, so each array gets CBa.Length + 1 slots; the loop
        ' fills indexes 0 to CBa.Length - 1, which are all the grid loop below reads. The strings
        ' "0", "2" and "0" later become the integer codes 0, 2 and 0 that the drop-down columns
        ' show as "-", "左１内" and "なし".
        If Form1.LabelParamWork.Text = "" Then

            ReDim TBf1(CBa.Length), TBf2(CBa.Length), TBf3(CBa.Length)
            Dim i As Integer
            For i = 0 To CBa.Length - 1
                TBf1(i) = "0" : TBf2(i) = "2" : TBf3(i) = "0"
            Next

            'よく使われる表示
            CBXmk2.SelectedIndex = 0
            CBXmk3.SelectedIndex = 5

            ' 初期化
            FontsSett(Form1.FTx)

        Else
            ' On this path the default strings above are not written, yet the grid loop converts
            ' TBf1 to TBf3 with CInt for every index below CBx.Length, so those entries must hold
            ' numeric text or InvalidCastException is thrown.
            SettingImport()
        End If

        'リンクラベル
        Dim ss As String = ""
        ' The label and the check box of each item get the same Tag string, so code that tests Tag
        ' treats either control as part of the same group.
        ss = "SyoGenGo"
        For ii = 0 To LBF1.Length - 1
            LBF1(ii).Tag = ss
            CBF1(ii).Tag = ss
        Next

        ss = "KanjiBunkaKen"
        '漢字文化圏ON/OFF統一
        CBkc_Changer()

        ' CBkc_Changer runs before this loop. The loop then calls the main form's KanjiBunkaKen
        ' once per item with the fixed sample "123456789.012", the label's text and the lookup
        ' tables, and afterwards sets both tooltips from the label's text as it stands after that
        ' call.
        For ii = 0 To LBF2.Length - 1
            LBF2(ii).Tag = ss
            CBF2(ii).Tag = ss
            Form1.KanjiBunkaKen(ii, "123456789.012", LBF2(ii).Text, False, iRBky, iRBkc, iRBkd, jCBkc, iRBkn)
            ToolTip1.SetToolTip(LBF2(ii), LBF2(ii).Text)
            ToolTip1.SetToolTip(CBF2(ii), LBF2(ii).Text)
        Next
        'GB18030-2005　現地語通貨表記 ''''
        'DataGridView初期設定 ''''''''''''
        DataGridView1.Columns.Clear()
        ' Rows and columns are removed before the columns are added again, because adding a column
        ' whose name already exists in a DataTable throws DuplicateNameException.
        dtTblGB.Clear()
        dtTblGB.Rows.Clear()
        dtTblGB.Columns.Clear()

        ' Column 0 holds the culture name and is hidden further down, column 1 is a Boolean
        ' selection flag, and columns 6 and 7 hold the sample value as formatted by each culture.
        dtTblGB.Columns.Add(New DataColumn("Name", GetType(String)))
        dtTblGB.Columns.Add(New DataColumn("選択", GetType(Boolean)))
        dtTblGB.Columns.Add(New DataColumn("言語・日本語表記", GetType(String)))
        dtTblGB.Columns.Add(New DataColumn("英語表記", GetType(String)))
        dtTblGB.Columns.Add(New DataColumn("現地語表記", GetType(String)))
        dtTblGB.Columns.Add(New DataColumn("通貨記号", GetType(String)))
        dtTblGB.Columns.Add(New DataColumn("通貨書式", GetType(String)))
        dtTblGB.Columns.Add(New DataColumn("数値書式", GetType(String)))

        Dim refCultureGB As List(Of CultureInfo)
        refCultureGB = New List(Of CultureInfo)
        ' Both neutral and specific cultures are fetched and sorted by Compare_refCultureGB, but
        ' neutral cultures are skipped in the loop, so only specific cultures produce rows.
        refCultureGB.AddRange(CultureInfo.GetCultures(CultureTypes.NeutralCultures Or CultureTypes.SpecificCultures))
        refCultureGB.Sort(AddressOf Me.Compare_refCultureGB)

        ' One negative value with a fractional part shows each culture's sign pattern, group
        ' separator, decimal separator and decimal count. With two decimals, a comma group
        ' separator and a leading minus sign, "N" yields -1,234,567,890.12, the last digits
        ' rounded away; "C" uses the currency decimal count and negative pattern instead.
        Dim nNumGB As Double = -1234567890.12345
        For Each item As CultureInfo In refCultureGB

            If item.IsNeutralCulture Then
                Continue For
            End If

            Dim fNMGB As NumberFormatInfo
            ' Passing False for useUserOverride makes the samples use the culture's own defaults,
            ' not any overrides the current user set in regional options.
            fNMGB = (New System.Globalization.CultureInfo(item.Name, False)).NumberFormat

            'DataGridView1セット
            dtRowGB = dtTblGB.NewRow()

            dtRowGB(0) = item.Name
            dtRowGB(1) = False
            dtRowGB(2) = item.DisplayName
            dtRowGB(3) = item.EnglishName
            dtRowGB(4) = item.NativeName
            dtRowGB(5) = item.NumberFormat.CurrencySymbol
            dtRowGB(6) = nNumGB.ToString("C", fNMGB)
            dtRowGB(7) = nNumGB.ToString("N", fNMGB)

            dtTblGB.Rows.Add(dtRowGB)

        Next
        Try
            ' The view sorts by the display-name column with no filter, so the grid shows rows in
            ' display-name order whatever order the list sort above produced.
            dtViewGB = New DataView(dtSetGB.Tables("Global"), "", "言語・日本語表記", _
                                    DataViewRowState.CurrentRows)

            DataGridView1.DataSource = dtViewGB
        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Threading.Thread.CurrentThread.Abort()

        End Try

        DataGridView1.ClearSelection()

        ' The symbol column is centred and both formatted-sample columns are right-aligned, so the
        ' digits of the samples line up on their right edge.
        DataGridView1.Columns("通貨記号").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("通貨記号").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns("通貨書式").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("数値書式").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Fill weights are relative shares used when the grid fills its width; column 0 is hidden
        ' below, so the visible weights add to 100 and, for example, the currency-format column
        ' takes about 21 percent.
        DataGridView1.Columns(0).FillWeight = 4
        DataGridView1.Columns(1).FillWeight = 4
        DataGridView1.Columns(2).FillWeight = 20
        DataGridView1.Columns(3).FillWeight = 9
        DataGridView1.Columns(4).FillWeight = 20
        DataGridView1.Columns(5).FillWeight = 9
        DataGridView1.Columns(6).FillWeight = 21
        DataGridView1.Columns(7).FillWeight = 17

        Dim iRBx As Integer
        iRBx = 0
        For ii = 0 To RBx.Length - 1
            If RBx(ii).Checked = True Then
                iRBx = ii
            End If
        Next

        DataGridView1.Columns(0).Visible = False

        DataGridView1.DefaultCellStyle.BackColor = Color.Honeydew

        DGVRTL1()

        ComboBoxSyoGengoFont_Initialize()

        '現地語通貨表記　DataGridView初期設定 ''

        ' DataTableの作成 
        Dim dt3 As New DataTable("FugouTable")

        ' DataTableにColumns群の追加（テーブル名用）
        dt3.Columns.Add("Disp1", GetType(String))
        ' The sign table maps six display strings to codes 0 to 5; the grid stores the code in the
        ' 値1 column and shows the matching string.
        dt3.Columns.Add("Val1", GetType(Integer))

        ' DataTableにRows群の追加（Name, Value）テーブル名用
        dt3.Rows.Add(New Object() {"-", 0})
        dt3.Rows.Add(New Object() {"( )", 1})
        dt3.Rows.Add(New Object() {"△", 2})
        dt3.Rows.Add(New Object() {"▲", 3})
        dt3.Rows.Add(New Object() {"負", 4})
        dt3.Rows.Add(New Object() {"负", 5})

        'コンボボックス　列設定
        Dim ComboBoxColumn4 As New DataGridViewComboBoxColumn
        With ComboBoxColumn4
            ' DataPropertyName binds the drop-down to the integer column 値1, and ValueMember and
            ' DisplayMember turn a stored code such as 3 into the text "▲".
            .DataPropertyName = "値1"
            .DataSource = dt3
            .ValueMember = "Val1"
            .DisplayMember = "Disp1"
            ' With display style Nothing, cells show only the chosen text, with no drop-down
            ' button, until the user starts editing them.
            .DisplayStyleForCurrentCellOnly = True
            .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        End With


        ' DataTableの作成（位置）
        Dim dt7 As New DataTable("PosTable")

        ' DataTableにColumns群の追加（テーブル名用）
        dt7.Columns.Add("Disp2", GetType(String))
        dt7.Columns.Add("Val2", GetType(Integer))

        ' DataTableにRows群の追加（Name, Value）テーブル名用
        dt7.Rows.Add(New Object() {"左端", 0})
        ' Position codes 0 to 5 run from the left edge to the right edge, and the default code 2
        ' selects "左１内".
        dt7.Rows.Add(New Object() {"左２内", 1})
        dt7.Rows.Add(New Object() {"左１内", 2})
        dt7.Rows.Add(New Object() {"右１内", 3})
        dt7.Rows.Add(New Object() {"右２内", 4})
        dt7.Rows.Add(New Object() {"右端", 5})

        'コンボボックス　列設定
        Dim ComboBoxColumn5 As New DataGridViewComboBoxColumn
        With ComboBoxColumn5
            .DataPropertyName = "値2"
            .DataSource = dt7
            .ValueMember = "Val2"
            .DisplayMember = "Disp2"
            .DisplayStyleForCurrentCellOnly = True
            .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        End With


        ' DataTableの作成（ﾌﾞﾗﾝｸ）
        Dim dt5 As New DataTable("blankTable")

        ' DataTableにColumns群の追加（テーブル名用）
        dt5.Columns.Add("Disp3", GetType(String))
        dt5.Columns.Add("Val3", GetType(Integer))

        ' DataTableにRows群の追加（Name, Value）テーブル名用
        dt5.Rows.Add(New Object() {"なし", 0})
        ' Codes 0 to 3 choose none, left, right or both, and the default code 0 selects "なし".
        dt5.Rows.Add(New Object() {"左", 1})
        dt5.Rows.Add(New Object() {"右", 2})
        dt5.Rows.Add(New Object() {"左右", 3})

        'コンボボックス　列設定
        Dim ComboBoxColumn34 As New DataGridViewComboBoxColumn
        With ComboBoxColumn34
            .DataPropertyName = "値3"
            .DataSource = dt5
            .ValueMember = "Val3"
            .DisplayMember = "Disp3"
            .DisplayStyleForCurrentCellOnly = True
            .DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing
        End With

        '加算減算表示　DataGridView初期設定''''

        DataGridView2.Columns.Clear()
        ' This table is cleared in the same way as the culture table, for the same reason.
        dtTblAD.Clear()
        dtTblAD.Rows.Clear()
        dtTblAD.Columns.Clear()

        ' Nine fields: the item text, four side strings, a Boolean add flag and three integer
        ' codes that the drop-down columns display.
        dtTblAD.Columns.Add(New DataColumn("表示切替項目", GetType(String)))
        dtTblAD.Columns.Add(New DataColumn("【左２】", GetType(String)))
        dtTblAD.Columns.Add(New DataColumn("【左１】", GetType(String)))
        dtTblAD.Columns.Add(New DataColumn("【右１】", GetType(String)))
        dtTblAD.Columns.Add(New DataColumn("【右２】", GetType(String)))
        dtTblAD.Columns.Add(New DataColumn("追加", GetType(Boolean)))
        dtTblAD.Columns.Add(New DataColumn("値1", GetType(Integer)))
        dtTblAD.Columns.Add(New DataColumn("値2", GetType(Integer)))
        dtTblAD.Columns.Add(New DataColumn("値3", GetType(Integer)))


        ' The loop walks CBx, but row content comes through iRow, so row n is always item n: its
        ' text from CBx(n), its add flag from CBa(n) and its three codes from TBf1 to TBf3 at
        ' index n. The four side strings are left empty (DBNull). On the default path, every row
        ' gets codes 0, 2 and 0.
        Dim iRow As Integer = 0
        For Each i As CheckBox In CBx
            dtRowAD = dtTblAD.NewRow()
            dtRowAD(0) = CBx(iRow).Text
            dtRowAD(5) = CBa(iRow).Checked
            Dim fA As Integer
            Dim fB As Integer
            Dim fC As Integer
            fA = CInt(TBf1(iRow))
            fB = CInt(TBf2(iRow))
            fC = CInt(TBf3(iRow))
            dtRowAD(6) = fA
            dtRowAD(7) = fB
            dtRowAD(8) = fC
            dtTblAD.Rows.Add(dtRowAD)
            iRow += 1
        Next

        ' Mono rebinds the grid when its tab is first shown and regenerates the automatic columns after
        ' the combo columns (without 値1 to 値3): the grid's columns are made here, one a field.
        DataGridView2.AutoGenerateColumns = False
        ' Each data column gets a grid column with the same name, header and data property, a
        ' check-box column for the Boolean field and a text column otherwise, in table order.
        For Each c As DataColumn In dtTblAD.Columns
            Dim col As DataGridViewColumn = If(c.DataType Is GetType(Boolean), New DataGridViewCheckBoxColumn(), CType(New DataGridViewTextBoxColumn(), DataGridViewColumn))
            col.Name = c.ColumnName : col.HeaderText = c.ColumnName : col.DataPropertyName = c.ColumnName
            DataGridView2.Columns.Add(col)
        Next

        Try
            ' With an empty filter and an empty sort, the view keeps rows in the order they were
            ' added, so row order follows the item order of CBx.
            dtViewAD = New DataView(dtSetAD.Tables("Addition"), "", "", _
                                    DataViewRowState.CurrentRows)
            DataGridView2.DataSource = dtViewAD

        Catch ex As Exception

            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Threading.Thread.CurrentThread.Abort()

        End Try

        DataGridView2.ClearSelection()

        'コンボボックス　列設定
        ComboBoxColumn4.Name = "符号"
        ComboBoxColumn5.Name = "位置"
        ComboBoxColumn34.Name = "あき"
        ' Each combo column is inserted at position 1 in reverse order, so the final order is
        ' 表示切替項目, 符号, 位置, あき, the four side columns, 追加, then the raw 値1 to 値3 columns at indexes
        ' 9 to 11.
        DataGridView2.Columns.Insert(1, ComboBoxColumn34)
        DataGridView2.Columns.Insert(1, ComboBoxColumn5)
        DataGridView2.Columns.Insert(1, ComboBoxColumn4)

        ' Wrapping and centring are set on the three drop-down columns so their short labels stay
        ' centred and long ones wrap instead of being cut off.
        DataGridView2.Columns("符号").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("符号").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("符号").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridView2.Columns("位置").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("位置").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("位置").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        DataGridView2.Columns("あき").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("あき").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("あき").DefaultCellStyle.WrapMode = DataGridViewTriState.True


        DataGridView2.Columns("表示切替項目").DefaultCellStyle.Alignment = DataGridViewContentAlignment.NotSet
        DataGridView2.Columns("表示切替項目").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("表示切替項目").DefaultCellStyle.WrapMode = DataGridViewTriState.True

        DataGridView2.Columns("【左２】").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("【左１】").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("【右１】").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("【右２】").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("追加").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView2.Columns("追加").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

        ' The indexes here follow the order produced by the insertions: column 0 is the item text,
        ' made read-only with a 5-pixel left pad, and columns 9 to 11 are hidden because the
        ' drop-down columns already show those same fields.
        DataGridView2.Columns(0).FillWeight = 27
        DataGridView2.Columns(1).FillWeight = 6
        DataGridView2.Columns(2).FillWeight = 9
        DataGridView2.Columns(3).FillWeight = 7
        DataGridView2.Columns(4).FillWeight = 10
        DataGridView2.Columns(5).FillWeight = 10
        DataGridView2.Columns(6).FillWeight = 10
        DataGridView2.Columns(7).FillWeight = 10
        DataGridView2.Columns(8).FillWeight = 6
        DataGridView2.Columns(0).ReadOnly = True
        DataGridView2.Columns(9).Visible = False
        DataGridView2.Columns(10).Visible = False
        DataGridView2.Columns(11).Visible = False
        DataGridView2.Columns(0).DefaultCellStyle.Padding = New Padding(5, 0, 0, 0)

        ' Turning sorting off on every column means a header click never reorders rows, so they
        ' stay in CBx order.
        For Each c As DataGridViewColumn In DataGridView2.Columns
            c.SortMode = DataGridViewColumnSortMode.NotSortable
        Next


        ' User files are read only after both grids and all control arrays exist.
        ReadUserADD()

        ReadUserDic("UserDic.txt")

        ReadUserWP3T()

        ' RBXi and RBKi must lie in 0 to 4, the bounds of the five-member RBx and RBk arrays.
        RBx(RBXi).Checked = True
        RBk(RBKi).Checked = True
        ' Tab 0 is selected and set up first, then tab 6 for the grid step, and then the saved tab
        ' TABi is selected and set up again; TabControl1 therefore needs at least seven tabs, and
        ' TABi must be a valid tab index.
        TabControl1.SelectedIndex = 0
        TABC_Change()
        TabControl1.SelectedIndex = 6
        DGAD_Change()
        TabControl1.SelectedIndex = TABi
        TABC_Change()

        'ベースラジオボタンの入力値変換
        procDeci()
        procBina()
        procOcta()
        procHexa()

        '進数のテキストをセット
        Dim ir As Integer
        ' One call per radix slot, matching the five RBRX buttons and NmRx boxes.
        For ir = 0 To 4
            procRdix(ir)
        Next

        'コプト暦エポクトグループラジオボタン　ツールチップセット
        For jj As Integer = 0 To RBep.Length - 1
            ' One tooltip call per button of the four-member RBep group.
            CopticEpactRBsTooltipSet(jj)
        Next

        'ファーストグループラジオボタン　カラー復元セット
        RBkyColors()
        ' The three colour steps run after the saved selections are in place.
        RBkcColors()
        RBkdColors()

        'ラジオボタン　FontStyle復元セット
        DispFontStyle()

        '固有外字　ラベル／ボタンフォント
        TokuteiGaijiProc()

        ' ラベル／ラジオボタンテキストフォント復元セット
        Dim fNM As String = ""
        ' Every LBF label keeps its font family but is rebuilt at 9 points, italic when RBs1 is
        ' checked and regular otherwise; a label drawn in bold at 12 points, for example, becomes
        ' the same family at 9 points with no bold.
        Dim nSiz As Single = 9
        Dim nFsty As FontStyle = FontStyle.Regular
        If RBs1.Checked Then
            nFsty = FontStyle.Italic
        End If

        Dim iLbl As Integer
        For iLbl = 0 To LBF.Length - 1

            fNM = LBF(iLbl).Font.Name

            Dim fntLBFF As New System.Drawing.Font(fNM, nSiz, nFsty)

            LBF(iLbl).Font = fntLBFF

            ' Refresh repaints the label at once, which runs the Paint handler attached to it
            ' earlier in Load.
            LBF(iLbl).Refresh()


        Next

        CheckBoxPrior.Checked = Form1.PRIOR

        ' The flag is raised before LatePreviews is called, so LatePreviews runs with the dialog
        ' marked as fully loaded.
        Initialized = True
        LatePreviews()

    End Sub

End Class
