' Gathers every setting shown on the dialog into one text record and hands it to Form1 by writing
' it into Form1.LabelParamWork.Text. It then copies exKJD into Form1.exKJD element by element.
' SettingExport reads each control group in one pass. A radio-button array becomes the index of
' its checked button, a check box becomes a '0'/'1' flag, and a combo box becomes its selected
' index. Window geometry, colours and font names are read the same way. The pieces are joined with
' '/' in a fixed order, which differs from the order in which they are computed. Inside one field,
' parts are separated by ',' or '_'.
Partial Public Class Dialog2
    Inherits Form

    '-----| Setting Export |-----

    Private Sub SettingExport()
        ' Fields in the final text are separated only by this character and are identified purely
        ' by their position. No value is escaped, so a '/' inside a font name, a grid cell, a
        ' combo item or a Tag string would split that value into two fields and move every later
        ' field one place along.
        Const delim As String = "/"

        ' ss later receives the window geometry in this order: X, Y, Height, Width, then the
        ' splitter distances of SplitContainer1, 4 and 3. Each value is followed by a comma, so
        ' the field ends with ','.
        Dim ss$
        'メイン--------------------------------
        Dim sThruInn$ = ""
        ' This flag is written first in the record, as '1' when ticked and '0' otherwise.
        If CheckBoxAddThruInn.Checked = True Then
            sThruInn = "1"
        Else
            sThruInn = "0"
        End If
        ' nName is never assigned after this declaration, so its slot (field 28) is always empty.
        ' It is still written, which keeps every later field at a fixed position.
        Dim nName$ = "", tStr$, vName$, uName$, nType$
        '文字種
        Dim sCType$ = ""
        ' A single radio array is encoded as the index of the first checked button, and Exit For
        ' stops at that button. If none is checked, the value stays '' and the output holds an
        ' empty field. Example: with the third button checked, sCType is '2'.
        For ii = 0 To Me.RBs.Length - 1
            If RBs(ii).Checked Then
                sCType = ii.ToString
                Exit For
            End If
        Next
        '計算方式
        Dim sCalcType$ = ""
        ' This uses the same first-checked-index encoding. The value is written as field 27, after
        ' the tax value, not next to the character type.
        For ii = 0 To RBc.Length - 1
            If RBc(ii).Checked Then
                sCalcType = ii.ToString
                Exit For
            End If
        Next
        '小数点
        Dim sDecType$ = ""
        For ii = 0 To RBdc.Length - 1
            If RBdc(ii).Checked Then
                sDecType = ii.ToString
                Exit For
            End If
        Next
        '通貨単位
        Dim sTuukaType$ = ""
        For ii = 0 To RBi.Length - 1
            If RBi(ii).Checked Then
                sTuukaType = ii.ToString
                Exit For
            End If
        Next
        '文字表示－表示パラメータ
        tStr = ""
        vName = ""
        ' Each check box adds one character in array order, with no separator, so the result is
        ' exactly CBx.Length characters long. Boxes that are checked, unchecked, checked give
        ' '101'.
        For ii = 0 To CBx.Length - 1
            tStr = ""
            If CBx(ii).Checked Then
                tStr = "1"
            Else
                tStr = "0"
            End If
            vName &= tStr
        Next
        '文字表示－縦横
        uName = ""
        ' This uses the same one-character-per-box encoding as vName. It is written as field 4,
        ' directly after vName.
        For ii = 0 To CBa.Length - 1
            tStr = ""
            If CBa(ii).Checked Then
                tStr = "1"
            Else
                tStr = "0"
            End If
            uName &= tStr
        Next
        '文字表示－グリッドパラメータ
        Dim rName$ = "", hName$ = "", kName$ = ""
        ' The loop count is taken from the grid's RowCount while the values are taken from
        ' dtViewAD, so dtViewAD must have at least that many rows or the index is out of range.
        For ii = 0 To DataGridView2.RowCount - 1
            ' 値1 to 値3 are read from the row behind the grid, whatever columns the grid shows. Each
            ' of the three lists ends with a trailing comma.
            rName &= dtViewAD(ii)("値1").ToString & ","
            hName &= dtViewAD(ii)("値2").ToString & ","
            kName &= dtViewAD(ii)("値3").ToString & ","
        Next
        '計算順序
        Dim iCalcOrder$ = ""
        ' This uses the first-checked-index encoding again and becomes field 5, right after the
        ' two flag strings.
        For ii = 0 To RBx.Length - 1
            If RBx(ii).Checked Then
                iCalcOrder = ii.ToString
                Exit For
            End If
        Next
        Dim numStr = ""
        ' The loop runs over a fixed five entries, so iCBxL, iRBxw, iRBxL, iRBxc and iRBxp must
        ' each have at least five elements. Each pass adds five comma-separated values, each
        ' followed by a comma. The field holds 25 values and ends with ','.
        For ii = 0 To 4
            numStr &= iCBxL(ii).ToString & "," & iRBxw(ii).ToString & "," & iRBxL(ii).ToString & "," & iRBxc(ii).ToString & "," & iRBxp(ii).ToString & ","
        Next
        Dim iNofigParam$ = ""
        For ii = 0 To RBk.Length - 1
            If RBk(ii).Checked Then
                iNofigParam = ii.ToString
                Exit For
            End If
        Next
        ' sBs3 gains one six-item group for each column jjj from 0 to 4. sBs2 and sBs4 are cleared
        ' at the start of each column, so they never carry values from the previous one.
        Dim sBs$ = "", sBs2$ = "", sBs3$ = "", sBs4$ = ""
        For jjj = 0 To 4
            sBs2 = ""
            ' This reads column jjj down every row of the jagged array iCBkc, so each inner array
            ' needs at least five entries. Two rows holding True and False give sBs2 = '1_0_'.
            For jj = 0 To Me.iCBkc.Length - 1
                If iCBkc(jj)(jjj) = True Then
                    sBs = "1"
                Else
                    sBs = "0"
                End If
                sBs2 &= sBs + "_"
            Next
            sBs4 = ""
            ' iRBkn is read column-wise in the same way. Its values are joined with '_' and the
            ' list keeps its final '_'.
            For jj = 0 To Me.iRBkn.Length - 1
                sBs4 &= iRBkn(jj)(jjj).ToString & "_"
            Next
            ' Each group holds four single values and then the two '_' lists, and every item is
            ' closed by a comma. Because '_' is used only inside the lists, ',' stays an
            ' unambiguous item separator. With two rows a group reads like 'a,b,c,d,1_0_,3_4_,'.
            sBs3 &= _
            iRBkS(jjj).ToString & "," _
            & iRBky(jjj).ToString & "," _
            & iRBkc(jjj).ToString & "," _
            & iRBkd(jjj).ToString & "," _
            & sBs2 & "," _
            & sBs4 & ","
        Next
        '大文字
        Dim iKanaSikiNum$ = ""
        ' For each inner array of buttons, the index of its checked button is appended with '_'. A
        ' group with nothing checked adds nothing at all. The string then holds one entry fewer,
        ' and the indexes of later groups each move up one place.
        For ii = 0 To RBro.Length - 1
            For jjj = 0 To RBro(ii).Length - 1
                If RBro(ii)(jjj).Checked Then
                    iKanaSikiNum &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        '拗音チェック
        For ii = 0 To Me.CBro.Length - 1
            ' The check-box flags go into the same string after the radio indexes, each as '1_' or
            ' '0_'. Both parts therefore share one '_'-separated list that ends in '_'.
            If CBro(ii).Checked Then
                iKanaSikiNum &= "1_"
            Else
                iKanaSikiNum &= "0_"
            End If
        Next
        ' Per-group checked indexes come first, then one flag for CbxIonianMark. The whole string
        ' ends with '_'.
        Dim iKanaHenkan As String = ""
        For ii = 0 To Me.RBgr.Length - 1
            For jjj = 0 To RBgr(ii).Length - 1
                If RBgr(ii)(jjj).Checked Then
                    iKanaHenkan &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        '長音符
        If CbxIonianMark.Checked = True Then
            iKanaHenkan &= "1_"
        Else
            iKanaHenkan &= "0_"
        End If
        ' This field holds only per-group indexes, each followed by '_'. Empty groups are skipped,
        ' just as in iKanaSikiNum.
        Dim iHayashiCopy As String = ""
        For ii = 0 To RBcp.Length - 1
            For jjj = 0 To RBcp(ii).Length - 1
                If RBcp(ii)(jjj).Checked Then
                    iHayashiCopy &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        ' The value is computed here but written near the end of the record, as field 92.
        Dim iEffect As String = ""
        For ii = 0 To RBep.Length - 1
            If RBep(ii).Checked Then
                iEffect = ii.ToString
                Exit For
            End If
        Next
        Dim iHineGumita As String = ""
        For ii = 0 To RBgt.Length - 1
            If RBgt(ii).Checked Then
                iHineGumita = ii.ToString
                Exit For
            End If
        Next
        ' The nested-array encoding is repeated for iGogan, iAnmon and iCyan. Each becomes its own
        ' field, in that order, from field 17 onward.
        Dim iGogan As String = ""
        For ii = 0 To RBgg.Length - 1
            For jjj = 0 To RBgg(ii).Length - 1
                If RBgg(ii)(jjj).Checked Then
                    iGogan &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        Dim iAnmon As String = ""
        For ii = 0 To RBam.Length - 1
            For jjj = 0 To RBam(ii).Length - 1
                If RBam(ii)(jjj).Checked Then
                    iAnmon &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        Dim iCyan As String = ""
        For ii = 0 To RBcy.Length - 1
            For jjj = 0 To RBcy(ii).Length - 1
                If RBcy(ii)(jjj).Checked Then
                    iCyan &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        ' This is a single radio group, stored as its index or '' when nothing is checked.
        Dim iNoBasedTsu As String = ""
        For ii = 0 To RBgz.Length - 1
            If RBgz(ii).Checked Then
                iNoBasedTsu = ii.ToString
                Exit For
            End If
        Next
        ' Group indexes come first, then the Gershaim flag and the Geresh flag, each as '1_' or
        ' '0_'.
        Dim iHebrew As String = ""
        For ii = 0 To RBhe.Length - 1
            For jjj = 0 To RBhe(ii).Length - 1
                If RBhe(ii)(jjj).Checked Then
                    iHebrew &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        If CbxHebrewGershaim.Checked = True Then
            iHebrew &= "1_"
        Else
            iHebrew &= "0_"
        End If
        If CbxHebrewGeresh.Checked = True Then
            iHebrew &= "1_"
        Else
            iHebrew &= "0_"
        End If
        ' iBraille holds only group indexes and is written as field 22. iBrailleUnicode below is a
        ' separate field, 65.
        Dim iBraille As String = ""
        For ii = 0 To RBab.Length - 1
            For jjj = 0 To RBab(ii).Length - 1
                If RBab(ii)(jjj).Checked Then
                    iBraille &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        Dim iBrailleUnicode As String = ""
        For ii = 0 To RBbr.Length - 1
            For jjj = 0 To RBbr(ii).Length - 1
                If RBbr(ii)(jjj).Checked Then
                    iBrailleUnicode &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        ' Two flags follow the group indexes, the read/write box first and the language box
        ' second.
        If CbxBrailleReadWrite.Checked = True Then
            iBrailleUnicode &= "1_"
        Else
            iBrailleUnicode &= "0_"
        End If
        If CbxBrailleLanguage.Checked = True Then
            iBrailleUnicode &= "1_"
        Else
            iBrailleUnicode &= "0_"
        End If
        Dim iO_Kigo As String = ""
        For ii = 0 To RBhg.Length - 1
            For jjj = 0 To RBhg(ii).Length - 1
                If RBhg(ii)(jjj).Checked Then
                    iO_Kigo &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        ' The checked index of each group comes first, and then one entry for every CBcf box.
        Dim iCarry As String = ""
        For ii = 0 To RBcf.Length - 1
            For jjj = 0 To RBcf(ii).Length - 1
                If RBcf(ii)(jjj).Checked Then
                    iCarry &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        For ii = 0 To CBcf.Length - 1
            ' A two-state box gives '0' or '1', and a three-state box can also give '2' for
            ' Indeterminate. CheckState has only these three values, so the empty Case Else never
            ' runs and each box adds exactly one entry.
            If CBcf(ii).ThreeState = False Then
                If CBcf(ii).Checked Then
                    iCarry &= "1_"
                Else
                    iCarry &= "0_"
                End If
            Else
                Select Case CBcf(ii).CheckState
                    Case CheckState.Unchecked
                        iCarry &= "0_"
                    Case CheckState.Checked
                        iCarry &= "1_"
                    Case CheckState.Indeterminate
                        iCarry &= "2_"
                    Case Else

                End Select
            End If
        Next
        ' TrimEnd removes every trailing '_', so '0_1_2_' becomes '0_1_2'. iCarry is the only '_'
        ' list here stripped this way, and the others keep their final '_'.
        iCarry = iCarry.TrimEnd("_"c)
        Dim iSogdian As String = ""
        For ii = 0 To RBeg.Length - 1
            For jjj = 0 To RBeg(ii).Length - 1
                If RBeg(ii)(jjj).Checked Then
                    iSogdian &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        Dim iLevantine As String = ""
        For ii = 0 To RBlv.Length - 1
            For jjj = 0 To RBlv(ii).Length - 1
                If RBlv(ii)(jjj).Checked Then
                    iLevantine &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        ' Three flags follow the group indexes, and the third one has no '_'. Group indexes 1 and
        ' 0 with flags ticked, clear, ticked give '1_0_1_0_1'.
        If CbxLevantines1.Checked = True Then
            iLevantine &= "1_"
        Else
            iLevantine &= "0_"
        End If
        If CbxLevantines2.Checked = True Then
            iLevantine &= "1_"
        Else
            iLevantine &= "0_"
        End If
        If CbxLevantines3.Checked = True Then
            iLevantine &= "1"
        Else
            iLevantine &= "0"
        End If
        Dim iGlagol As String = ""
        ' iGlagol and iEtruscan are single radio groups. They are written next to each other's
        ' neighbours near the end of the record, as fields 93 and 70.
        For ii = 0 To RBgl.Length - 1
            If RBgl(ii).Checked Then
                iGlagol = ii.ToString
                Exit For
            End If
        Next
        Dim iEtruscan As String = ""
        For ii = 0 To RBet.Length - 1
            If RBet(ii).Checked Then
                iEtruscan = ii.ToString
                Exit For
            End If
        Next
        ' This line assigns rather than appends, so the index and '_' replace the empty string.
        ' The flag then follows with no separator. Index 2 with CbxMaya20 ticked gives '2_1', and
        ' with no button checked the field is only the flag.
        Dim iMaya As String = ""
        For ii = 0 To RBma.Length - 1
            If RBma(ii).Checked Then
                iMaya = ii.ToString & "_"
                Exit For
            End If
        Next
        If CbxMaya20.Checked = True Then
            iMaya &= "1"
        Else
            iMaya &= "0"
        End If
        Dim iRongoro As String = ""
        ' Here the check-box flags come before the radio index, the reverse of most fields. Two
        ' boxes ticked and clear with button 1 checked give '1_0_1_'.
        For ii = 0 To CBrm.Length - 1
            If CBrm(ii).Checked Then
                iRongoro &= "1_"
            Else
                iRongoro &= "0_"
            End If
        Next
        For ii = 0 To RBrm.Length - 1
            If RBrm(ii).Checked Then
                iRongoro &= ii.ToString & "_"
                Exit For
            End If
        Next
        Dim iOrkhon As String = ""
        ' iOrkhon uses the same order as iRongoro: flags first, then the checked index, each
        ' ending in '_'.
        For ii = 0 To CBoa.Length - 1
            If CBoa(ii).Checked Then
                iOrkhon &= "1_"
            Else
                iOrkhon &= "0_"
            End If
        Next
        For ii = 0 To RBoa.Length - 1
            If RBoa(ii).Checked Then
                iOrkhon &= ii.ToString & "_"
                Exit For
            End If
        Next
        Dim iMentorPageno As String = ""
        ' This is a single radio group, stored as its index or '' and written as field 73.
        For ii = 0 To RBcn.Length - 1
            If RBcn(ii).Checked Then
                iMentorPageno = ii.ToString
                Exit For
            End If
        Next
        ' The index and '_' replace the empty string, and the flag follows with its own '_'.
        ' Button 0 with the box ticked gives '0_1_'.
        Dim iBrahmi As String = ""
        For ii = 0 To RBbh.Length - 1
            If RBbh(ii).Checked Then
                iBrahmi = ii.ToString & "_"
                Exit For
            End If
        Next
        If CbxBrahmi.Checked = True Then
            iBrahmi &= "1_"
        Else
            iBrahmi &= "0_"
        End If
        Dim iAramayic As String = ""
        For ii = 0 To RBay.Length - 1
            For jjj = 0 To RBay(ii).Length - 1
                If RBay(ii)(jjj).Checked Then
                    iAramayic &= jjj.ToString & "_"
                    Exit For
                End If
            Next
        Next
        Dim iKatapayadi As String = ""
        ' SelectedIndex is -1 when nothing is selected, so the field can begin with '-1_'.
        iKatapayadi &= ComboKatapaya.SelectedIndex.ToString & "_"
        For ii = 0 To RBkp.Length - 1
            For jjj = 0 To RBkp(ii).Length - 1
                If RBkp(ii)(jjj).Checked Then
                    iKatapayadi &= jjj.ToString & "_"
                    ' Setting the loop variable to Length ends the inner loop, because Next then
                    ' moves it past the upper bound. This works like Exit For, so only the first
                    ' checked button of each group is recorded.
                    jjj = RBkp(ii).Length
                End If
            Next
        Next
        ' Each combo box adds its SelectedIndex and '_', and -1 stands for a combo with no
        ' selection. The CXkp values come before the CXkt values, and the checkbox flag ends the
        ' field.
        For ii = 0 To CXkp.Length - 1
            iKatapayadi &= CXkp(ii).SelectedIndex.ToString & "_"
        Next
        For ii = 0 To CXkt.Length - 1
            iKatapayadi &= CXkt(ii).SelectedIndex.ToString & "_"
        Next
        If CbxKatapayadi.Checked = True Then
            iKatapayadi &= "1_"
        Else
            iKatapayadi &= "0_"
        End If
        ' The index and '_' come first, then a flag with no trailing separator, so button 3 with
        ' the box ticked gives '3_1'.
        Dim iDravidians As String = ""
        For ii = 0 To RBdv.Length - 1
            If RBdv(ii).Checked Then
                iDravidians = iDravidians & ii.ToString & "_"
                Exit For
            End If
        Next
        If CbxDravidians.Checked = True Then
            iDravidians &= "1"
        Else
            iDravidians &= "0"
        End If
        Dim xWarangCiti As String = ""
        If CbxWarangCiti.Checked = True Then
            xWarangCiti = "1"
        Else
            xWarangCiti = "0"
        End If
        Dim xPHaw As String = ""
        If CbxPahawhHmong.Checked = True Then
            xPHaw = "1"
        Else
            xPHaw = "0"
        End If
        Dim xMende As String = ""
        ' xMende holds two characters with no separator, first the Kikakui flag and then the
        ' combining flag, so '10' means only the first box is ticked.
        If CbxMendeKikakui.Checked = True Then
            xMende = "1"
        Else
            xMende = "0"
        End If
        If CbxMendeCombi.Checked = True Then
            xMende &= "1"
        Else
            xMende &= "0"
        End If
        Dim xEgyp1 As String = ""
        ' xEgyp1 and xEgyp2 each hold one SelectedIndex per combo box with '_' after each one, and
        ' -1 marks an empty selection.
        For ii = 0 To CXeg1.Length - 1
            xEgyp1 &= CXeg1(ii).SelectedIndex.ToString & "_"
        Next
        Dim xEgyp2 As String = ""
        For ii = 0 To CXeg2.Length - 1
            xEgyp2 &= CXeg2(ii).SelectedIndex.ToString & "_"
        Next
        '最後の開き方
        Dim LastShowWho As Integer = 0
        ' These two start at 0 rather than '', so "nothing checked" and "first button checked"
        ' both write '0'. They are the last two fields of the record.
        For ii = 0 To RBRX.Length - 1
            If RBRX(ii).Checked = True Then
                LastShowWho = ii
                Exit For
            End If
        Next
        Dim LastCalcMode As Integer = 0
        For ii = 0 To RBCM.Length - 1
            If RBCM(ii).Checked = True Then
                LastCalcMode = ii
                Exit For
            End If
        Next
        Dim Kokug_Honka_xMAYA$ = "", Kokug_Jigen_xMAYA$ = "", Kokug_Kokugo_xMAYA$ = "", Kokug_Kanji_xMAYA$ = ""
        ' The four cmki flags become one character each. In the record they appear in the order
        ' index 2, 0, 1, 3 rather than the build order. The Kateiki, Kakusu and Kiriage groups of
        ' four are placed the same way.
        If cmki(0) = True Then
            Kokug_Honka_xMAYA = "1"
        Else
            Kokug_Honka_xMAYA = "0"
        End If
        If cmki(1) = True Then
            Kokug_Jigen_xMAYA = "1"
        Else
            Kokug_Jigen_xMAYA = "0"
        End If
        If cmki(2) = True Then
            Kokug_Kokugo_xMAYA = "1"
        Else
            Kokug_Kokugo_xMAYA = "0"
        End If
        If cmki(3) = True Then
            Kokug_Kanji_xMAYA = "1"
        Else
            Kokug_Kanji_xMAYA = "0"
        End If
        'xMAYA-dossoukey
        Dim Kokug_dossou_xMAYA$ = ""
        ' A comma is placed before every element except the first, so there is no trailing comma.
        ' {3,1,2} gives '3,1,2', and an empty array gives ''. The other dossou lists use the same
        ' pattern.
        For ii = 0 To rdki.Length - 1
            If ii > 0 Then
                Kokug_dossou_xMAYA &= ","
            End If
            Kokug_dossou_xMAYA &= rdki(ii).ToString
        Next
        ' The four values are taken by fixed index 0 to 3, so cmkn needs at least four elements.
        ' cmkt below is read the same way.
        Dim Kokug_Honka_Kateiki$ = cmkn(0), Kokug_Jigen_Kateiki$ = cmkn(1), Kokug_Kokrugo_Kateiki$ = cmkn(2), Kokug_Kanji_Kateiki$ = cmkn(3)
        Dim Kokug_dossou_Kateiki$ = ""
        For ii = 0 To rdkn.Length - 1
            If ii > 0 Then
                Kokug_dossou_Kateiki &= ","
            End If
            Kokug_dossou_Kateiki &= rdkn(ii).ToString
        Next
        Dim Kokug_Honka_Kakusu$ = "", Kokug_Jigen_Kakusu$ = "", Kokug_Kokrugo_Kakusu$ = "", Kokug_Kanji_Kakusu$ = ""
        If cmkk(0) = True Then
            Kokug_Honka_Kakusu = "1"
        Else
            Kokug_Honka_Kakusu = "0"
        End If
        If cmkk(1) = True Then
            Kokug_Jigen_Kakusu = "1"
        Else
            Kokug_Jigen_Kakusu = "0"
        End If
        If cmkk(2) = True Then
            Kokug_Kokrugo_Kakusu = "1"
        Else
            Kokug_Kokrugo_Kakusu = "0"
        End If
        If cmkk(3) = True Then
            Kokug_Kanji_Kakusu = "1"
        Else
            Kokug_Kanji_Kakusu = "0"
        End If
        Dim Kokug_dossou_Kakusu$ = ""
        For ii = 0 To rdkk.Length - 1
            If ii > 0 Then
                Kokug_dossou_Kakusu &= ","
            End If
            Kokug_dossou_Kakusu &= rdkk(ii).ToString
        Next
        '切り上げ
        Dim Kokug_Honka_Kiriage$ = cmkt(0), Kokug_Jigen_Kiriage$ = cmkt(1), Kokug_Kokrugo_Kiriage$ = cmkt(2), Kokug_Kanji_Kiriage$ = cmkt(3)
        Dim Kokug_dossou_Kiriage$ = ""
        For ii = 0 To rdkt.Length - 1
            If ii > 0 Then
                Kokug_dossou_Kiriage &= ","
            End If
            Kokug_dossou_Kiriage &= rdkt(ii).ToString
        Next
        ' These four single values are written as fields 46 to 49, with the JIS value first and
        ' then the Buppin, KOJI and His values.
        Dim Kokug_Buppin_daibunrui$ = gRBbd.ToString
        Dim Kokug_KOJI_Kubun$ = gRBod.ToString
        Dim Kokug_JIS_Kubun$ = gRBjd.ToString
        Dim Kokug_His_Daibunrui$ = gRBhd.ToString
        Dim Kokug_dossou_jiten$ = ""
        For ii = 0 To rdkd.Length - 1
            If ii > 0 Then
                Kokug_dossou_jiten &= ","
            End If
            Kokug_dossou_jiten &= rdkd(ii).ToString
        Next
        Dim Kokug_Ichibu_Yokuyou$ = ""
        ' This is a single radio group, stored as its index or ''.
        For ii = 0 To RBmn.Length - 1
            If RBmn(ii).Checked Then
                Kokug_Ichibu_Yokuyou = ii.ToString
                Exit For
            End If
        Next
        Dim Kokug_dossou_seqkey$ = ""
        For ii = 0 To rdks.Length - 1
            If ii > 0 Then
                Kokug_dossou_seqkey &= ","
            End If
            Kokug_dossou_seqkey &= rdks(ii).ToString
        Next
        Dim Kokug_Future_Save$ = ""
        For ii = 0 To RBsh.Length - 1
            If RBsh(ii).Checked Then
                Kokug_Future_Save = ii.ToString
                Exit For
            End If
        Next
        Dim Kokug_UD_nemui$ = ""
        ' Unlike the dossou lists, every value is followed by a comma, so this field always ends
        ' with ',' when NmRx is not empty.
        For ii = 0 To NmRx.Length - 1
            Kokug_UD_nemui &= NmRx(ii).Value.ToString & ","
        Next
        Dim Kokug_dossou_kotono$ = ""
        For ii = 0 To rdkc.Length - 1
            If ii > 0 Then
                Kokug_dossou_kotono &= ","
            End If
            Kokug_dossou_kotono &= rdkc(ii).ToString
        Next
        ' These two values are written far from one another, the decimal value as field 12 and the
        ' tax value as field 26.
        Dim Kokug_Number_UD_Syosuu$ = NumUDdecimal.Value.ToString
        ' Each colour read after this point is stored as the signed decimal form of ToArgb. For
        ' example, opaque white is written as '-1'.
        Dim Kokug_Number_UD_Zeiritu$ = NumUDtax.Value.ToString
        '窓位置
        ss = Me.Location.X.ToString & "," _
            & Me.Location.Y.ToString & "," _
            & Me.Height.ToString & "," _
            & Me.Width.ToString & "," _
            & Me.SplitContainer1.SplitterDistance.ToString & "," _
            & Me.SplitContainer4.SplitterDistance.ToString & "," _
            & Me.SplitContainer3.SplitterDistance.ToString & ","
        '状態引渡し-左上エディタのForeColor
        Dim sForeColor$ = CStr(RBcX.ForeColor.ToArgb)
        '状態引渡し-左上エディタのBackColor
        Dim sBackColor$ = CStr(RBcX.BackColor.ToArgb)
        '状態引渡し-ベース小数点のForeColor
        Dim sForeBColor$ = CStr(RBdcX.ForeColor.ToArgb)
        '状態引渡し-ベース小数点のBackColor
        Dim sBackBColor$ = CStr(RBdcX.BackColor.ToArgb)
        'NUMKUB1の選択値
        Dim CBXmk$ = CBXmk0.SelectedIndex.ToString & "_" & CBXmk1.SelectedIndex.ToString & "_" & CBXmk2.SelectedIndex.ToString & "_" & CBXmk3.SelectedIndex.ToString & "_"
        'フォント関連
        Dim sFonts$ = ""
        ' The font names of LBF1, LBF2, LBF3, CBX4, LBF5 and LBF6 are written in that order. Each
        ' name is followed by the full-width low line '＿' rather than '_', so a name containing an
        ' ordinary underscore or spaces stays in one piece. The field ends with that separator.
        For ii = 0 To LBF1.Length - 1
            sFonts &= LBF1(ii).Font.Name & "＿"
        Next
        For ii = 0 To LBF2.Length - 1
            sFonts &= LBF2(ii).Font.Name & "＿"
        Next
        For ii = 0 To LBF3.Length - 1
            sFonts &= LBF3(ii).Font.Name & "＿"
        Next
        For ii = 0 To CBX4.Length - 1
            sFonts &= CBX4(ii).Font.Name & "＿"
        Next
        For ii = 0 To LBF5.Length - 1
            sFonts &= LBF5(ii).Font.Name & "＿"
        Next
        For ii = 0 To LBF6.Length - 1
            sFonts &= LBF6(ii).Font.Name & "＿"
        Next
        Dim StayWin$ = ""
        If CheckBoxStayDisp.Checked = True Then
            StayWin = "1"
        Else
            StayWin = "0"
        End If
        '一般設定のツールチップ表示関連
        Dim ToolTipSetumei$ = ""
        ' The three-state box is mapped as Unchecked '0', Checked '1' and Indeterminate '2'. Every
        ' CheckState value is covered, so the variable never stays ''.
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTipSetumei = "1"
            Case CheckState.Indeterminate
                ToolTipSetumei = "2"
            Case CheckState.Unchecked
                ToolTipSetumei = "0"
        End Select
        Dim Kakugoai$ = ""
        If CheckBoxCopySafe.Checked = True Then
            Kakugoai = "1"
        Else
            Kakugoai = "0"
        End If
        '表示ボタン設定
        Dim refH$ = ""
        ' refH is never assigned, so field 83 is always empty. It still takes its place in the
        ' record, which keeps the later fields where they are.
        Dim sHyoujiBtn$ = ""
        If CheckBoxHyoujiButton.Checked = True Then
            sHyoujiBtn = "1"
        Else
            sHyoujiBtn = "0"
        End If
        Dim sGaiji$ = ""
        If CheckBoxGaiji.Checked = True Then
            sGaiji = "1"
        Else
            sGaiji = "0"
        End If
        Dim sBOH1$ = ""
        If CheckBoxBOH1.Checked = True Then
            sBOH1 = "1"
        Else
            sBOH1 = "0"
        End If
        ' SelectedItem is Nothing when no item is selected, and ToString on it throws. Each of
        ' these three combo boxes must therefore have a selection before export. The item text
        ' goes into the record unchanged.
        Dim sSyoGengoFont$ = ComboBoxSyoGengoFont.SelectedItem.ToString
        Dim sUserAddFont$ = ComboBoxUserAddFont.SelectedItem.ToString
        Dim sUserDicFont$ = ComboBoxUserDicFont.SelectedItem.ToString
        Dim sUWF$ = UWF
        ' The label receives the entire record in one assignment. This method writes the settings
        ' to no other place.
        Form1.LabelParamWork.Text = ""
        ' The record has 103 fields in a fixed order, each followed by '/', so the text ends with
        ' a delimiter and splitting it gives 104 pieces, the last one empty. sCType, although
        ' built first, becomes field 25 after the geometry. CheckBoxFastCalc is written as 'True'
        ' or 'False' rather than '1' or '0'. ButtonGaijiFont.Tag must be non-null for its
        ' ToString.
        Form1.LabelParamWork.Text = sThruInn & delim _
                                  & sTuukaType & delim _
                                  & vName & delim _
                                  & uName & delim _
                                  & iCalcOrder & delim _
                                  & numStr & delim _
                                  & iNofigParam & delim _
                                  & sBs3 & delim _
                                  & rName & delim _
                                  & hName & delim _
                                  & kName & delim _
                                  & Kokug_Number_UD_Syosuu & delim _
                                  & iKanaSikiNum & delim _
                                  & iKanaHenkan & delim _
                                  & iHayashiCopy & delim _
                                  & iHineGumita & delim _
                                  & iGogan & delim _
                                  & iAnmon & delim _
                                  & iCyan & delim _
                                  & iNoBasedTsu & delim _
                                  & iHebrew & delim _
                                  & iBraille & delim _
                                  & TabControl1.SelectedIndex.ToString & delim _
                                  & ss & delim _
                                  & sCType & delim _
                                  & Kokug_Number_UD_Zeiritu & delim _
                                  & sCalcType & delim _
                                  & nName & delim _
                                  & ComboBoxMaxDecimal.SelectedIndex.ToString & delim _
                                  & Kokug_Kokugo_xMAYA & delim _
                                  & Kokug_Honka_xMAYA & delim _
                                  & Kokug_Jigen_xMAYA & delim _
                                  & Kokug_Kanji_xMAYA & delim _
                                  & Kokug_Kokrugo_Kateiki & delim _
                                  & Kokug_Honka_Kateiki & delim _
                                  & Kokug_Jigen_Kateiki & delim _
                                  & Kokug_Kanji_Kateiki & delim _
                                  & Kokug_Kokrugo_Kakusu & delim _
                                  & Kokug_Honka_Kakusu & delim _
                                  & Kokug_Jigen_Kakusu & delim _
                                  & Kokug_Kanji_Kakusu & delim _
                                  & Kokug_Kokrugo_Kiriage & delim _
                                  & Kokug_Honka_Kiriage & delim _
                                  & Kokug_Jigen_Kiriage & delim _
                                  & Kokug_Kanji_Kiriage & delim _
                                  & Kokug_JIS_Kubun & delim _
                                  & Kokug_Buppin_daibunrui & delim _
                                  & Kokug_KOJI_Kubun & delim _
                                  & Kokug_His_Daibunrui & delim _
                                  & Kokug_Ichibu_Yokuyou & delim _
                                  & sDecType & delim _
                                  & sForeColor & delim _
                                  & sBackColor & delim _
                                  & sForeBColor & delim _
                                  & sBackBColor & delim _
                                  & Kokug_dossou_xMAYA & delim _
                                  & Kokug_dossou_Kateiki & delim _
                                  & Kokug_dossou_Kakusu & delim _
                                  & Kokug_dossou_Kiriage & delim _
                                  & Kokug_dossou_jiten & delim _
                                  & Kokug_dossou_seqkey & delim _
                                  & Kokug_UD_nemui & delim _
                                  & Kokug_dossou_kotono & delim _
                                  & Kokug_Future_Save & delim _
                                  & iBrailleUnicode & delim _
                                  & iO_Kigo & delim _
                                  & iCarry & delim _
                                  & iSogdian & delim _
                                  & iLevantine & delim _
                                  & iEtruscan & delim _
                                  & iMaya & delim _
                                  & iRongoro & delim _
                                  & iMentorPageno & delim _
                                  & iBrahmi & delim _
                                  & iAramayic & delim _
                                  & iDravidians & delim _
                                  & CBXmk & delim _
                                  & sFonts & delim _
                                  & StayWin & delim _
                                  & ToolTipSetumei & delim _
                                  & Kakugoai & delim _
                                  & TenKeyTops & delim _
                                  & refH & delim _
                                  & sHyoujiBtn & delim _
                                  & sGaiji & delim _
                                  & sBOH1 & delim _
                                  & sSyoGengoFont & delim _
                                  & sUserAddFont & delim _
                                  & sUserDicFont & delim _
                                  & sUWF & delim _
                                  & ButtonGaijiFont.Tag.ToString & delim _
                                  & iEffect & delim _
                                  & iGlagol & delim _
                                  & iOrkhon & delim _
                                  & iKatapayadi & delim _
                                  & xWarangCiti & delim _
                                  & xPHaw & delim _
                                  & xMende & delim _
                                  & xEgyp1 & delim _
                                  & xEgyp2 & delim _
                                  & CheckBoxFastCalc.Checked.ToString & delim _
                                  & LastShowWho.ToString & delim _
                                  & LastCalcMode.ToString & delim
        ' The loop is bounded by this dialog's exKJD length, so Form1.exKJD must be at least that
        ' long. Copying element by element leaves Form1's own array object in place.
        For ii = 0 To exKJD.Length - 1
            Form1.exKJD(ii) = exKJD(ii)
        Next
    End Sub
End Class
