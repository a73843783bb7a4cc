' Initializes tab page 2 of Dialog2 by gathering its radio buttons, check boxes and labels into
' indexed arrays, hooking their mouse-enter events, and then showing the stored settings. The
' column of settings is chosen by the first checked button in RBk. That column number i0 is used
' as the second index into the setting tables iRBkS, iRBky, iRBkc, iRBkd, iCBkc and iRBkn, and
' each stored value is a position in one of the control arrays built here. CHGbyPG is true only
' while these programmatic checks are made.
Partial Public Class Dialog2
  Inherits Form

  Private Sub TBP2_Initializing()
    '-----------------
    ' initializes tab page 2 of Dialog2
    '-----------------
    Dim i0 As Integer
    Dim ik As Integer
    Dim kc As Integer
    Dim kk As Integer
    Dim jx As Integer
    Dim k0 As Integer
    Dim kb As Integer
    Dim kj As Integer
    '-----
    RBkS = New RadioButton(27) {RBkS0, RBkS1, RBkS2, RBkS3, RBkS4, RBkS5, RBkS6, RBkS7, RBkS8, RBkS9, RBkSA, RBkSB, RBkSC, RBkSD, RBkSE, RBkSF, RBkSG, RBkSH, RBkSI, RBkSJ, RBkSK, RBkSL, RBkSM, RBkSN, RBkSO, RBkSP, RBkSQ, RBkSZ}
    RBky = New RadioButton(2) {RBky0, RBky1, RBky2}
    ' The positions do not match the digits in the names. For example, a stored iRBkc value of 2
    ' selects RBkc6, and 3 selects RBkc8.
    RBkc = New RadioButton(3) {RBkc3, RBkc4, RBkc6, RBkc8}
    RBkd = New RadioButton(9) {RBkd0, RBkd1, RBkd2, RBkd3, RBkd4, RBkd5, RBkd6, RBkd7, RBkd8, RBkd9x}

    ' CBkc has 45 entries but LBkc has only 44, so they line up by index up to 43, and CBkcP2 at
    ' index 44 has no label. CBkcX sits at index 13, between CBkcC and CBkcD, so any reordering
    ' shifts every later index in iCBkc.
    CBkc = New CheckBox(44) {CBkc0, CBkc1, CBkc2, CBkc3, CBkc4, CBkc5, CBkc6, CBkc7, CBkc8, CBkc9, CBkcA, CBkcB, CBkcC, CBkcX, CBkcD, CBkcE, CBkcF, CBkcG, CBkcH, CBkcI, CBkcJ, CBkcK, CBkcL, CBkcM, CBkcN, CBkcO, CBkcP, CBkcQ, CBkcR, CBkcS, CBkcT, CBkcU, CBkcV, CBkcW, CBkcY, CBkcZ, CBkcZ0, CBkcZ1, CBkcZ2, CBkcZ3, CBkcZ4, CBkcZ5, CBkcZ6, CBkcZZ, CBkcP2}
    LBkc = New Label(43) {LBkc0, LBkc1, LBkc2, LBkc3, LBkc4, LBkc5, LBkc6, LBkc7, LBkc8, LBkc9, LBkcA, LBkcB, LBkcC, LBkcX, LBkcD, LBkcE, LBkcF, LBkcG, LBkcH, LBkcI, LBkcJ, LBkcK, LBkcL, LBkcM, LBkcN, LBkcO, LBkcP, LBkcQ, LBkcR, LBkcS, LBkcT, LBkcU, LBkcV, LBkcW, LBkcY, LBkcZ, LBkcZ0, LBkcZ1, LBkcZ2, LBkcZ3, LBkcZ4, LBkcZ5, LBkcZ6, LBkcZZ}
    '---
    For ik = 0 To RBkS.Length - 1
      AddHandler RBkS(ik).MouseEnter, AddressOf ButtonSettings_MouseEnter6
    Next
    ' Check boxes and labels share a second handler, which lets hovering over either the box or
    ' its caption trigger the same response.
    For kc = 0 To CBkc.Length - 1
      AddHandler CBkc(kc).MouseEnter, AddressOf ButtonSettings_MouseEnter8
    Next kc
    For kk = 0 To LBkc.Length - 1
      AddHandler LBkc(kk).MouseEnter, AddressOf ButtonSettings_MouseEnter8
    Next kk
    '-----
    ' define number locations in each page
    RBkn(0) = New RadioButton(12) {RBkn0_0, RBkn0_1, RBkn0_3, RBkn0_6, RBkn0_7, RBkn0_8, RBkn0_A, RBkn0_C, RBkn0_D, RBkn0_E, RBkn0_F, RBkn0_G, RBkn0_H}
    RBkn(1) = New RadioButton(13) {RBkn1_0, RBkn1_1, RBkn1_2, RBkn1_3, RBkn1_4, RBkn1_6, RBkn1_7, RBkn1_8, RBkn1_9, RBkn1_A, RBkn1_C, RBkn1_F, RBkn1_H, RBkn1_K}
    RBkn(2) = New RadioButton(15) {RBkn2_0, RBkn2_1, RBkn2_2, RBkn2_3, RBkn2_4, RBkn2_5, RBkn2_6, RBkn2_7, RBkn2_8, RBkn2_9, RBkn2_A, RBkn2_C, RBkn2_F, RBkn2_G, RBkn2_K, RBkn2_L}
    RBkn(3) = New RadioButton(15) {RBkn3_0, RBkn3_1, RBkn3_2, RBkn3_3, RBkn3_4, RBkn3_6, RBkn3_7, RBkn3_8, RBkn3_A, RBkn3_C, RBkn3_F, RBkn3_K, RBkn3_L, RBkn3_M, RBkn3_N, RBkn3_O}
    RBkn(4) = New RadioButton(13) {RBkn4_0, RBkn4_1, RBkn4_3, RBkn4_4, RBkn4_8, RBkn4_6, RBkn4_7, RBkn4_9, RBkn4_A, RBkn4_C, RBkn4_F, RBkn4_K, RBkn4_L, RBkn4_M}
    RBkn(5) = New RadioButton(11) {RBkn5_0, RBkn5_1, RBkn5_3, RBkn5_6, RBkn5_7, RBkn5_A, RBkn5_C, RBkn5_F, RBkn5_G, RBkn5_K, RBkn5_L, RBkn5_M}
    RBkn(6) = New RadioButton(10) {RBkn6_0, RBkn6_1, RBkn6_3, RBkn6_6, RBkn6_7, RBkn6_A, RBkn6_C, RBkn6_D, RBkn6_E, RBkn6_F, RBkn6_K}
    RBkn(7) = New RadioButton(13) {RBkn7_0, RBkn7_1, RBkn7_2, RBkn7_3, RBkn7_4, RBkn7_5, RBkn7_6, RBkn7_7, RBkn7_8, RBkn7_A, RBkn7_C, RBkn7_F, RBkn7_K, RBkn7_L}
    RBkn(8) = New RadioButton(9) {RBkn8_0, RBkn8_1, RBkn8_3, RBkn8_6, RBkn8_7, RBkn8_8, RBkn8_A, RBkn8_C, RBkn8_D, RBkn8_F}
    RBkn(9) = New RadioButton(10) {RBkn9_0, RBkn9_1, RBkn9_3, RBkn9_6, RBkn9_7, RBkn9_8, RBkn9_9, RBkn9_A, RBkn9_C, RBkn9_F, RBkn9_G}
    RBkn(10) = New RadioButton(10) {RBknA_1, RBknA_2, RBknA_3, RBknA_6, RBknA_7, RBknA_4, RBknA_A, RBknA_C, RBknA_D, RBknA_F, RBknA_G}
    RBkn(11) = New RadioButton(7) {RBknB_1, RBknB_2, RBknB_3, RBknB_6, RBknB_7, RBknB_A, RBknB_C, RBknB_F}
    RBkn(12) = New RadioButton(7) {RBknC_1, RBknC_2, RBknC_3, RBknC_6, RBknC_7, RBknC_A, RBknC_C, RBknC_F}
    RBkn(13) = New RadioButton(6) {RBknD_1, RBknD_2, RBknD_6, RBknD_7, RBknD_A, RBknD_C, RBknD_D}
    RBkn(14) = New RadioButton(6) {RBknE_1, RBknE_Z, RBknE_C, RBknE_W, RBknE_6, RBknE_7, RBknE_2}
    RBkn(15) = New RadioButton(4) {RBknF_1, RBknF_Z, RBknF_C, RBknF_F, RBknF_2}
    RBkn(16) = New RadioButton(6) {RBknG_1, RBknG_2, RBknG_6, RBknG_9, RBknG_Z, RBknG_C, RBknG_W}
    RBkn(17) = New RadioButton(7) {RBknH_1, RBknH_2, RBknH_6, RBknH_9, RBknH_Z, RBknH_C, RBknH_K, RBknH_L}
    RBkn(18) = New RadioButton(8) {RBknI_1, RBknI_2, RBknI_4, RBknI_8, RBknI_K, RBknI_L, RBknI_Z, RBknI_C, RBknI_F}
    RBkn(19) = New RadioButton(5) {RBknJ_1, RBknJ_4, RBknJ_6, RBknJ_8, RBknJ_Z, RBknJ_C}
    RBkn(20) = New RadioButton(5) {RBknK_1, RBknK_2, RBknK_8, RBknK_9, RBknK_Z, RBknK_C}
    RBkn(21) = New RadioButton(5) {RBknL_1, RBknL_2, RBknL_8, RBknL_9, RBknL_Z, RBknL_C}
    RBkn(22) = New RadioButton(2) {RBknM_1, RBknM_Z, RBknM_C}
    RBkn(23) = New RadioButton(3) {RBknN_1, RBknN_9, RBknN_Z, RBknN_C}
    RBkn(24) = New RadioButton(3) {RBknO_1, RBknO_9, RBknO_Z, RBknO_C}
    RBkn(25) = New RadioButton(4) {RBknP_1, RBknP_4, RBknP_8, RBknP_Z, RBknP_C}
    RBkn(26) = New RadioButton(9) {RBknQ_1, RBknQ_2, RBknQ_3, RBknQ_4, RBknQ_5, RBknQ_6, RBknQ_7, RBknQ_8, RBknQ_Z, RBknQ_C}
    RBkn(27) = New RadioButton(5) {RBknR_1, RBknR_2, RBknR_3, RBknR_5, RBknR_Z, RBknR_C}
    RBkn(28) = New RadioButton(3) {RBknS_1, RBknS_9, RBknS_Z, RBknS_C}
    RBkn(29) = New RadioButton(8) {RBknT_1, RBknT_2, RBknT_4, RBknT_5, RBknT_9, RBknT_0, RBknT_Z, RBknT_C, RBknT_D}
    RBkn(30) = New RadioButton(3) {RBknU_1, RBknU_9, RBknU_Z, RBknU_C}
    RBkn(31) = New RadioButton(3) {RBknV_1, RBknV_4, RBknV_Z, RBknV_C}

    '-----
    RBkn(32) = New RadioButton(7) {RBkm2_1, RBkm2_2, RBkm2_4, RBkm2_6, RBkm2_7, RBkm2_A, RBkm2_C, RBkm2_K}
    RBkn(33) = New RadioButton(5) {RBkm3_1, RBkm3_2, RBkm3_4, RBkm3_A, RBkm3_C, RBkm3_K}
    RBkn(34) = New RadioButton(4) {RBkm4_1, RBkm4_4, RBkm4_C, RBkm4_K, RBkm4_L}
    RBkn(35) = New RadioButton(3) {RBkm0_1, RBkm0_4, RBkm0_8, RBkm0_9}
    RBkn(36) = New RadioButton(2) {RBkm1_1, RBkm1_8, RBkm1_9}
    RBkn(37) = New RadioButton(2) {RBkmA_1, RBkmA_C, RBkmA_D}
    RBkn(38) = New RadioButton(3) {RBkmB_1, RBkmB_2, RBkmB_C, RBkmB_3}
    RBkn(39) = New RadioButton(3) {RBkmC_1, RBkmC_2, RBkmC_C, RBkmC_D}
    RBkn(40) = New RadioButton(3) {RBkmD_1, RBkmD_2, RBkmD_3, RBkmD_C}
    RBkn(41) = New RadioButton(1) {RBkmE_1, RBkmE_C}
    RBkn(42) = New RadioButton(1) {RBkmF_1, RBkmF_C}
    RBkn(43) = New RadioButton(3) {RBkmG_1, RBkmG_2, RBkmG_3, RBkmG_C}
    RBkn(44) = New RadioButton(1) {RBkmH_1, RBkmH_C}
    RBkn(45) = New RadioButton(2) {RBkmI_1, RBkmI_2, RBkmI_C}
    RBkn(46) = New RadioButton(1) {RBkmJ_1, RBkmJ_C}
    RBkn(47) = New RadioButton(1) {RBkmK_1, RBkmK_C}
    RBkn(48) = New RadioButton(1) {RBkmL_1, RBkmL_C}
    RBkn(49) = New RadioButton(1) {RBkmM_1, RBkmM_C}
    RBkn(50) = New RadioButton(1) {RBkmN_1, RBkmN_C}
    RBkn(51) = New RadioButton(2) {RBkmO_1, RBkmO_2, RBkmO_C}
    RBkn(52) = New RadioButton(1) {RBkmP_1, RBkmP_C}
    RBkn(53) = New RadioButton(3) {RBkmQ_1, RBkmQ_2, RBkmQ_3, RBkmQ_C}
    RBkn(54) = New RadioButton(2) {RBkmR_1, RBkmR_2, RBkmR_C}
    RBkn(55) = New RadioButton(2) {RBkmS_1, RBkmS_2, RBkmS_C}
    RBkn(56) = New RadioButton(5) {RBkmT_1, RBkmT_2, RBkmT_3, RBkmT_4, RBkmT_C, RBkmT_D}
    RBkn(57) = New RadioButton(5) {RBkmU_1, RBkmU_2, RBkmU_3, RBkmU_C, RBkmU_8, RBkmU_9}
    RBkn(58) = New RadioButton(2) {RBkmV_1, RBkmV_2, RBkmV_C}
    RBkn(59) = New RadioButton(3) {RBkmW_1, RBkmW_2, RBkmW_3, RBkmW_C}
    RBkn(60) = New RadioButton(2) {RBkmX_1, RBkmX_2, RBkmX_C}

    ' Rows 61 to 65 each hold three buttons whose names end in _1, _2 and _4.
    RBkn(61) = New RadioButton(2) {RBkm5_1, RBkm5_2, RBkm5_4}
    RBkn(62) = New RadioButton(2) {RBkm6_1, RBkm6_2, RBkm6_4}
    RBkn(63) = New RadioButton(2) {RBkm7_1, RBkm7_2, RBkm7_4}
    RBkn(64) = New RadioButton(2) {RBkm8_1, RBkm8_2, RBkm8_4}
    RBkn(65) = New RadioButton(2) {RBkm9_1, RBkm9_2, RBkm9_4}

    '------------------
    ' show values in Dialog2
    i0 = 0
    For k0 = 0 To RBk.Length - 1
      If RBk(k0).Checked Then
        i0 = k0
        ' Setting the counter to Length ends the loop after its increment, so the first checked
        ' button wins. For example, if RBk(2) is checked, i0 becomes 2 and later buttons are not
        ' examined.
        k0 = RBk.Length
      End If
    Next k0
    ' The flag must be set before any Checked assignment below, because each assignment can raise
    ' change events while the settings are being loaded.
    CHGbyPG = True            ' CHG set by program
    RBkS(iRBkS(i0)).Checked = True
    ' Focus goes to the selected RBkS button, so keyboard navigation starts at the current choice.
    RBkS(iRBkS(i0)).Focus()
    RBky(iRBky(i0)).Checked = True
    RBkc(iRBkc(i0)).Checked = True
    RBkd(iRBkd(i0)).Checked = True
    ' delimiter for exponent
    For kb = 0 To exKJD.Length - 1
      exKJD(kb) = Form1.exKJD(kb)
    Next kb
    For kj = 0 To CBkc.Length - 1
      ' iCBkc(kj)(i0) gives the checked state of box kj for the chosen column. This covers all 45
      ' boxes, including CBkcP2.
      CBkc(kj).Checked = iCBkc(kj)(i0)
    Next kj
    ' show radio buttons
    For jx = 0 To RBkn.Length - 1
      ' Every RBkn row gets exactly one button checked from its stored position, so each row's
      ' table needs an entry for column i0 within that row's bounds.
      RBkn(jx)(iRBkn(jx)(i0)).Checked = True
    Next jx
    ' The flag is cleared only after all controls have been set, so any change made by the user
    ' after this point is not seen as program-made.
    CHGbyPG = False           ' reset
  End Sub

End Class
