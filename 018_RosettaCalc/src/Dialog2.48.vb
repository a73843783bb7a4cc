' Settings-dialog handlers that map controls to help-document names, keep bulk and per-script
' check boxes in step with column 5 of DataGridView2, and jump from per-script buttons to their
' grid rows. They also reset or clear minus-sign settings, added strings, fonts and the user
' dictionary, each behind an OK/Cancel confirmation whose default button is the second one. The
' arrays CBa and BtA are parallel to DataGridView2: index J in either array is treated as row J of
' the grid. DataGridView3 shows the user dictionary through dtViewS1, the view over dtTblS1, so
' its row edits go through that table and view. The font combo setup reads installed fonts and
' restores the saved choice held in SGF.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports RosettaCalc.ClassNum

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the help-document base name for a control name, or "" when nothing matches. A
    ''' script's button and its labels share one document: LBgrI.Name and ButtonGreek.Name both give
    ''' "RosettaDoc403_Greek". The cases are Name values read at run time and compared as strings,
    ''' so the first case holding a matching name wins.
    ''' </summary>
    Private Function GetPdfName(ControlName As String) As String
        ' Stays empty when no Case matches, so callers receive "" for any control not listed.
        Dim Pn As String = ""
        Select Case ControlName
            Case ButtonKihonSettei.Name
                Pn = "RosettaDoc100_SettingBase"
            Case ButtonHyoujiKirikae.Name
                Pn = "RosettaDoc150_NumChange"
            Case ButtonSyoGengo.Name, ButtonSyoGengo1.Name, ButtonSyoGengo2.Name, ButtonSyoGengo3.Name, ButtonSyoGengo4.Name, LBx01.Name, LBx02.Name, LBx03.Name, LBx04.Name, LBx05.Name
                Pn = "RosettaDoc200_Digits"
            Case ButtonKanji.Name, ButtonKanji1.Name, ButtonKanji2.Name, ButtonKanji3.Name, LBk01.Name, LBk02.Name, LBk03.Name, LBk04.Name, LBk05.Name
                Pn = "RosettaDoc300_Sinosphere"
            Case ButtonRoman.Name, LBrom.Name
                Pn = "RosettaDoc401_Roman"
            Case ButtonAegean.Name, BTNaeg.Name, LBaeg.Name
                Pn = "RosettaDoc402_Aegean"
            Case ButtonGreek.Name, LBgrA.Name, LBgrI.Name
                Pn = "RosettaDoc403_Greek"
            Case ButtonCoptic.Name, LBcpt.Name
                Pn = "RosettaDoc404_Coptic"
            Case ButtonGothic.Name, LBgth.Name
                Pn = "RosettaDoc405_Gothic"
            Case ButtonGeorgian.Name, LBgrg.Name
                Pn = "RosettaDoc406_Georgian"
            Case ButtonArmenian.Name, LBarm.Name
                Pn = "RosettaDoc407_Armenian"
            Case ButtonCyrillic.Name, LBcyr.Name
                Pn = "RosettaDoc408_Cyrillic"
            Case ButtonGlagolitic.Name, LBgla.Name
                Pn = "RosettaDoc409_Glagolitic"
            Case ButtonGeez.Name, LBgez.Name
                Pn = "RosettaDoc410_Geez"
            Case ButtonHebrew.Name, LBheb.Name
                Pn = "RosettaDoc411_Hebrew"
            Case ButtonAbjad.Name, LBabj.Name
                Pn = "RosettaDoc412_Abjad"
            Case ButtonBraille.Name, LBbri.Name
                Pn = "RosettaDoc501_Braille"
            Case ButtonHieroglyphs.Name, LBhie.Name
                Pn = "RosettaDoc502_EgyHieroglyph"
            Case ButtonEgyptians.Name, LBegy.Name
                Pn = "RosettaDoc503_Egyptians"
            Case ButtonCopticEpact.Name, LBcpE.Name
                Pn = "RosettaDoc504_CopticEpact"
            Case ButtonRumi.Name, LBrum.Name
                Pn = "RosettaDoc505_Rumi"
            Case ButtonCuneiforms.Name, LBcun.Name
                Pn = "RosettaDoc506_Cuneiform"
            Case ButtonOldPercian.Name, LBopc.Name
                Pn = "RosettaDoc507_OldPercian"
            Case ButtonOldArabians.Name, LBoab.Name
                Pn = "RosettaDoc508_OldArabians"
            Case ButtonLevantines.Name, LBlev.Name
                Pn = "RosettaDoc509_Levantines"
            Case ButtonBrahmis.Name, LBbrh.Name
                Pn = "RosettaDoc510_Brahmis"
            Case ButtonAryabhata.Name, LBary.Name
                Pn = "RosettaDoc511_Aryabhata"
            Case ButtonKatapayadi.Name, LBkpd.Name
                Pn = "RosettaDoc512_Katapayadi"
            Case ButtonDravidians.Name, LBdra.Name
                Pn = "RosettaDoc513_Dravidians"
            Case ButtonWarangCiti.Name, LBwct.Name
                Pn = "RosettaDoc514_WarangCiti"
            Case ButtonPahawhHmong.Name, LBphm.Name
                Pn = "RosettaDoc515_PahawhHmong"
            Case ButtonCountingRodsNum.Name, LBcrd.Name
                Pn = "RosettaDoc516_CountingRods"
            Case ButtonMaya.Name, LBmay.Name
                Pn = "RosettaDoc517_Maya"
            Case ButtonEtruscans.Name, LBetr.Name
                Pn = "RosettaDoc518_Etruscans"
            Case ButtonMendeKikakui.Name, LBmnd.Name
                Pn = "RosettaDoc519_MendeKikakui"
            Case ButtonEnglish.Name, LBeg1.Name, LBeg2.Name
                Pn = "RosettaDoc520_English_Numeration"
            Case ButtonMarks.Name, BTNmrk.Name
                Pn = "RosettaDoc599_Mapping"
            Case ButtonRadix.Name, LBnN1.Name, LBnN2.Name, LBnN3.Name, LBnN4.Name, LBnN5.Name
                Pn = "RosettaDoc600_Radix"
            Case ButtonBinOctHex.Name, LBn020.Name, LBn080.Name, LBn100.Name, LBn160.Name
                Pn = "RosettaDoc650_RadixComp"
            Case ButtonADD.Name
                Pn = "RosettaDoc700_Additions"
            Case ButtonUserDic.Name
                Pn = "RosettaDoc750_UserDic"
        End Select
        Return Pn
    End Function

    ''' <summary>
    ''' Sets every element of CBx to the master box's state. Changing an element's Checked value can
    ''' raise that element's own CheckedChanged handler.
    ''' </summary>
    Private Sub CheckBoxAllCHANGE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAllCHANGE.CheckedChanged
        Dim J As Integer
        For J = 0 To CBx.Length - 1
            If CheckBoxAllCHANGE.Checked Then
                CBx(J).Checked = True
            Else
                CBx(J).Checked = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets each CBa box and column 5 of the matching row together, so the two stay equal. The loop
    ''' length comes from CBa, which relies on row J of DataGridView2 belonging to CBa(J).
    ''' </summary>
    Private Sub CheckBoxAllADD1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAllADD1.CheckedChanged
        Dim J As Integer
        For J = 0 To CBa.Length - 1
            If CheckBoxAllADD1.Checked Then
                CBa(J).Checked = True
                DataGridView2.Item(5, J).Value = True
            Else
                CBa(J).Checked = False
                DataGridView2.Item(5, J).Value = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same as CheckBoxAllADD1, but the loop is bounded by the grid's row count and the grid is
    ''' repainted afterwards so the changed check cells show at once.
    ''' </summary>
    Private Sub CheckBoxAllADD2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAllAdd2.CheckedChanged
        Dim J As Integer
        For J = 0 To DataGridView2.RowCount - 1
            If CheckBoxAllAdd2.Checked Then
                CBa(J).Checked = True
                DataGridView2.Item(5, J).Value = True
            Else
                CBa(J).Checked = False
                DataGridView2.Item(5, J).Value = False
            End If
        Next
        DataGridView2.Refresh()
    End Sub
    ''' <summary>
    ''' Runs when any per-script check box changes. It does not update only the sender's row; it
    ''' copies the whole CBa array into column 5, so the grid always mirrors every box.
    ''' </summary>
    Private Sub CBaS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CAaeg.CheckedChanged, CArom.CheckedChanged, CAk05.CheckedChanged, CAk04.CheckedChanged, CAk03.CheckedChanged, CAk02.CheckedChanged, CAk01.CheckedChanged, _
        CAx05.CheckedChanged, CAx04.CheckedChanged, CAx03.CheckedChanged, CAx02.CheckedChanged, CAx01.CheckedChanged, CAgrA.CheckedChanged, CAgrI.CheckedChanged, CAgrg.CheckedChanged, _
        CAgth.CheckedChanged, CAcpE.CheckedChanged, CAcpt.CheckedChanged, CAarm.CheckedChanged, CAcyr.CheckedChanged, CAgez.CheckedChanged, CAheb.CheckedChanged, CAabj.CheckedChanged, _
        CAetr.CheckedChanged, CAegy.CheckedChanged, CAcrd.CheckedChanged, CArum.CheckedChanged, CAbrh.CheckedChanged, CAary.CheckedChanged, CAmay.CheckedChanged, CAdra.CheckedChanged, _
        CAlev.CheckedChanged, CAmk3.CheckedChanged, CAmk2.CheckedChanged, CAmk1.CheckedChanged, CAmk0.CheckedChanged, CAcun.CheckedChanged, CAgla.CheckedChanged, CAhie.CheckedChanged, _
        CAbri.CheckedChanged, CAopc.CheckedChanged, CAoab.CheckedChanged, CAkpd.CheckedChanged, CAeg1.CheckedChanged, CAeg2.CheckedChanged, CAmnd.CheckedChanged, CAn080.CheckedChanged, _
        CAn100.CheckedChanged, CAn160.CheckedChanged, CAn020.CheckedChanged, CAnN1.CheckedChanged, CAnN2.CheckedChanged, CAnN3.CheckedChanged, CAnN4.CheckedChanged, CAnN5.CheckedChanged, _
        CAphm.CheckedChanged, CAwct.CheckedChanged
        ' Changes made while Initialized is False do not write into the grid.
        If Not Initialized Then Exit Sub
        Dim CB As CheckBox = sender
        Dim K As Integer
        For K = 0 To CBa.Length - 1
            DataGridView2.Item(5, K).Value = CBa(K).Checked
        Next
    End Sub

    ''' <summary>
    ''' Switches to tab index 6, then looks up the clicked button in BtA by Name. Its index J is
    ''' used as the DataGridView2 row: column 1 of that row becomes the current cell, and the row is
    ''' scrolled to the top. The loop has no Exit For, so the last matching name wins, and a button
    ''' not in BtA leaves the grid untouched.
    ''' </summary>
    Private Sub BtAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        BAaeg.Click, BArom.Click, BAk05.Click, BAk04.Click, BAk03.Click, BAk02.Click, BAk01.Click, BAx05.Click, BAx04.Click, BAx03.Click, BAx02.Click, BAx01.Click, BAgrA.Click, BAgrI.Click, BAgrg.Click, _
        BAgth.Click, BAcpE.Click, BAcpt.Click, BAarm.Click, BAcyr.Click, BAgez.Click, BAheb.Click, BAabj.Click, BAetr.Click, BAegy.Click, BAcrd.Click, BArum.Click, BAbrh.Click, BAary.Click, BAmay.Click, BAdra.Click, _
        BAlev.Click, BAmk3.Click, BAmk2.Click, BAmk1.Click, BAmk0.Click, BAcun.Click, BAgla.Click, BAhie.Click, BAbri.Click, BAopc.Click, BAoab.Click, BAkpd.Click, BAeg1.Click, BAeg2.Click, BAmnd.Click, BAn080.Click, _
        BAn100.Click, BAn160.Click, BAn020.Click, BAnN1.Click, BAnN2.Click, BAnN3.Click, BAnN4.Click, BAnN5.Click, BAphm.Click, BAwct.Click
        TabControl1.SelectedIndex = 6
        Dim B As Button = sender
        Dim J As Integer
        For J = 0 To BtA.Length - 1
            If BtA(J).Name = B.Name Then
                DataGridView2.CurrentCell = DataGridView2.Item(1, J)
                DataGridView2.FirstDisplayedScrollingRowIndex = J
            End If
        Next
    End Sub
    ''' <summary>
    ''' After OK, every row of DataGridView2 gets 0, 2 and 0 in columns 6, 7 and 8.
    ''' </summary>
    Private Sub ButtonMinusReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinusReset.Click
        Dim DR As DialogResult = MessageBox.Show("マイナス符号に関する設定をすべて初期化します。" & vbCrLf &
            "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            Dim J As Integer
            For J = 0 To DataGridView2.RowCount - 1
                DataGridView2.Item(6, J).Value = 0 : DataGridView2.Item(7, J).Value = 2 : DataGridView2.Item(8, J).Value = 0
            Next
            MessageBox.Show("符号の初期化が完了しました。", "初期化完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' These two refreshers run even when the user cancels, so dependent displays are
        ' re-evaluated in both cases.
        SyoGenGoChanged()
        CountingRodNumeralsChanged()
    End Sub

    ''' <summary>
    ''' After OK, writes "" into columns 1 to 4 of every row. The check column 5 and the minus-sign
    ''' columns 6 to 8 are kept.
    ''' </summary>
    Private Sub ButtonAddDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddDeleteAll.Click
        Dim DR As DialogResult = MessageBox.Show("設定済みの追加文字列をすべて消去します。" & vbCrLf &
            "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            Dim J, K As Integer
            For J = 0 To DataGridView2.RowCount - 1
                For K = 1 To 4
                    DataGridView2.Item(K, J).Value = ""
                Next
            Next
            MessageBox.Show("追加文字列の消去が完了しました。", "消去完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Empties the dictionary table, then calls AddNew on the view so one blank row remains, as the
    ''' prompt warns. That row is then made current and its cells are set to Nothing.
    ''' </summary>
    Private Sub ButtonDicDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDicDeleteAll.Click
        Dim DR As DialogResult = MessageBox.Show("ユーザー辞書の内容をすべて消去します。" & vbCrLf & vbCrLf &
            "消去すると、空白行が１行残るのみとなります。" & vbCrLf &
            "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            Dim DG As DataGridView = DataGridView3
            dtTblS1.Rows.Clear() : dtViewS1.AddNew()
            ' The scroll and the current cell go to the grid's last row. Cy below is taken from
            ' that current cell and names the row whose cells are blanked.
            DG.FirstDisplayedScrollingRowIndex = DG.Rows.Count - 1
            DG.CurrentCell = DG.Item(0, DG.Rows.Count - 1)
            Dim Cx As Integer = DG.CurrentCellAddress.X
            Dim Cy As Integer = DG.CurrentCellAddress.Y
            Dim I As Integer
            For I = 0 To DG.ColumnCount - 1
                DG.Item(I, Cy).Value = Nothing
            Next
            MessageBox.Show("ユーザー辞書の消去が完了しました。", "消去完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Delegates entirely to ClassAPP.JalraNix with no arguments and no confirmation.
    ''' </summary>
    Private Sub ButtonMiderixFntDL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMiderixFntDL.Click
        ClassAPP.JalraNix()
    End Sub
    ''' <summary>
    ''' Restores the recommended fonts from "UserFontsI.txt" through Form1, then applies Form1.FTx
    ''' to this dialog. Unlike the other reset handlers, this one also shows a message when the user
    ''' cancels.
    ''' </summary>
    Private Sub ButtonFontAllReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFontAllReset.Click
        Dim DR As DialogResult = MessageBox.Show("フォントの指定を、インストール直後と同じ" & vbCrLf &
            "「推奨フォント」の指定に戻すことができます。" & vbCrLf & vbCrLf &
            "今回および過去の変更はすべて無効となります。" & vbCrLf &
            "本当によろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            ' UDF is emptied before the file is read, just as ButtonDicInitialize_Click does
            ' before its read.
            UDF = ""
            ' ReadUserFont fills Form1's font data, and FontsSett then reads that data from
            ' Form1.FTx, so these two calls must stay in this order.
            Form1.ReadUserFont("UserFontsI.txt")
            FontsSett(Form1.FTx)
            Me.Refresh()
            MessageBox.Show("推奨フォントの指定が完了しました。" & vbCrLf &
                            "正しく設定されているかご確認ください。", "初期化完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("推奨フォントへの再設定はキャンセルされました。", "処理未了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Reloads the dictionary from "UserDicI.txt", the install-time copy named in the prompt, then
    ''' widens columns so that every cell shows in full.
    ''' </summary>
    Private Sub ButtonDicInitialize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDicInitialize.Click
        Dim DR As DialogResult = MessageBox.Show("ユーザー辞書を、インストール直後の状態に戻します。" & vbCrLf & vbCrLf &
            "今回および過去の変更はすべて無効となります。" & vbCrLf &
            "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            UDF = ""
            ReadUserDic("UserDicI.txt")
            DataGridView3.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            MessageBox.Show("ユーザー辞書の初期化が完了しました。", "初期化完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    ''' <summary>
    ''' Reloads "UserDic.txt", the state from when this dialog opened, so only the edits made during
    ''' this session are lost. UDF is not cleared here, unlike the install-time reset.
    ''' </summary>
    Private Sub ButtonDicRecovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDicRecovery.Click
        Dim DR As DialogResult = MessageBox.Show("ユーザー辞書を" & vbCrLf &
            "今回当初の設定画面が表示された時点に戻します。" & vbCrLf & vbCrLf &
            "今回これまでの変更はすべて無効となります。" & vbCrLf &
            "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            ReadUserDic("UserDic.txt")
            DataGridView3.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            MessageBox.Show("ユーザー辞書のリセットが完了しました。", "リセット完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' ReadUserADD restores the minus-sign and added-string settings. As in ButtonMinusReset_Click,
    ''' the two refreshers that follow run whether or not OK was chosen.
    ''' </summary>
    Private Sub ButtonAddRecovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddRecovery.Click
        Dim DR As DialogResult = MessageBox.Show("マイナス符号と追加文字列に関する設定を" & vbCrLf &
            "今回当初の設定画面が表示された時点に戻します。" & vbCrLf & vbCrLf &
            "今回これまでの変更はすべて無効となります。" & vbCrLf &
            "よろしいですか？", "操作確認", MessageBoxButtons.OKCancel, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            ReadUserADD()
            MessageBox.Show("マイナス符号と追加文字列のリセットが完了しました。", "リセット完了", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        SyoGenGoChanged()
        CountingRodNumeralsChanged()
    End Sub

    ''' <summary>
    ''' Appends a row through dtViewS1 rather than the grid. The grid's last row is then made
    ''' current and scrolled to, and each cell of the current row is set to Nothing so the new line
    ''' starts blank.
    ''' </summary>
    Private Sub ButtonUserDicLineAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUserDicLineAdd.Click
        Dim DG As DataGridView = DataGridView3
        dtViewS1.AddNew()
        DG.FirstDisplayedScrollingRowIndex = DG.Rows.Count - 1
        DG.CurrentCell = DG.Item(0, DG.Rows.Count - 1)
        Dim Cx As Integer = DG.CurrentCellAddress.X
        Dim Cy As Integer = DG.CurrentCellAddress.Y
        Dim I As Integer
        For I = 0 To DG.ColumnCount - 1
            DG.Item(I, Cy).Value = Nothing
        Next
        MessageBox.Show("末尾に空白を１行追加しました。", "RosettaCalc 行追加", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Removes the row holding the current cell after OK. The completion message is shown after the
    ''' check whether or not a row was removed.
    ''' </summary>
    Private Sub ButtonUserDicLineDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUserDicLineDelete.Click
        Dim DG As DataGridView = DataGridView3
        Dim DR As DialogResult = MessageBox.Show("現在カーソルのある行を、１行削除します。" & vbCrLf &
            "よろしいですか？", "RosettaCalc 行削除", MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If DR = Windows.Forms.DialogResult.OK Then
            Dim Cx As Integer = DG.CurrentCellAddress.X
            Dim Cy As Integer = DG.CurrentCellAddress.Y
            ' Cy is -1 when no cell is current. The new-row placeholder is skipped here, so only
            ' committed rows can be removed.
            If Cy >= 0 AndAlso Not DG.Rows(Cy).IsNewRow Then DG.Rows.RemoveAt(Cy)
            MessageBox.Show("指定の１行を削除しました。", "RosettaCalc 行削除", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("行削除はキャンセルされました。", "RosettaCalc 行削除", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub


    ''' <summary>
    ''' Fills ComboBoxSyoGengoFont with installed families that offer both Regular and Italic
    ''' styles, then selects the saved font SGF. DropDownList limits the user to names in that list.
    ''' </summary>
    Sub ComboBoxSyoGengoFont_Initialize()
        Me.ComboBoxSyoGengoFont.Items.Clear()
        ComboBoxSyoGengoFont.DropDownStyle = ComboBoxStyle.DropDownList
        Dim fonts As System.Drawing.Text.InstalledFontCollection = New System.Drawing.Text.InstalledFontCollection()
        Dim fontFamilies() As FontFamily = fonts.Families
        Dim FFL As FontFamily
        For Each FFL In fontFamilies
            ' A family missing either style is left out, so a saved font without Italic ends up
            ' with no selection.
            If (FFL.IsStyleAvailable(FontStyle.Regular) And FFL.IsStyleAvailable(FontStyle.Italic)) Then
                Me.ComboBoxSyoGengoFont.Items.Add(FFL.Name)
            End If
        Next
        ' The collection is disposed once the family names have been copied as strings into the
        ' combo box.
        fonts.Dispose()
        ' With no saved choice, DataGridView1's default cell font becomes the target. For example,
        ' a grid font named "Arial" sets SGF to "Arial" before the search.
        If SGF = "" Then SGF = DataGridView1.DefaultCellStyle.Font.Name.ToString
        Dim J As Integer
        ' Selects the first item whose text equals SGF. When none does, SelectedIndex keeps the -1
        ' it had after Items.Clear.
        For J = 0 To ComboBoxSyoGengoFont.Items.Count - 1
            If ComboBoxSyoGengoFont.Items(J).ToString = SGF Then
                ComboBoxSyoGengoFont.SelectedIndex = J : Exit For
            End If
        Next
    End Sub

End Class
