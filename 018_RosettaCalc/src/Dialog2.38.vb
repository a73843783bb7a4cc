' Handles events for the Dialog2 form: the kanji numeral settings, shortcut buttons that jump to a
' tab page and option, and the hover colours, tooltips and font picker used by the font buttons.
' Changes to the kanji settings are written through to Form1 (exKJD, KanjiBunkaKen) or saved by
' KNJNumbersSaving. The Initialized and CHGbyPG flags keep changes made in code from being handled
' as user input. Font buttons are matched to the control that shows their font through parallel
' arrays, compared by control name: BtF1/LBF1, BtF2/LBF2, BtF3/LBF3, BtF4/CBX4, BtF5/LBF5 and
' BtF6/LBF6. The matched control's font and colour then feed ToolTip2 or the shared DialogFont
' form. The hover handlers share colorFore and colorBack, so each MouseLeave restores whatever the
' most recent MouseEnter saved.
Imports System.Runtime.InteropServices
Imports System.Math

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

#Region "Dialog 本体 "

    ''' <summary>
    ''' Runs on every edit of RBkd9x, so each keystroke updates the stored text and re-runs
    ''' Form1.KanjiBunkaKen for the selected slot.
    ''' </summary>
    Private Sub RBkd9x_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBkd9x.TextChanged
        ' CBkc_Changer is called before the slot is updated, even when no RBk button is checked.
        CBkc_Changer()
        '##################################################################### 漢字
        Dim N As Integer
        ' RBk, exKJD, Form1.exKJD and LBk are indexed with the same N, so they must be at least as
        ' long as RBk. For example, if RBk(2) is the checked button, RBkd9x.Text goes to exKJD(2)
        ' and Form1.exKJD(2), and LBk(2).Text is passed on. If no RBk button is checked, nothing
        ' is stored.
        For N = 0 To RBk.Length - 1
            If RBk(N).Checked Then
                ' The value is kept locally and also copied into Form1's array of the same name,
                ' so both forms hold the same text for slot N.
                exKJD(N) = RBkd9x.Text : Form1.exKJD(N) = exKJD(N)
                ' Passes the slot index, the fixed string "54321", the slot's label text, False
                ' and the current iRBky, iRBkc, iRBkd, jCBkc and iRBkn values. The result
                ' therefore depends on those fields as they stand when the text changes.
                Form1.KanjiBunkaKen(N, "54321", LBk(N).Text, False, iRBky, iRBkc, iRBkd, jCBkc, iRBkn)
                ' Setting the counter to RBk.Length ends the loop after the first checked button,
                ' because Next then pushes N past the upper bound. Only one slot is updated per
                ' change.
                N = RBk.Length
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves every RBkn radio button. CheckedChanged fires both for the button being
    ''' unchecked and for the one being checked, and Checked is not tested here, so one user click
    ''' can run this body twice.
    ''' </summary>
    Private Sub RBkns_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    RBknI_4.CheckedChanged, RBknI_1.CheckedChanged, RBkn9_3.CheckedChanged, RBkn9_1.CheckedChanged, RBkn7_2.CheckedChanged, RBkn7_3.CheckedChanged, RBkn7_1.CheckedChanged, RBkn7_4.CheckedChanged, RBkn8_3.CheckedChanged, RBkn8_1.CheckedChanged, _
    RBkn5_3.CheckedChanged, RBkn5_1.CheckedChanged, RBkn6_3.CheckedChanged, RBkn6_1.CheckedChanged, RBkn4_3.CheckedChanged, RBkn4_1.CheckedChanged, RBkn3_3.CheckedChanged, RBkn3_2.CheckedChanged, RBkn3_1.CheckedChanged, RBkn3_4.CheckedChanged, _
    RBkn2_5.CheckedChanged, RBkn2_3.CheckedChanged, RBkn2_2.CheckedChanged, RBkn2_1.CheckedChanged, RBkn2_4.CheckedChanged, RBkn1_3.CheckedChanged, RBkn1_2.CheckedChanged, RBkn1_1.CheckedChanged, RBkn1_4.CheckedChanged, RBkn0_3.CheckedChanged, _
    RBkn0_1.CheckedChanged, RBknA_2.CheckedChanged, RBknA_1.CheckedChanged, RBknB_3.CheckedChanged, RBknB_2.CheckedChanged, RBknB_1.CheckedChanged, RBknC_3.CheckedChanged, RBknC_2.CheckedChanged, RBknC_1.CheckedChanged, RBknD_2.CheckedChanged, _
    RBknD_1.CheckedChanged, RBkn9_6.CheckedChanged, RBkn9_7.CheckedChanged, RBkn7_7.CheckedChanged, RBkn7_5.CheckedChanged, RBkn7_6.CheckedChanged, RBkn8_6.CheckedChanged, RBkn8_7.CheckedChanged, RBkn5_7.CheckedChanged, RBkn5_6.CheckedChanged, _
    RBkn6_6.CheckedChanged, RBkn6_7.CheckedChanged, RBkn4_6.CheckedChanged, RBkn4_7.CheckedChanged, RBkn3_6.CheckedChanged, RBkn3_7.CheckedChanged, RBkn2_6.CheckedChanged, RBkn2_7.CheckedChanged, RBkn1_7.CheckedChanged, RBkn1_6.CheckedChanged, _
    RBkn0_6.CheckedChanged, RBkn0_7.CheckedChanged, RBknA_7.CheckedChanged, RBknA_6.CheckedChanged, RBknB_7.CheckedChanged, RBknB_6.CheckedChanged, RBknC_7.CheckedChanged, RBknC_6.CheckedChanged, RBknD_7.CheckedChanged, RBknD_6.CheckedChanged, _
    RBknE_Z.CheckedChanged, RBknE_1.CheckedChanged, RBkn3_8.CheckedChanged, RBkn1_8.CheckedChanged, RBknA_4.CheckedChanged, RBkn2_8.CheckedChanged, RBkn2_9.CheckedChanged, RBkn0_8.CheckedChanged, RBkn9_8.CheckedChanged, RBkn7_8.CheckedChanged, _
    RBkn8_8.CheckedChanged, RBkn4_8.CheckedChanged, RBkn1_C.CheckedChanged, RBkn1_A.CheckedChanged, RBkn2_C.CheckedChanged, RBkn2_A.CheckedChanged, RBkn3_A.CheckedChanged, RBkn3_C.CheckedChanged, RBkn4_A.CheckedChanged, RBkn4_C.CheckedChanged, _
    RBkn5_A.CheckedChanged, RBkn5_C.CheckedChanged, RBkn6_A.CheckedChanged, RBkn6_C.CheckedChanged, RBkn9_A.CheckedChanged, RBkn9_C.CheckedChanged, RBkn7_C.CheckedChanged, RBkn7_A.CheckedChanged, RBkn8_A.CheckedChanged, RBkn8_C.CheckedChanged, _
    RBkn0_A.CheckedChanged, RBkn0_C.CheckedChanged, RBknF_C.CheckedChanged, RBknF_1.CheckedChanged, RBknE_C.CheckedChanged, RBknD_C.CheckedChanged, RBknC_C.CheckedChanged, RBknB_C.CheckedChanged, RBknA_C.CheckedChanged, RBknA_A.CheckedChanged, _
    RBkn6_D.CheckedChanged, RBknK_C.CheckedChanged, RBknK_1.CheckedChanged, RBknJ_C.CheckedChanged, RBknJ_1.CheckedChanged, RBknH_C.CheckedChanged, RBknH_1.CheckedChanged, RBknG_C.CheckedChanged, RBknG_1.CheckedChanged, RBknI_C.CheckedChanged, _
    RBknD_A.CheckedChanged, RBknC_A.CheckedChanged, RBknB_A.CheckedChanged, RBknD_D.CheckedChanged, RBkn0_D.CheckedChanged, RBkn1_0.CheckedChanged, RBkn2_0.CheckedChanged, RBkn3_0.CheckedChanged, RBkn4_0.CheckedChanged, RBkn5_0.CheckedChanged, _
    RBkn6_0.CheckedChanged, RBkn9_0.CheckedChanged, RBkn7_0.CheckedChanged, RBkn8_0.CheckedChanged, RBkn0_0.CheckedChanged, RBknN_C.CheckedChanged, RBknN_1.CheckedChanged, RBknM_C.CheckedChanged, RBknM_1.CheckedChanged, RBknL_C.CheckedChanged, _
    RBknL_1.CheckedChanged, RBknJ_8.CheckedChanged, RBknO_C.CheckedChanged, RBknO_1.CheckedChanged, RBknP_C.CheckedChanged, RBknP_1.CheckedChanged, RBknP_4.CheckedChanged, RBknQ_C.CheckedChanged, RBknQ_1.CheckedChanged, RBkn4_4.CheckedChanged, _
    RBknK_9.CheckedChanged, RBknT_D.CheckedChanged, RBknT_4.CheckedChanged, RBknT_C.CheckedChanged, RBknT_1.CheckedChanged, RBknS_C.CheckedChanged, RBknS_1.CheckedChanged, RBknR_C.CheckedChanged, RBknR_1.CheckedChanged, RBknN_9.CheckedChanged, _
    RBknL_9.CheckedChanged, RBknJ_4.CheckedChanged, RBknG_2.CheckedChanged, RBknG_9.CheckedChanged, RBknI_2.CheckedChanged, RBknO_9.CheckedChanged, RBkn0_E.CheckedChanged, RBkn1_F.CheckedChanged, RBkn2_F.CheckedChanged, RBkn3_F.CheckedChanged, _
    RBkn4_F.CheckedChanged, RBkn5_F.CheckedChanged, RBkn6_F.CheckedChanged, RBkn9_F.CheckedChanged, RBkn7_F.CheckedChanged, RBkn8_F.CheckedChanged, RBkn0_F.CheckedChanged, RBknC_F.CheckedChanged, RBknB_F.CheckedChanged, RBknA_F.CheckedChanged, _
    RBkn5_G.CheckedChanged, RBkn0_G.CheckedChanged, RBknT_5.CheckedChanged, RBkn1_9.CheckedChanged, RBknT_2.CheckedChanged, RBknU_1.CheckedChanged, RBknV_4.CheckedChanged, RBknV_1.CheckedChanged, RBknU_C.CheckedChanged, RBknV_C.CheckedChanged, _
    RBknA_3.CheckedChanged, RBknF_F.CheckedChanged, RBknI_F.CheckedChanged, RBknR_2.CheckedChanged, RBknS_9.CheckedChanged, RBknU_9.CheckedChanged, RBkn2_G.CheckedChanged, RBknT_0.CheckedChanged, RBknT_9.CheckedChanged, RBknG_Z.CheckedChanged, _
    RBknF_Z.CheckedChanged, RBknH_9.CheckedChanged, RBknH_Z.CheckedChanged, RBknI_Z.CheckedChanged, RBknQ_8.CheckedChanged, RBknK_2.CheckedChanged, RBknJ_6.CheckedChanged, RBknH_2.CheckedChanged, RBknQ_7.CheckedChanged, RBknP_8.CheckedChanged, _
    RBkn4_9.CheckedChanged, RBkn9_9.CheckedChanged, RBkn9_G.CheckedChanged, RBknA_G.CheckedChanged, RBknH_K.CheckedChanged, RBknR_3.CheckedChanged, RBknQ_6.CheckedChanged, RBknQ_2.CheckedChanged, RBkn6_E.CheckedChanged, RBkn8_D.CheckedChanged, _
    RBknA_D.CheckedChanged, RBknK_8.CheckedChanged, RBknI_8.CheckedChanged, RBkn1_H.CheckedChanged, RBkn0_H.CheckedChanged, RBkn1_K.CheckedChanged, RBkn2_L.CheckedChanged, RBkn2_K.CheckedChanged, RBkn3_M.CheckedChanged, RBkn3_L.CheckedChanged, _
    RBkn3_O.CheckedChanged, RBkn3_N.CheckedChanged, RBkn3_K.CheckedChanged, RBkn4_M.CheckedChanged, RBkn4_K.CheckedChanged, RBkn4_L.CheckedChanged, RBkn5_K.CheckedChanged, RBkn5_M.CheckedChanged, RBkn5_L.CheckedChanged, RBkn6_K.CheckedChanged, _
    RBkn7_L.CheckedChanged, RBkn7_K.CheckedChanged, RBknH_L.CheckedChanged, RBknG_6.CheckedChanged, RBknI_L.CheckedChanged, RBknI_K.CheckedChanged, RBknR_5.CheckedChanged, RBknQ_4.CheckedChanged, RBknQ_3.CheckedChanged, RBknH_6.CheckedChanged, _
    RBknL_8.CheckedChanged, RBknQ_5.CheckedChanged, RBknL_2.CheckedChanged, RBknN_Z.CheckedChanged, RBknM_Z.CheckedChanged, RBknL_Z.CheckedChanged, RBknK_Z.CheckedChanged, RBknO_Z.CheckedChanged, RBknJ_Z.CheckedChanged, RBknP_Z.CheckedChanged, _
    RBknG_W.CheckedChanged, RBknE_W.CheckedChanged, RBknQ_Z.CheckedChanged, RBknR_Z.CheckedChanged, RBknV_Z.CheckedChanged, RBknU_Z.CheckedChanged, RBknS_Z.CheckedChanged, RBknT_Z.CheckedChanged, RBknF_2.CheckedChanged, RBknE_7.CheckedChanged, _
    RBknE_6.CheckedChanged, RBknE_2.CheckedChanged
        ' Events raised while the form is still being set up are ignored until Initialized is set.
        If Not (Initialized) Then Exit Sub
        ' CHGbyPG is set while the code itself changes a radio button. Any change made during that
        ' window is dropped here, which stops the handler from re-entering through its own
        ' assignment.
        If CHGbyPG Then Exit Sub
        ' The flag must be raised before RBkSZ is changed and lowered afterwards. If it were left
        ' True, every later user click on these buttons would be ignored.
        CHGbyPG = True
        ' Choosing any specific RBkn option also selects RBkSZ, which moves the grouped selection
        ' to match the choice the user made.
        RBkSZ.Checked = True
        CHGbyPG = False
        ' Saving runs after the flag is cleared, so KNJNumbersSaving sees CHGbyPG as False and
        ' reads the radio states after RBkSZ has been set.
        KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' Same guard-and-save sequence as the RBkn handler, applied to the RBkm radio buttons. It also
    ''' selects RBkSZ and then calls KNJNumbersSaving.
    ''' </summary>
    Private Sub RBkms_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    RBkm4_4.CheckedChanged, RBkm4_1.CheckedChanged, RBkm3_4.CheckedChanged, RBkm3_2.CheckedChanged, RBkm3_1.CheckedChanged, RBkm2_2.CheckedChanged, RBkm2_1.CheckedChanged, RBkmD_2.CheckedChanged, RBkmD_1.CheckedChanged, RBkmC_2.CheckedChanged, _
    RBkmC_1.CheckedChanged, RBkm2_7.CheckedChanged, RBkm2_6.CheckedChanged, RBkmB_2.CheckedChanged, RBkmB_1.CheckedChanged, RBkm0_4.CheckedChanged, RBkm0_1.CheckedChanged, RBkm2_A.CheckedChanged, RBkm2_4.CheckedChanged, RBkm3_A.CheckedChanged, _
    RBkm2_C.CheckedChanged, RBkm3_C.CheckedChanged, RBkm4_C.CheckedChanged, RBkmG_2.CheckedChanged, RBkmG_1.CheckedChanged, RBkmA_1.CheckedChanged, RBkmX_2.CheckedChanged, RBkmX_1.CheckedChanged, RBkmW_1.CheckedChanged, RBkmU_3.CheckedChanged, _
    RBkmU_2.CheckedChanged, RBkmU_1.CheckedChanged, RBkmV_1.CheckedChanged, RBkmP_1.CheckedChanged, RBkmT_2.CheckedChanged, RBkmT_1.CheckedChanged, RBkmS_2.CheckedChanged, RBkmS_1.CheckedChanged, RBkmR_2.CheckedChanged, RBkmR_1.CheckedChanged, _
    RBkmQ_2.CheckedChanged, RBkmQ_1.CheckedChanged, RBkmN_1.CheckedChanged, RBkmO_1.CheckedChanged, RBkmM_1.CheckedChanged, RBkmL_1.CheckedChanged, RBkmK_1.CheckedChanged, RBkmJ_1.CheckedChanged, RBkmI_1.CheckedChanged, RBkmH_1.CheckedChanged, _
    RBkmE_1.CheckedChanged, RBkmF_1.CheckedChanged, RBkmH_C.CheckedChanged, RBkmG_C.CheckedChanged, RBkmC_C.CheckedChanged, RBkmF_C.CheckedChanged, RBkmE_C.CheckedChanged, RBkmD_C.CheckedChanged, RBkmB_C.CheckedChanged, RBkmL_C.CheckedChanged, _
    RBkmK_C.CheckedChanged, RBkmR_C.CheckedChanged, RBkmJ_C.CheckedChanged, RBkmI_C.CheckedChanged, RBkmP_C.CheckedChanged, RBkmM_C.CheckedChanged, RBkmQ_C.CheckedChanged, RBkmO_C.CheckedChanged, RBkmN_C.CheckedChanged, RBkmX_C.CheckedChanged, _
    RBkmW_C.CheckedChanged, RBkmU_C.CheckedChanged, RBkmV_C.CheckedChanged, RBkmS_C.CheckedChanged, RBkmT_C.CheckedChanged, RBkmG_3.CheckedChanged, RBkmD_3.CheckedChanged, RBkmO_2.CheckedChanged, RBkmI_2.CheckedChanged, RBkmW_2.CheckedChanged, _
    RBkmV_2.CheckedChanged, RBkmQ_3.CheckedChanged, RBkm1_8.CheckedChanged, RBkm1_1.CheckedChanged, RBkm0_8.CheckedChanged, RBkm1_9.CheckedChanged, RBkm0_9.CheckedChanged, RBkmT_D.CheckedChanged, RBkmT_4.CheckedChanged, RBkmT_3.CheckedChanged, _
    RBkmW_3.CheckedChanged, RBkmA_C.CheckedChanged, RBkm2_K.CheckedChanged, RBkm3_K.CheckedChanged, RBkm4_L.CheckedChanged, RBkm4_K.CheckedChanged, RBkm9_2.CheckedChanged, RBkm9_1.CheckedChanged, RBkm8_2.CheckedChanged, RBkm8_1.CheckedChanged, _
    RBkm7_2.CheckedChanged, RBkm7_1.CheckedChanged, RBkm6_2.CheckedChanged, RBkm6_1.CheckedChanged, RBkm5_2.CheckedChanged, RBkm5_1.CheckedChanged, RBkmB_3.CheckedChanged, RBkm9_4.CheckedChanged, RBkm8_4.CheckedChanged, RBkm7_4.CheckedChanged, _
    RBkm6_4.CheckedChanged, RBkm5_4.CheckedChanged, RBkmU_9.CheckedChanged, RBkmU_8.CheckedChanged, RBkmC_D.CheckedChanged, RBkmA_D.CheckedChanged
        ' Events fired while Initialized is still False, such as during control setup, are
        ' ignored.
        If Not (Initialized) Then Exit Sub
        ' Stops re-entry while another handler that uses CHGbyPG is changing buttons in code.
        If CHGbyPG Then Exit Sub
        CHGbyPG = True
        ' Setting RBkSZ can raise further CheckedChanged events. With CHGbyPG True, any handler
        ' that tests the flag returns at once.
        RBkSZ.Checked = True
        CHGbyPG = False
        ' Runs once per CheckedChanged event that passes the guards, which includes the button
        ' that was unchecked.
        KNJNumbersSaving()
    End Sub

#End Region

#Region "Fonts & Colors"

    ''' <summary>
    ''' The five BTNx buttons each open tab page 1 and check RBx(0) to RBx(4). The BTNk buttons do
    ''' the same for tab page 2 and RBk(0) to RBk(4).
    ''' </summary>
    Private Sub BTNx01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx01.Click
        ' sender is typed Object, so BackColor is resolved at run time. The click colour lasts
        ' only until the mouse leaves, because BTNxS_MouseLeave then restores the colour saved on
        ' entry.
        sender.BackColor = Color.YellowGreen
        ' Selecting the tab first shows the page that holds the radio button before it is checked.
        TabControl1.SelectedIndex = 1
        ' Checking RBx(0) raises that radio button's CheckedChanged event. That is how the
        ' matching settings are loaded; the button does no other work.
        RBx(0).Checked = True
    End Sub
    Private Sub BTNx02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx02.Click
        ' Changed at run time through the Object-typed sender, like BTNx01. The colour is replaced
        ' by colorBack on MouseLeave.
        sender.BackColor = Color.YellowGreen
        TabControl1.SelectedIndex = 1
        ' RBx must contain at least two elements for this index.
        RBx(1).Checked = True
    End Sub
    Private Sub BTNx03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx03.Click
        sender.BackColor = Color.YellowGreen
        TabControl1.SelectedIndex = 1
        ' Index 2 of RBx corresponds to the third BTNx button.
        RBx(2).Checked = True
    End Sub
    Private Sub BTNx04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx04.Click
        sender.BackColor = Color.YellowGreen
        TabControl1.SelectedIndex = 1
        ' Index 3 of RBx corresponds to the fourth BTNx button.
        RBx(3).Checked = True
    End Sub
    Private Sub BTNx05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx05.Click
        sender.BackColor = Color.YellowGreen
        TabControl1.SelectedIndex = 1
        ' RBx must contain at least five elements for this index.
        RBx(4).Checked = True
    End Sub
    ''' <summary>
    ''' BTNk01 to BTNk05 mirror BTNx01 to BTNx05, using Goldenrod, tab page 2 and the RBk array.
    ''' </summary>
    Private Sub BTNk01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk01.Click
        sender.BackColor = Color.Goldenrod
        TabControl1.SelectedIndex = 2
        ' Checking RBk(0) changes which slot RBkd9x_TextChanged writes to: it stores into the
        ' first checked RBk index.
        RBk(0).Checked = True
    End Sub
    Private Sub BTNk02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk02.Click
        sender.BackColor = Color.Goldenrod
        TabControl1.SelectedIndex = 2
        ' Selects slot 1 for later edits in RBkd9x.
        RBk(1).Checked = True
    End Sub
    Private Sub BTNk03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk03.Click
        sender.BackColor = Color.Goldenrod
        TabControl1.SelectedIndex = 2
        ' Selects slot 2 for later edits in RBkd9x.
        RBk(2).Checked = True
    End Sub
    Private Sub BTNk04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk04.Click
        sender.BackColor = Color.Goldenrod
        TabControl1.SelectedIndex = 2
        ' Selects slot 3 for later edits in RBkd9x.
        RBk(3).Checked = True
    End Sub
    Private Sub BTNk05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk05.Click
        sender.BackColor = Color.Goldenrod
        TabControl1.SelectedIndex = 2
        ' Selects slot 4. RBk must contain at least five elements.
        RBk(4).Checked = True
    End Sub

    ''' <summary>
    ''' Each of these script buttons only switches to tab page 3. The particular sender is not used,
    ''' so no option is preselected.
    ''' </summary>
    Private Sub BTNkisuu1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNrom.Click, BTNheb.Click, BTNgre.Click, BTNgth.Click, BTNgla.Click, BTNabj.Click, BTNgrg.Click, BTNarm.Click, BTNgez.Click, BTNcyr.Click, BTNcpt.Click, BTNaeg.Click
        TabControl1.SelectedIndex = 3
    End Sub
    ''' <summary>
    ''' This group of buttons only switches to tab page 4, whichever button was clicked.
    ''' </summary>
    Private Sub BTNkisuu2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNary.Click, BTNcrd.Click, BTNcun.Click, BTNhie.Click, BTNbri.Click, BTNdra.Click, BTNrum.Click, BTNmay.Click, BTNegy.Click, BTNetr.Click, BTNlev.Click, BTNbrh.Click, BTNopc.Click, BTNoab.Click, BTNkpd.Click, BTNcpE.Click, BTNeng.Click, BTNmnd.Click, BTNphm.Click, BTNwct.Click
        TabControl1.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' One handler serves five buttons. It tells them apart by comparing the sender's Name with
    ''' each button's Name, then checks the matching rbRadix option.
    ''' </summary>
    Private Sub BTNrdx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNrdx1.Click, BTNrdx2.Click, BTNrdx3.Click, BTNrdx4.Click, BTNrdx5.Click
        ' The tab page switches before the radio button is checked, even if the sender matches no
        ' case.
        TabControl1.SelectedIndex = 5
        ' CType throws InvalidCastException if the sender is not a Button. Only Button click
        ' events are wired here.
        Dim BTN = CType(sender, Button)
        ' If two of these buttons shared a Name, the first matching Case would always win.
        Select Case BTN.Name
            Case BTNrdx1.Name
                rbRadix1.Checked = True
            Case BTNrdx2.Name
                rbRadix2.Checked = True
            Case BTNrdx3.Name
                rbRadix3.Checked = True
            Case BTNrdx4.Name
                rbRadix4.Checked = True
            Case BTNrdx5.Name
                rbRadix5.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' Works like BTNrdx_Click on the same tab page 5: BTNbodh1 to BTNbodh4 check rbCmplB, rbCmplO,
    ''' rbCmplD and rbCmplH respectively.
    ''' </summary>
    Private Sub BTNbodh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNbodh1.Click, BTNbodh2.Click, BTNbodh3.Click, BTNbodh4.Click
        TabControl1.SelectedIndex = 5
        Dim BTN = CType(sender, Button)
        Select Case BTN.Name
            Case BTNbodh1.Name
                rbCmplB.Checked = True
            Case BTNbodh2.Name
                rbCmplO.Checked = True
            Case BTNbodh3.Name
                rbCmplD.Checked = True
            Case BTNbodh4.Name
                rbCmplH.Checked = True
        End Select
    End Sub

#End Region

#Region "ToolTips"

    ''' <summary>
    ''' Saves the button's current colours in the shared colorFore and colorBack fields before
    ''' highlighting it. The matching MouseLeave restores them.
    ''' </summary>
    Private Sub BTNxS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx01.MouseEnter, BTNx02.MouseEnter, BTNx03.MouseEnter, BTNx04.MouseEnter, BTNx05.MouseEnter
        ' ForeColor is saved even though nothing here changes it. MouseLeave writes it back
        ' regardless.
        colorFore = sender.ForeColor
        ' A click between enter and leave changes BackColor to YellowGreen, but this saved value
        ' wins on leave. The button therefore returns to its colour from before the hover.
        colorBack = sender.BackColor
        sender.BackColor = Color.GreenYellow
        ' Passes the text of both ToolTip components for this button, plus its Tag. Tag is read
        ' late-bound and may be Nothing.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Restores from the shared fields. If MouseLeave fired without a prior MouseEnter, it would
    ''' apply whatever colours the last hovered button left there.
    ''' </summary>
    Private Sub BTNxS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNx01.MouseLeave, BTNx02.MouseLeave, BTNx03.MouseLeave, BTNx04.MouseLeave, BTNx05.MouseLeave
        sender.ForeColor = colorFore
        sender.BackColor = colorBack
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Same save-highlight-show pattern as the BTNx group, with Gold as the hover colour. Both
    ''' groups share one pair of colour fields, which holds only one saved state at a time.
    ''' </summary>
    Private Sub BTNkS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk01.MouseEnter, BTNk02.MouseEnter, BTNk03.MouseEnter, BTNk04.MouseEnter, BTNk05.MouseEnter
        colorFore = sender.ForeColor
        colorBack = sender.BackColor
        sender.BackColor = Color.Gold
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Restores the colours saved by BTNkS_MouseEnter and hides the dialog tooltip.
    ''' </summary>
    Private Sub BTNkS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNk01.MouseLeave, BTNk02.MouseLeave, BTNk03.MouseLeave, BTNk04.MouseLeave, BTNk05.MouseLeave
        sender.ForeColor = colorFore
        sender.BackColor = colorBack
        DialogToolTipHide()
    End Sub
