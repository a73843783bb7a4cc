' Handles mouse and click events of the Dialog2 settings form, relays its choices and flags to
' Form1, and builds font tooltips. Each MouseEnter handler first saves the hovered setting's
' display label colors and font into the shared ToolTipCLRB, ToolTipCLRF and ToolTipFont fields,
' then calls FontChangerToolTipMessage. It appends the label's current font name to the ToolTip2
' text and passes both tooltip texts to DialogToolTipShow, and the matching MouseLeave handlers
' call DialogToolTipHide. Paired radio button clicks go to Form1.NitakuRadioButtonS, and checkbox
' changes are copied into Form1 fields. The restart button asks for confirmation before exporting
' settings and setting Form1.ReStartSW.
#Region "Importsステートメント"
#End Region

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

#Region "変数の定義"
    '___________________________________________________________________________________
    '___________________________________________________________________________________
    '___________________________________________________________________________________
#End Region
#Region "イベント処理部"
    ''' <summary>
    ''' ToolTipの表示を行う。ToolTip2の時は色などの設定も行う
    ''' </summary>
    Private Sub rbCmplD_MouseEnter(sender As System.Object, e As System.EventArgs) Handles rbCmplD.MouseEnter
        ' LBn100 supplies the saved colors and font, and these three assignments happen before
        ' FontChangerToolTipMessage is called, so the shared fields already hold this label's
        ' values at that point.
        ToolTipCLRB = Me.LBn100.BackColor           'フォントの背景色を一旦保存する（この処理では使用されないが、後処理で使う）
        ToolTipCLRF = Me.LBn100.ForeColor           'フォントの前景色を一旦保存する（一時的に変更するため）
        ToolTipFont = Me.LBn100.Font                'フォントを一旦保存する（一時的に変更するため）

        Dim tmptt2 As String
        Dim w_txt As String
        Dim W_rb As System.Windows.Forms.RadioButton

        W_rb = sender

        w_txt = "１０進数のフォントは、ここを右クリックしても変更できます。" '2重メッセージの１つ目をセット
        tmptt2 = ToolTip2.GetToolTip(W_rb)              'ToolTip2にセットされているメッセージをGET 
        FontChangerToolTipMessage(w_txt, tmptt2)        '色などの設定を行い、2重にするメッセージをセット
        ' The button's ToolTip2 text is replaced with tmptt2 as it stands after the call, plus a
        ' line naming LBn100's current font, so the tooltip shows a font that was changed since
        ' the last hover.
        ToolTip2.SetToolTip(W_rb, tmptt2 + vbCrLf + "現在の設定フォント：" + Me.LBn100.Font.Name) '上の流れの最後

        ' Both tooltip texts are read back from the control after SetToolTip, so DialogToolTipShow
        ' receives the updated ToolTip2 text; the sender's Tag is passed as the third argument.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.Tag)
    End Sub
    ''' <summary>
    ''' Same sequence as the decimal handler, but the hexadecimal label LBn160 supplies the saved
    ''' colors, the font and the font name line.
    ''' </summary>
    Private Sub rbCmplH_MouseEnter(sender As System.Object, e As System.EventArgs) Handles rbCmplH.MouseEnter
        ToolTipCLRB = Me.LBn160.BackColor           'フォントの背景色を一旦保存する（この処理では使用されないが、後処理で使う）
        ToolTipCLRF = Me.LBn160.ForeColor           'フォントの前景色を一旦保存する（一時的に変更するため）
        ToolTipFont = Me.LBn160.Font                'フォントを一旦保存する（一時的に変更するため）

        Dim tmptt2 As String
        Dim w_txt As String
        Dim W_rb As System.Windows.Forms.RadioButton

        W_rb = sender

        w_txt = "１６進数のフォントは、ここを右クリックしても変更できます。" '2重メッセージの１つ目をセット
        tmptt2 = ToolTip2.GetToolTip(W_rb)              'ToolTip2にセットされているメッセージをGET 
        FontChangerToolTipMessage(w_txt, tmptt2)        '色などの設定を行い、2重にするメッセージをセット
        ToolTip2.SetToolTip(W_rb, tmptt2 + vbCrLf + "現在の設定フォント：" + Me.LBn160.Font.Name) '上の流れの最後

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.Tag)
    End Sub
    Private Sub rbRadixX_MouseEnter(sender As System.Object, e As System.EventArgs) Handles _
                                                                        rbRadix1.MouseEnter, _
                                                                        rbRadix2.MouseEnter, _
                                                                        rbRadix3.MouseEnter, _
                                                                        rbRadix4.MouseEnter, _
                                                                        rbRadix5.MouseEnter
        Dim w_ii As Integer
        Dim w_Labels() As Label
        Dim w_txt As String
        Dim tmptt2 As String
        Dim Tmpstr As String            '流用のため追加
        Dim W_rb As System.Windows.Forms.RadioButton
        W_rb = sender

        w_ii = 0
        ' Maps the sender to a zero-based index by comparing control names, and w_ii stays 0 if no
        ' name matches. For example, rbRadix3 gives w_ii = 2, so LBnN3 supplies the font and the
        ' message reads 基数法３.
        Select Case W_rb.Name                 '０ずつから始まる添字に対して、どのラジオボタンかを把握する
            Case rbRadix1.Name                  '基数法１
                w_ii = 0
            Case rbRadix2.Name                  '基数法２
                w_ii = 1
            Case rbRadix3.Name                  '基数法３
                w_ii = 2
            Case rbRadix4.Name                  '基数法４
                w_ii = 3
            Case rbRadix5.Name                  '基数法５
                w_ii = 4
        End Select
        ' The array order matches the radio index, so index i pairs rbRadix(i+1) with LBnN(i+1).
        w_Labels = {LBnN1, LBnN2, LBnN3, LBnN4, LBnN5}      'どのラジオボタンでも対応できるように添字により区別して格納すべき変数を確個とする
        ToolTipCLRB = w_Labels(w_ii).BackColor              'フォントの背景色を一旦保存する（この処理では使用されないが、後処理で使う）
        ToolTipCLRF = w_Labels(w_ii).ForeColor              'フォントの前景色を一旦保存する（一時的に変更するため）
        ToolTipFont = w_Labels(w_ii).Font                   'フォントを一旦保存する（一時的に変更するため）
        Tmpstr = CStr(w_ii + 1)                             'フォントの説明内で使用する（構造化プログラミングのためここで生成）

        ' StrConv with VbStrConv.Wide turns the half-width digit from CStr into a full-width digit
        ' to match the surrounding full-width text; w_ii = 0 gives "1" and then "１".
        w_txt = "基数法" + StrConv(Tmpstr, VbStrConv.Wide, 0) + "のフォントは、ここを右クリックしても変更できます。" '2重メッセージの１つ目をセット
        tmptt2 = ToolTip2.GetToolTip(W_rb)                     'ToolTip2にセットされているメッセージをGET 
        FontChangerToolTipMessage(w_txt, tmptt2)               '色などの設定を行い、2重にするメッセージをセット
        ToolTip2.SetToolTip(W_rb, tmptt2 + vbCrLf + "現在の設定フォント：" + w_Labels(w_ii).Font.Name) '上の流れの最後

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.Tag)
    End Sub
    Private Sub LBsmlRadixX_MouseEnter(sender As System.Object, e As System.EventArgs) Handles LBsmlRadix5.MouseEnter, LBsmlRadix4.MouseEnter, LBsmlRadix3.MouseEnter, LBsmlRadix2.MouseEnter, LBsmlRadix1.MouseEnter
        Dim w_ii As Integer
        Dim w_Labels() As Label
        Dim w_Labels1() As Label
        Dim w_txt As String
        Dim tmptt2 As String
        Dim Tmpstr As String            '流用のため追加
        Dim w_ToolTipTXT As String
        Dim W_lb As System.Windows.Forms.Label
        W_lb = sender

        w_ii = 0

        ' Finds the hovered small label's position in this array by name. The loop stops at the
        ' first match and leaves w_ii at 0 if none matches, and the same index then selects the
        ' LBnN and rbRadix entries.
        w_Labels1 = {LBsmlRadix1, LBsmlRadix2, LBsmlRadix3, LBsmlRadix4, LBsmlRadix5}
        For w_kk As Integer = 0 To w_Labels1.Length - 1
            If w_Labels1(w_kk).Name = W_lb.Name Then
                w_ii = w_kk
                Exit For
            End If
        Next
        w_Labels = {LBnN1, LBnN2, LBnN3, LBnN4, LBnN5}      'どのラジオボタンでも対応できるように添字により区別して格納すべき変数を確個とする

        ToolTipCLRB = w_Labels(w_ii).BackColor              'フォントの背景色を一旦保存する（この処理では使用されないが、後処理で使う）
        ToolTipCLRF = w_Labels(w_ii).ForeColor              'フォントの前景色を一旦保存する（一時的に変更するため）
        ToolTipFont = w_Labels(w_ii).Font                   'フォントを一旦保存する（一時的に変更するため）

        ' The tooltip text comes from the matching rbRadix button, so the small label reuses that
        ' radio button's ToolTip2 text instead of keeping its own.
        Dim w_Radios() As System.Windows.Forms.RadioButton
        w_Radios = {rbRadix1, rbRadix2, rbRadix3, rbRadix4, rbRadix5}

        Dim p_point As System.Drawing.Point
        ' Converts the label's client top-left corner to screen coordinates, then moves it right
        ' by the label width to give the point just right of the label; a label at screen (100,
        ' 200) with width 40 yields (140, 200).
        p_point = w_Labels1(w_ii).ClientRectangle.Location
        p_point = w_Labels1(w_ii).PointToScreen(p_point)
        p_point.X = p_point.X + w_Labels1(w_ii).Width

        Tmpstr = CStr(w_ii + 1)                             'フォントの説明内で使用する（構造化プログラミングのためここで生成）
        w_txt = "基数法" + StrConv(Tmpstr, VbStrConv.Wide, 0) + "のフォントは、ここを右クリックしても変更できます。" '2重メッセージの１つ目をセット
        tmptt2 = ToolTip2.GetToolTip(w_Radios(w_ii))                    'ToolTip2にセットされているメッセージをGET 
        FontChangerToolTipMessage(w_txt, tmptt2)                        '色などの設定を行い、2重にするメッセージをセット
        w_ToolTipTXT = tmptt2 + vbCrLf + "現在の設定フォント：" + w_Labels(w_ii).Font.Name '上の流れの最後

        ' The three states of CheckBoxSetteiToolTip decide where the text goes: Checked attaches
        ' it to the label as ToolTip2, Indeterminate clears the label's ToolTip2 and shows the
        ' text through DialogToolTip2ShowNumUpDn at p_point with the label height, and Unchecked
        ' only clears it.
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked                             '２重のもの全てを表示する場合ToolTip2へ設定する
                ToolTip2.SetToolTip(w_Labels1(w_ii), w_ToolTipTXT)
            Case CheckState.Indeterminate                   'Ｓはじめ計算後表示されるべきToolTipを２個重ねてToolTip2として表示する
                ToolTip2.SetToolTip(w_Labels1(w_ii), "")            'カーソルが描かれるべきあたりにToolTip2を表示するため、３重にする直前にはToolTip2は消しておく
                DialogToolTip2ShowNumUpDn(w_ToolTipTXT, p_point, w_Labels1(w_ii).Height)
            Case CheckState.Unchecked                                  'ToolTip2を表示しない場合
                ToolTip2.SetToolTip(w_Labels1(w_ii), "")
        End Select

        ' ToolTip2 is read from sender, which is the label, after the Select, so DialogToolTipShow
        ' gets the full text only in the Checked case and an empty string in the other two.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.Tag)
    End Sub
    '―――――――――――
    Private Sub rbCmplS_MouseLeave(sender As System.Object, e As System.EventArgs) Handles rbCmplH.MouseLeave, rbCmplB.MouseLeave, rbCmplD.MouseLeave, rbCmplO.MouseLeave
        ' Leaving any of the four complement buttons hides the tooltip shown by the enter
        ' handlers.
        DialogToolTipHide()
    End Sub
    Private Sub rbRadixX_MouseLeave(sender As System.Object, e As System.EventArgs) Handles _
                                                                        rbRadix1.MouseLeave, _
                                                                        rbRadix2.MouseLeave, _
                                                                        rbRadix3.MouseLeave, _
                                                                        rbRadix4.MouseLeave, _
                                                                        rbRadix5.MouseLeave, _
                                                                        LBsmlRadix1.MouseLeave, _
                                                                        LBsmlRadix2.MouseLeave, _
                                                                        LBsmlRadix3.MouseLeave, _
                                                                        LBsmlRadix4.MouseLeave, _
                                                                        LBsmlRadix5.MouseLeave
        ' This one handler hides the tooltip for both the radix radio buttons and their small
        ' labels, which covers both MouseEnter handlers above.
        DialogToolTipHide()
    End Sub
    '―――――――――――
    Private Sub TableLayoutPanelKihon_MouseEnter(sender As Object, e As System.EventArgs) Handles TableLayoutPanelKihon.MouseEnter
        ' Focus moves to Panel1 whenever the pointer enters the table layout panel, and the
        ' MouseMove handler below repeats this on every move.
        Panel1.Focus()
    End Sub
    Private Sub TableLayoutPanelKihon_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanelKihon.MouseMove
        Panel1.Focus()
    End Sub
    '―――――――――――
#Region "他人に呼ばれるイベント処理"
    Private Sub rbsS_Click(sender As System.Object, e As System.EventArgs) Handles RBs0.Click, RBs1.Click
        ' Each click handler passes its fixed pair of buttons rather than the sender, so
        ' Form1.NitakuRadioButtonS sees both buttons of the pair whichever one was clicked.
        Form1.NitakuRadioButtonS(RBs0, RBs1)
    End Sub
    Private Sub rbsRdixS_Click(sender As System.Object, e As System.EventArgs) Handles rbsRdix0.Click, rbsRdix1.Click
        Form1.NitakuRadioButtonS(rbsRdix0, rbsRdix1)
    End Sub
    Private Sub rbiRdixS_Click(sender As System.Object, e As System.EventArgs) Handles rbiRdix0.Click, rbiRdix1.Click
        Form1.NitakuRadioButtonS(rbiRdix0, rbiRdix1)
    End Sub
    Private Sub rbkRdixS_Click(sender As System.Object, e As System.EventArgs) Handles rbkRdix0.Click, rbkRdix1.Click
        Form1.NitakuRadioButtonS(rbkRdix0, rbkRdix1)
    End Sub
    Private Sub rbdpRdixS_Click(sender As System.Object, e As System.EventArgs) Handles rbdpRdixPOSITIVE.Click, rbdpRdixNEGATIVE.Click
        Form1.NitakuRadioButtonS(rbdpRdixPOSITIVE, rbdpRdixNEGATIVE)
    End Sub
    Private Sub rbhxCmplS_Click(sender As System.Object, e As System.EventArgs) Handles rbhxCmpl0.Click, rbhxCmpl1.Click
        Form1.NitakuRadioButtonS(rbhxCmpl0, rbhxCmpl1)
    End Sub
    Private Sub rbiCmplS_Click(sender As System.Object, e As System.EventArgs) Handles rbiCmpl0.Click, rbiCmpl1.Click
        Form1.NitakuRadioButtonS(rbiCmpl0, rbiCmpl1)
    End Sub
    Private Sub rbkCmplS_Click(sender As System.Object, e As System.EventArgs) Handles rbkCmpl0.Click, rbkCmpl1.Click
        Form1.NitakuRadioButtonS(rbkCmpl0, rbkCmpl1)
    End Sub
    Private Sub rbdpCmplS_Click(sender As System.Object, e As System.EventArgs) Handles rbdpCmplPOSITIVE.Click, rbdpCmplNEGATIVE.Click
        Form1.NitakuRadioButtonS(rbdpCmplPOSITIVE, rbdpCmplNEGATIVE)
    End Sub
#End Region
#Region "リセットボタン用処理"
    Private Sub CheckBoxPrior_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxPrior.CheckedChanged
        Dim WCB As System.Windows.Forms.CheckBox
        WCB = sender

        ' The checkbox state is copied into Form1.PRIOR on every change, so Form1 always holds the
        ' current value without reading this dialog.
        Form1.PRIOR = WCB.Checked
    End Sub
    Private Sub CheckBoxResetter_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxResetter.CheckedChanged
        Dim WCB As System.Windows.Forms.CheckBox
        WCB = sender

        Form1.RESETTER = WCB.Checked
    End Sub
    Private Sub ButtonRestart_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRestart.Click
        Dim msgbr As System.Windows.Forms.DialogResult

        ' Yes keeps recent changes and restarts, No restarts without them, and Cancel aborts;
        ' Button3 makes Cancel the default.
        msgbr = MessageBox.Show("再起動ボタンが押されました。" + vbCrLf + _
                             "ボタンを押すと当アプリを再起動できます。" + vbCrLf + vbCrLf + _
                             "はい　　　：直近の変更も有効にして再起動します。[リセット]向け" + vbCrLf + _
                             "いいえ　　：直近の変更は無効にして再起動します。" + vbCrLf + _
                             "キャンセル：再起動の処理をキャンセルします。", _
                                 "当アプリ再起動の確認", _
                                 MessageBoxButtons.YesNoCancel, _
                                 MessageBoxIcon.Exclamation, _
                                 MessageBoxDefaultButton.Button3)
        ' Repaints the dialog after the message box closes.
        Refresh()
        Select Case msgbr
            Case Windows.Forms.DialogResult.Yes
                ' When CheckBoxResetter is checked, a second OK/Cancel confirmation runs with
                ' Cancel (Button2) as the default; choosing Cancel returns before any export
                ' happens or any restart flag is set.
                If CheckBoxResetter.Checked Then        '２度とは戻れない設定をした場合の処理（２重に処理されてしまう）
                    Dim resultB As DialogResult         '２重に処理されてしまうのを、抑止する意味でＯＫを追加
                    resultB = MessageBox.Show("[リセット]にチェックが入った状態で再起動しようとしています。" + vbCrLf + vbCrLf + _
                                                        "このままＯＫを押すと、当アプリは一部の設定を除き" + vbCrLf + _
                                                        "インストール直後の状況に戻って再起動されます。" + vbCrLf + vbCrLf + _
                                                        "本当によろしいですか？", _
                                                        "当アプリ[リセット]の最終確認", _
                                                        MessageBoxButtons.OKCancel, _
                                                        MessageBoxIcon.Exclamation, _
                                                         MessageBoxDefaultButton.Button2)
                    If resultB = Windows.Forms.DialogResult.Cancel Then
                        MessageBox.Show("キャンセルボタンが押されました。" + vbCrLf + _
                                         "当アプリの[リセット]はキャンセルされました。", _
                                         "リセットのキャンセル", _
                                         MessageBoxButtons.OK, _
                                         MessageBoxIcon.Information)
                        Refresh()
                        Exit Sub                    '２重に処理されてしまう元を無効にしてあげる（戻る）
                    Else
                        ''２度とは戻れない設定をするライン
                        Refresh()
                    End If
                End If
                ' Runs only after Yes, and also after OK when resetting. Settings are exported,
                ' the user dictionary additions are saved and the user dictionary is restored, in
                ' that order, before Form1.ReStartSW is set and the dialog closes.
                SettingExport()         '設定内容をバックアップする（外部ファイル化）
                SaveUserADD()           'ユーザー辞書追加分を外部ファイル化する
                SaveUserDic()           'ユーザー辞書をＰＣのものに戻す
                ' LabelBG.Text is set to D2_OK and then to D2_Finish before Close.
                Form1.LabelBG.Text = "D2_OK"               '再起動を行った場合の事後処理に関する内容の式：ここは[リセット]内処理（ＯＫ）
                Form1.ReStartSW = True

                Form1.LabelBG.Text = "D2_Finish"               '再起動を行った場合の事後処理に関する内容の式：ここは[リセット]内処理（ＯＫ）
                Close()
            Case Windows.Forms.DialogResult.No          '直近の変更を有効にせず、そのまま再起動する
                ' The No path sets DialogResult to Cancel and Form1.ReStartSW to True without
                ' calling any of the export routines, so recent changes are not saved.
                DialogResult = Windows.Forms.DialogResult.Cancel
                Form1.ReStartSW = True 'で再度醒める
                Close()

                Form1.LabelBG.Text = "D2_Finish"               '再起動を行った場合の事後処理に関する内容の式：ここは[リセット]内処理（ＯＫ）
            Case Windows.Forms.DialogResult.Cancel
                MessageBox.Show("キャンセルボタンが押されました。" & vbCrLf + _
                                "再起動はキャンセルされました。", _
                                    "再起動のキャンセル", _
                                    MessageBoxButtons.OK, _
                                    MessageBoxIcon.Information)
                Refresh()
                Exit Sub
        End Select
    End Sub
    Private Sub Dialog2_MouseLeave(sender As Object, e As EventArgs) Handles MyBase.MouseLeave
        ' Moving the pointer off the dialog surface returns activation to Form1.
        Form1.Activate()
    End Sub
    Private Sub CheckBoxStayDisp_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxStayDisp.CheckedChanged
        ' Copies the stay-displayed choice into Form1.D2StayDisp on each change.
        Form1.D2StayDisp = CheckBoxStayDisp.Checked
    End Sub
#End Region
#End Region
#Region "各処理部"
    Private Sub TokuteiGaijiLabelFont()
        ' tempOK starts as True, and the method returns if it is still True after
        ' Settings.LoadFromXmlFile; only otherwise do the five labels switch to TokuteiGaijiFNM.
        Dim tempOK As Boolean = True
        Settings.LoadFromXmlFile(tempOK)
        If tempOK Then Exit Sub

        ' Each new Font keeps the label's existing size and style and changes only the family, to
        ' TokuteiGaijiFNM.
        LBegy.Font = New Font(TokuteiGaijiFNM, LBegy.Font.Size, LBegy.Font.Style)
        LBwct.Font = New Font(TokuteiGaijiFNM, LBwct.Font.Size, LBwct.Font.Style)
        LBphm.Font = New Font(TokuteiGaijiFNM, LBphm.Font.Size, LBphm.Font.Style)
        LBmnd.Font = New Font(TokuteiGaijiFNM, LBmnd.Font.Size, LBmnd.Font.Style)
        LBetr.Font = New Font(TokuteiGaijiFNM, LBetr.Font.Size, LBetr.Font.Style)
    End Sub
#End Region
End Class
 