#End Region

#Region "Fonts"

    ''' <summary>
    ''' Only hides the tooltip. ToolTip2's text set on entry is kept for the next hover.
    ''' </summary>
    Private Sub ButtonGaijiFont_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGaijiFont.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub ButtonGaijiFont_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGaijiFont.MouseEnter
        ' bttn is not used afterwards. The handler refers to ButtonGaijiFont directly.
        Dim bttn As Button = CType(sender, Button)
        ' Reads the current ToolTip2 text as the starting value before the message helper is
        ' called.
        Dim TipText As String = ToolTip2.GetToolTip(ButtonGaijiFont)
        ' FontChangerToolTipMessage receives a Japanese heading line and TipText. Whether TipText
        ' is changed depends on how that parameter is declared.
        FontChangerToolTipMessage("現在の外字用フォントは次のようになっています。", TipText)
        ' Appends a line naming the font stored in ButtonGaijiFont.Tag. Tag must be non-Nothing
        ' here, or ToString throws.
        ToolTip2.SetToolTip(ButtonGaijiFont, TipText & vbCrLf & "current font: " + ButtonGaijiFont.Tag.ToString)
        ' Shown after SetToolTip, so DialogToolTipShow receives the text that includes the current
        ' font line.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Hiding the tooltip is the only leave action; these buttons are not recoloured on hover.
    ''' </summary>
    Private Sub ButtonFonts1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFx01.MouseLeave, BFx02.MouseLeave, BFx03.MouseLeave, BFx04.MouseLeave, BFx05.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Looks up the hovered button in BtF1 by Name and sets its ToolTip2 text to the font name of
    ''' the label at the same index in LBF1. For example, if the sender is BtF1(3), the tip shows
    ''' LBF1(3).Font.Name.
    ''' </summary>
    Private Sub ButtonFonts1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFx01.MouseEnter, BFx02.MouseEnter, BFx03.MouseEnter, BFx04.MouseEnter, BFx05.MouseEnter
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        ' The loop does not stop at a match. If no button matches, the tip keeps its previous
        ' text.
        For N = 0 To BtF1.Length - 1
            If BtF1(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF1(N), LBF1(N).Font.Name)
            End If
        Next
        ' Shown after the lookup so the tooltip reflects the label's font at the time of hover,
        ' including changes made since the last hover.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    Private Sub ButtonFonts2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFk01.MouseLeave, BFk02.MouseLeave, BFk03.MouseLeave, BFk04.MouseLeave, BFk05.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Same name lookup as ButtonFonts1_MouseEnter, using the BtF2 and LBF2 pair. The two arrays
    ''' must line up index for index.
    ''' </summary>
    Private Sub ButtonFonts2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFk01.MouseEnter, BFk02.MouseEnter, BFk03.MouseEnter, BFk04.MouseEnter, BFk05.MouseEnter
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        ' Indexes LBF2 with the same N, so LBF2 must be at least as long as BtF2.
        For N = 0 To BtF2.Length - 1
            If BtF2(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF2(N), LBF2(N).Font.Name)
            End If
        Next
        ' Passes the refreshed ToolTip2 text to the shared tooltip display.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    ''' <summary>
    ''' BFcun is not in this list; it has its own enter and leave handlers.
    ''' </summary>
    Private Sub ButtonFonts3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFdra.MouseLeave, BFary.MouseLeave, BFbrh.MouseLeave, BFcrd.MouseLeave, BFaeg.MouseLeave, BFrum.MouseLeave, BFmay.MouseLeave, BFetr.MouseLeave, BFegy.MouseLeave, BFlev.MouseLeave, BFhie.MouseLeave, BFbri.MouseLeave, BFabj.MouseLeave, BFheb.MouseLeave, BFgez.MouseLeave, BFcyr.MouseLeave, BFarm.MouseLeave, BFgrg.MouseLeave, BFgth.MouseLeave, BFcpE.MouseLeave, BFcpt.MouseLeave, BFgrI.MouseLeave, BFgrA.MouseLeave, BFrom.MouseLeave, BFopc.MouseLeave, BFgla.MouseLeave, BFoab.MouseLeave, BFkpd.MouseLeave, BFeg2.MouseLeave, BFeg1.MouseLeave, BFmnd.MouseLeave, BFphm.MouseLeave, BFwct.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Same lookup over BtF3 and LBF3, which covers the script font buttons listed here.
    ''' </summary>
    Private Sub ButtonFonts3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFdra.MouseEnter, BFary.MouseEnter, BFbrh.MouseEnter, BFcrd.MouseEnter, BFaeg.MouseEnter, BFrum.MouseEnter, BFmay.MouseEnter, BFetr.MouseEnter, BFegy.MouseEnter, BFlev.MouseEnter, BFhie.MouseEnter, BFbri.MouseEnter, BFabj.MouseEnter, BFheb.MouseEnter, BFgez.MouseEnter, BFcyr.MouseEnter, BFarm.MouseEnter, BFgrg.MouseEnter, BFgth.MouseEnter, BFcpE.MouseEnter, BFcpt.MouseEnter, BFgrI.MouseEnter, BFgrA.MouseEnter, BFrom.MouseEnter, BFopc.MouseEnter, BFgla.MouseEnter, BFoab.MouseEnter, BFkpd.MouseEnter, BFeg2.MouseEnter, BFeg1.MouseEnter, BFmnd.MouseEnter, BFphm.MouseEnter, BFwct.MouseEnter
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        ' Matching is by Name, so every button in BtF3 needs a Name different from the others.
        For N = 0 To BtF3.Length - 1
            If BtF3(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF3(N), LBF3(N).Font.Name)
            End If
        Next
        ' The tooltip shows the font of the LBF3 label paired with the hovered button.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    ''' <summary>
    ''' Hides the tooltip for BFcun, which is handled apart from the ButtonFonts3 group.
    ''' </summary>
    Private Sub BFcun_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFcun.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Runs the BtF3/LBF3 lookup, but the ToolTip2 text for BFcun is then set from LBcun's font
    ''' name, so the text set last comes from LBcun.
    ''' </summary>
    Private Sub BFcun_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFcun.MouseEnter
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        ' If BFcun is in BtF3, this sets a tooltip that is overwritten a few lines later.
        For N = 0 To BtF3.Length - 1
            If BtF3(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF3(N), LBF3(N).Font.Name)
            End If
        Next
        ' ToolTipFont is a shared field. It is set to LBcun's font before the layout check, so it
        ' holds a font in both branches.
        ToolTipFont = LBcun.Font
        Dim FontName As String = ToolTipFont.Name
        ' Both RBcf05 and RBcf15 must be checked; And evaluates both operands here.
        If RBcf05.Checked And RBcf15.Checked Then
            ' FontName is passed to FontCheckG. Whether it can change the name shown below depends
            ' on that method's parameter.
            FontCheckG(FontName) '% 「五位の2段構成」なら。
        Else
            ToolTipFont = LBcun.Font
        End If
        ' The tip text comes from FontName as it stands after the optional FontCheckG call.
        ToolTip2.SetToolTip(BFcun, FontName)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    ''' <summary>
    ''' Hides the tooltip for the BFmk buttons.
    ''' </summary>
    Private Sub ButtonFonts4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFmk0.MouseLeave, BFmk1.MouseLeave, BFmk2.MouseLeave, BFmk3.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' For the BFmk buttons, the font name comes from the CBX4 control at the same index as the
    ''' matching BtF4 button.
    ''' </summary>
    Private Sub ButtonFonts4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFmk0.MouseEnter, BFmk1.MouseEnter, BFmk2.MouseEnter, BFmk3.MouseEnter
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        ' The loop bound comes from CBX4 while BtF4 is indexed, so BtF4 must have at least as many
        ' elements as CBX4.
        For N = 0 To CBX4.Length - 1
            If BtF4(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF4(N), CBX4(N).Font.Name)
            End If
        Next
        ' Shows the tooltip with the font of the paired CBX4 control.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    ''' <summary>
    ''' Hides the tooltip for the BFnN buttons.
    ''' </summary>
    Private Sub ButtonFonts5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFnN1.MouseLeave, BFnN2.MouseLeave, BFnN3.MouseLeave, BFnN4.MouseLeave, BFnN5.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Same name lookup over the BtF5 and LBF5 pair.
    ''' </summary>
    Private Sub ButtonFonts5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFnN1.MouseEnter, BFnN2.MouseEnter, BFnN3.MouseEnter, BFnN4.MouseEnter, BFnN5.MouseEnter
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        ' LBF5 must line up with BtF5 index for index.
        For N = 0 To BtF5.Length - 1
            If BtF5(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF5(N), LBF5(N).Font.Name)
            End If
        Next
        ' Shows the refreshed ToolTip2 text for the hovered BFnN button.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    ''' <summary>
    ''' Hides the tooltip for the BFn020 to BFn160 buttons.
    ''' </summary>
    Private Sub ButtonFonts6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFn020.MouseLeave, BFn080.MouseLeave, BFn100.MouseLeave, BFn160.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Same name lookup over the BtF6 and LBF6 pair.
    ''' </summary>
    Private Sub ButtonFonts6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BFn020.MouseEnter, BFn080.MouseEnter, BFn100.MouseEnter, BFn160.MouseEnter
        Dim bttn As Button = CType(sender, Button)
        Dim N As Integer
        For N = 0 To BtF6.Length - 1
            If BtF6(N).Name = bttn.Name Then
                ToolTip2.SetToolTip(BtF6(N), LBF6(N).Font.Name)
            End If
        Next
        ' Shows the font name of the LBF6 label paired with the hovered button.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus() : '## ToolTipが隠れた後フォーカスをPanel1に明確にしておかないとFont変更NumericUpDown1_ValueChangedのAccess Voilation対応違反が起こる。
    End Sub

    ''' <summary>
    ''' A mouse press on a font button opens the shared DialogFont form near the cursor, preset to
    ''' the font and colour of the matching LBF1 label.
    ''' </summary>
    Private Sub ButtonFonts1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BFx01.MouseDown, BFx02.MouseDown, BFx03.MouseDown, BFx04.MouseDown, BFx05.MouseDown
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        For N = 0 To BtF1.Length - 1
            If BtF1(N).Name = bttn.Name Then
                ' The button's Name and the label's font name are left in the Tag properties of
                ' two labels. That shared state identifies which button the open DialogFont is
                ' working for.
                LabelTagFontIndex.Tag = BtF1(N).Name
                LabelTagFontName.Tag = LBF1(N).Font.Name
                ' The dialog's panel takes the label's background colour, so the sample in the
                ' dialog looks like the label being changed.
                DialogFont.TableLayoutPanel1.BackColor = LBF1(N).BackColor
                Dim M As Integer : For M = 0 To DialogFont.ComboBox1.Items.Count - 1
                    ' Items(M) is compared late-bound with the font name. With duplicate entries
                    ' the last match wins, because the loop does not exit early. If nothing
                    ' matches, ComboBox1 keeps its previous selection.
                    If DialogFont.ComboBox1.Items(M) = LBF1(N).Font.Name Then
                        DialogFont.ComboBox1.SelectedIndex = M
                    End If
                Next
            End If
        Next

        ' MousePosition is in screen coordinates, matching a form's Location. For example, a
        ' cursor at (500, 300) places the dialog at (480, 280), 20 pixels up and left of the
        ' pointer.
        Dim B As Point = MousePosition
        B.X -= 20
        B.Y -= 20
        DialogFont.Location = B
        ' DialogFont is shown modeless with Visible rather than ShowDialog. This handler returns
        ' at once and does not wait for a font choice.
        DialogFont.Visible = True
        ' Activate brings the already visible dialog to the front and gives it focus. This matters
        ' when it was left open from an earlier press.
        DialogFont.Activate()
    End Sub

    ''' <summary>
    ''' Same dialog set-up as ButtonFonts1_MouseDown, using the BtF2 and LBF2 pair.
    ''' </summary>
    Private Sub ButtonFonts2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BFk01.MouseDown, BFk02.MouseDown, BFk03.MouseDown, BFk04.MouseDown, BFk05.MouseDown
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        For N = 0 To BtF2.Length - 1
            ' Only the matching index writes the Tags and the dialog settings. With no match, the
            ' dialog opens with whatever settings it had before.
            If BtF2(N).Name = bttn.Name Then
                LabelTagFontIndex.Tag = BtF2(N).Name
                LabelTagFontName.Tag = LBF2(N).Font.Name
                DialogFont.TableLayoutPanel1.BackColor = LBF2(N).BackColor
                Dim M As Integer : For M = 0 To DialogFont.ComboBox1.Items.Count - 1
                    ' Selecting an index on ComboBox1 may raise its selection event inside
                    ' DialogFont before the dialog is shown.
                    If DialogFont.ComboBox1.Items(M) = LBF2(N).Font.Name Then
                        DialogFont.ComboBox1.SelectedIndex = M
                    End If
                Next
            End If
        Next
        ' Places DialogFont 20 pixels up and left of the pointer, the same offset as the other
        ' groups.
        Dim B As Point = MousePosition
        B.X -= 20
        B.Y -= 20
        DialogFont.Location = B
        DialogFont.Visible = True
        DialogFont.Activate()
    End Sub

    ''' <summary>
    ''' This list includes BFcun, so pressing BFcun opens DialogFont preset from its BtF3 entry, if
    ''' one exists, even though BFcun has its own hover handlers.
    ''' </summary>
    Private Sub ButtonFonts3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BFdra.MouseDown, BFary.MouseDown, BFbrh.MouseDown, BFcrd.MouseDown, BFaeg.MouseDown, BFrum.MouseDown, BFmay.MouseDown, BFetr.MouseDown, BFegy.MouseDown, BFlev.MouseDown, BFcun.MouseDown, BFhie.MouseDown, BFbri.MouseDown, BFabj.MouseDown, BFheb.MouseDown, BFgez.MouseDown, BFcyr.MouseDown, BFarm.MouseDown, BFgrg.MouseDown, BFgth.MouseDown, BFcpE.MouseDown, BFcpt.MouseDown, BFgrI.MouseDown, BFgrA.MouseDown, BFrom.MouseDown, BFopc.MouseDown, BFgla.MouseDown, BFoab.MouseDown, BFkpd.MouseDown, BFeg2.MouseDown, BFeg1.MouseDown, BFmnd.MouseDown, BFphm.MouseDown, BFwct.MouseDown
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        For N = 0 To BtF3.Length - 1
            If BtF3(N).Name = bttn.Name Then
                LabelTagFontIndex.Tag = BtF3(N).Name
                ' The font name stored in the Tag is taken from LBF3, not from LBcun, even when
                ' the sender is BFcun.
                LabelTagFontName.Tag = LBF3(N).Font.Name
                DialogFont.TableLayoutPanel1.BackColor = LBF3(N).BackColor
                Dim M As Integer : For M = 0 To DialogFont.ComboBox1.Items.Count - 1
                    If DialogFont.ComboBox1.Items(M) = LBF3(N).Font.Name Then
                        DialogFont.ComboBox1.SelectedIndex = M
                    End If
                Next
            End If
        Next
        ' Same placement and modeless display as the other font groups.
        Dim B As Point = MousePosition
        B.X -= 20
        B.Y -= 20
        DialogFont.Location = B
        DialogFont.Visible = True
        DialogFont.Activate()
    End Sub

    ''' <summary>
    ''' Presets DialogFont from the CBX4 control paired with the pressed BFmk button. The loop here
    ''' is bounded by BtF4.Length, while the MouseEnter handler uses CBX4.Length.
    ''' </summary>
    Private Sub ButtonFonts4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BFmk0.MouseDown, BFmk1.MouseDown, BFmk2.MouseDown, BFmk3.MouseDown
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        For N = 0 To BtF4.Length - 1
            If BtF4(N).Name = bttn.Name Then
                LabelTagFontIndex.Tag = BtF4(N).Name
                ' The name and colour come from CBX4(N), so CBX4 must be at least as long as BtF4.
                LabelTagFontName.Tag = CBX4(N).Font.Name
                DialogFont.TableLayoutPanel1.BackColor = CBX4(N).BackColor
                Dim M As Integer : For M = 0 To DialogFont.ComboBox1.Items.Count - 1
                    If DialogFont.ComboBox1.Items(M) = CBX4(N).Font.Name Then
                        DialogFont.ComboBox1.SelectedIndex = M
                    End If
                Next
            End If
        Next
        ' Opens the dialog 20 pixels up and left of the cursor and activates it.
        Dim B As Point = MousePosition
        B.X -= 20
        B.Y -= 20
        DialogFont.Location = B
        DialogFont.Visible = True
        DialogFont.Activate()
    End Sub

    ''' <summary>
    ''' Presets DialogFont from the LBF5 label paired with the pressed BFnN button.
    ''' </summary>
    Private Sub ButtonFonts5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BFnN1.MouseDown, BFnN2.MouseDown, BFnN3.MouseDown, BFnN4.MouseDown, BFnN5.MouseDown
        Dim bttn As Button = CType(sender, Button)

        Dim N As Integer
        For N = 0 To BtF5.Length - 1
            If BtF5(N).Name = bttn.Name Then
                LabelTagFontIndex.Tag = BtF5(N).Name
                ' Stores the LBF5 font name in the shared Tag state before the dialog is shown.
                LabelTagFontName.Tag = LBF5(N).Font.Name
                DialogFont.TableLayoutPanel1.BackColor = LBF5(N).BackColor
                Dim M As Integer : For M = 0 To DialogFont.ComboBox1.Items.Count - 1
                    If DialogFont.ComboBox1.Items(M) = LBF5(N).Font.Name Then
                        DialogFont.ComboBox1.SelectedIndex = M
                    End If
                Next
            End If
        Next
        ' Same placement and modeless display as the other font groups. The BFn020 to BFn160
        ' buttons have no MouseDown handler in this class, so pressing them does not open
        ' DialogFont from here.
        Dim B As Point = MousePosition
        B.X -= 20
        B.Y -= 20
        DialogFont.Location = B
        DialogFont.Visible = True
        DialogFont.Activate()
    End Sub

#End Region

End Class
