' Shows and hides the dialog's custom tooltips for the numeral-system controls, and opens the font
' chooser from several script buttons. Each MouseEnter handler first loads the shared ToolTipCLRB,
' ToolTipCLRF and ToolTipFont fields from a representative control. Some handlers then rebuild the
' ToolTip2 text with a font hint and the current font name. Every MouseEnter handler then passes
' the ToolTip1 text, the ToolTip2 text and the sender's Tag to DialogToolTipShow, and each
' MouseLeave handler calls DialogToolTipHide. The three SetToolTip helpers build combo-box texts
' from the selection, the control's name and its Tag. Presses without the left button on the
' Roman, Aegean, Coptic and Gothic buttons record the target in two label Tags, preselect its font
' in DialogFont and show that dialog at the cursor.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    '#########################################################################################################
    '
    '       Dialog2   1/2
    '               ToolTip関連 その他
    '
    '#########################################################################################################

    '#################################################
    ' 文字列処理インターフェイスのツールチップ表示
    '   Katapaya
    '#################################################
    Private Sub ComboKatapaya_SetToolTip(ByVal cbx As ComboBox)
        ' Builds the ToolTip2 text for a Katapaya combo box from its selected item plus a line
        ' naming the font in use. A selection is required, because SelectedItem is Nothing when
        ' none exists and ToString on it would throw.
        Dim seMsg As String
        Dim msgf As String

        seMsg = cbx.SelectedItem.ToString()

        ' The colours come from the combo box, but ToolTipFont is taken from LBkpd, so the font
        ' fields describe the label rather than the combo.
        ToolTipCLRB = cbx.BackColor
        ToolTipCLRF = cbx.ForeColor
        ToolTipFont = LBkpd.Font

        Dim usefnm As String

        ' usefnm starts as LBkpd's font name, and whatever FontCheckS_Katapaya leaves in it is
        ' what the final line reports as the current font.
        usefnm = ToolTipFont.Name
        FontCheckS_Katapaya(usefnm)
        msgf = cbx.SelectedItem.ToString()
        ' seMsg is passed as the second argument before it becomes the tooltip body, so the text
        ' shown is whatever FontChangerToolTipMessage leaves there. msgf carries the same
        ' selected-item text as the first argument.
        FontChangerToolTipMessage(msgf, seMsg)
        ' For body "X" and font "Y", the stored text is two lines: "X", then the current-font
        ' label followed by "Y".
        Me.ToolTip2.SetToolTip(cbx, seMsg & vbCrLf & "現在の設定フォント：" & usefnm)
    End Sub

    '#################################################
    ' 文字列処理インターフェイスのツールチップ表示
    '   Katapaya
    '#################################################
    Private Sub CBXkpS_SetToolTip(ByVal cbx As ComboBox)

        ' Fills both tooltips for a combo box: ToolTip1 gets the Tag text, and ToolTip2 gets the
        ' last character of the Name followed by the selection. Tag must not be Nothing and Name
        ' must have at least one character, or ToString or Substring throws.
        Dim selectIt As String
        Dim toolTipText1 As String, toolTipText2 As String

        selectIt = cbx.SelectedItem.ToString()
        ' Index 0 is shown bare and every other choice is bracketed, so a non-default choice
        ' stands out. For item "x" at index 2, selectIt becomes "[ x ]".
        If cbx.SelectedIndex <> 0 Then
            selectIt = "[ " & selectIt & " ]"
        End If

        ' The name's last character comes before the selection. For a Name ending in "2" with "[ x
        ' ]" selected, the text is "( 2 & ) [ x ]".
        toolTipText2 = "(" & _
                       " " & _
                       cbx.Name.Substring(cbx.Name.Length - 1, 1) & _
                       " & " & _
                       ")" & _
                       " " & _
                       selectIt

        toolTipText1 = cbx.Tag.ToString()

        ToolTipCLRB = cbx.BackColor
        ToolTipCLRF = cbx.ForeColor
        ' Both combo helpers take ToolTipFont from LBkt1, while the colours follow the combo box
        ' itself.
        ToolTipFont = LBkt1.Font

        ' Storing the texts here lets the MouseEnter path read them back later with GetToolTip.
        Me.ToolTip1.SetToolTip(cbx, toolTipText1)
        Me.ToolTip2.SetToolTip(cbx, toolTipText2)

    End Sub

    ''' <summary>
    ''' Works like CBXkpS_SetToolTip, but ToolTip2 puts the selection first and the name's last
    ''' character after the ampersand.
    ''' </summary>
    Private Sub CBXktS_SetToolTip(ByVal cbx As ComboBox)

        Dim selectIt As String
        Dim toolTipText1 As String, toolTipText2 As String

        selectIt = cbx.SelectedItem.ToString()
        If cbx.SelectedIndex <> 0 Then
            selectIt = "[ " & selectIt & " ]"
        End If

        ' With "[ x ]" selected and a Name ending in "2", the text is "[ x ] ( & 2 )", the mirror
        ' of the other helper's form.
        toolTipText2 = selectIt & _
                       " " & _
                       "(" & _
                       " & " & _
                       cbx.Name.Substring(cbx.Name.Length - 1, 1) & _
                       " )"


        toolTipText1 = cbx.Tag.ToString()

        ToolTipCLRB = cbx.BackColor
        ToolTipCLRF = cbx.ForeColor
        ToolTipFont = LBkt1.Font

        Me.ToolTip1.SetToolTip(cbx, toolTipText1)
        Me.ToolTip2.SetToolTip(cbx, toolTipText2)

    End Sub

    '#################################################
    ' ラジオボタンのツールチップ非表示
    '#################################################
    Private Sub RBkpS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles RBkp00.MouseLeave, RBkp01.MouseLeave, RBkp02.MouseLeave, RBkp03.MouseLeave, _
                                      RBkp0a.MouseLeave, RBkp0b.MouseLeave, RBkp0c.MouseLeave, RBkp0d.MouseLeave, _
                                      RBkp0e.MouseLeave, RBkp0f.MouseLeave, RBkp0g.MouseLeave, RBkp0h.MouseLeave, _
                                      RBkp0i.MouseLeave, RBkp0j.MouseLeave, RBkp0k.MouseLeave, RBkp0l.MouseLeave, _
                                      RBkp0m.MouseLeave, RBkp0n.MouseLeave, RBkp0o.MouseLeave, RBkp0p.MouseLeave, _
                                      RBkp0q.MouseLeave, RBkp0r.MouseLeave, RBkp0s.MouseLeave, RBkp0t.MouseLeave, _
                                      RBkp10.MouseLeave, RBkp11.MouseLeave, RBkp12.MouseLeave, RBkp13.MouseLeave, _
                                      RBkp20.MouseLeave, RBkp21.MouseLeave, RBkp22.MouseLeave, RBkp23.MouseLeave, _
                                      RBkp30.MouseLeave, RBkp31.MouseLeave, RBkp32.MouseLeave, RBkp33.MouseLeave, _
                                      RBkp40.MouseLeave, RBkp41.MouseLeave, RBkp42.MouseLeave, RBkp43.MouseLeave, _
                                      RBkp50.MouseLeave, RBkp51.MouseLeave, RBkp52.MouseLeave, RBkp53.MouseLeave, _
                                      RBkp60.MouseLeave, RBkp61.MouseLeave, RBkp62.MouseLeave, RBkp63.MouseLeave, _
                                      RBkp70.MouseLeave, RBkp71.MouseLeave, RBkp72.MouseLeave, RBkp73.MouseLeave, _
                                      RBkp80.MouseLeave, RBkp81.MouseLeave, RBkp82.MouseLeave, RBkp83.MouseLeave, _
                                      RBkp90.MouseLeave, RBkp91.MouseLeave, RBkp92.MouseLeave, RBkp93.MouseLeave


        ' All RBkp radio buttons share this handler, so leaving any of them hides the tooltip the
        ' same way.
        DialogToolTipHide()


    End Sub

    '#################################################
    ' ラジオボタンのツールチップ表示
    '#################################################
    Private Sub RBkpS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles RBkp00.MouseEnter, RBkp01.MouseEnter, RBkp02.MouseEnter, RBkp03.MouseEnter, _
                                      RBkp0a.MouseEnter, RBkp0b.MouseEnter, RBkp0c.MouseEnter, RBkp0d.MouseEnter, _
                                      RBkp0e.MouseEnter, RBkp0f.MouseEnter, RBkp0g.MouseEnter, RBkp0h.MouseEnter, _
                                      RBkp0i.MouseEnter, RBkp0j.MouseEnter, RBkp0k.MouseEnter, RBkp0l.MouseEnter, _
                                      RBkp0m.MouseEnter, RBkp0n.MouseEnter, RBkp0o.MouseEnter, RBkp0p.MouseEnter, _
                                      RBkp0q.MouseEnter, RBkp0r.MouseEnter, RBkp0s.MouseEnter, RBkp0t.MouseEnter, _
                                      RBkp10.MouseEnter, RBkp11.MouseEnter, RBkp12.MouseEnter, RBkp13.MouseEnter, _
                                      RBkp20.MouseEnter, RBkp21.MouseEnter, RBkp22.MouseEnter, RBkp23.MouseEnter, _
                                      RBkp30.MouseEnter, RBkp31.MouseEnter, RBkp32.MouseEnter, RBkp33.MouseEnter, _
                                      RBkp40.MouseEnter, RBkp41.MouseEnter, RBkp42.MouseEnter, RBkp43.MouseEnter, _
                                      RBkp50.MouseEnter, RBkp51.MouseEnter, RBkp52.MouseEnter, RBkp53.MouseEnter, _
                                      RBkp60.MouseEnter, RBkp61.MouseEnter, RBkp62.MouseEnter, RBkp63.MouseEnter, _
                                      RBkp70.MouseEnter, RBkp71.MouseEnter, RBkp72.MouseEnter, RBkp73.MouseEnter, _
                                      RBkp80.MouseEnter, RBkp81.MouseEnter, RBkp82.MouseEnter, RBkp83.MouseEnter, _
                                      RBkp90.MouseEnter, RBkp91.MouseEnter, RBkp92.MouseEnter, RBkp93.MouseEnter

        ' The DirectCast holds because every source listed in Handles is an RBkp radio button.
        ' Wiring a control of another type to this handler would raise InvalidCastException.
        Dim rbd As RadioButton = DirectCast(sender, RadioButton)

        ' These shared fields are set before DialogToolTipShow is called, each time from the
        ' button now under the mouse.
        ToolTipCLRB = rbd.BackColor
        ToolTipCLRF = rbd.ForeColor
        ToolTipFont = rbd.Font

        ' The button's caption becomes its ToolTip1 text on every entry, so a caption changed at
        ' run time is picked up the next time the mouse enters.
        Me.ToolTip1.SetToolTip(rbd, rbd.Text)

        ' sender.tag is late-bound member access on Object, which compiles only with Option Strict
        ' Off. The Tag is handed to DialogToolTipShow as it is.
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '   ドラヴィダ数字       23  
    '#################################################
    Private Sub LabelDravidianS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBdra.MouseLeave, CBdra.MouseLeave, _
                                      LabelDravidians1.MouseLeave, LabelDravidians2.MouseLeave
        ' LBdra, CBdra and both extra labels share this one hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '   ドラヴィダ数字
    '
    '#################################################
    Private Sub LabelDravidianS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBdra.MouseEnter, CBdra.MouseEnter, _
                                      LabelDravidians1.MouseEnter, LabelDravidians2.MouseEnter
        ' All four senders use LBdra's colours and font, so the tooltip is styled the same
        ' wherever the mouse enters.
        Dim msg As String
        ToolTipCLRB = LBdra.BackColor
        ToolTipCLRF = LBdra.ForeColor
        ToolTipFont = LBdra.Font

        ' Only Labels take either branch. A sender of another type goes straight to
        ' DialogToolTipShow with whatever texts are already stored.
        If TypeOf sender Is Label Then
            Dim lb As Label = DirectCast(sender, Label)
            If lb.Name = LBdra.Name Then
                ' Entering LBdra itself only moves focus to Panel1 and leaves its tooltip text as
                ' stored.
                Me.Panel1.Focus()
            Else
                msg = "ドラヴィダ系数字のフォントは、ここを右クリックしても変更できます。"
                ' The stored ToolTip2 text is the input to FontChangerToolTipMessage, together
                ' with a hint that the font can also be changed by right-clicking here. The
                ' result, plus the current-font line, is stored back before the show call reads
                ' it.
                Dim tipMsg As String = Me.ToolTip2.GetToolTip(lb)
                FontChangerToolTipMessage(msg, tipMsg)
                ' The font name reported is LBdra's, not the hovered label's own font.
                Me.ToolTip2.SetToolTip(lb, tipMsg & vbCrLf & "現在の設定フォント：" & LBdra.Font.Name)
            End If
        End If
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '   ワランシティ数字      
    '#################################################
    Private Sub LabelWarangCitiS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBwct.MouseLeave, CBwct.MouseLeave

        ' LBwct and CBwct share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '   ワランシティ数字
    '#################################################
    Private Sub LabelWarangCitiS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBwct.MouseEnter, CBwct.MouseEnter
        ' No font hint is built here, so the stored texts are shown as they are, with LBwct's
        ' colours and font.
        ToolTipCLRB = LBwct.BackColor
        ToolTipCLRF = LBwct.ForeColor
        ToolTipFont = LBwct.Font
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '   Pahawh Hmong       
    '#################################################
    Private Sub LabelPahawhHmongS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBphm.MouseLeave, CBphm.MouseLeave

        ' LBphm and CBphm share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '   Pahawh Hmong
    '#################################################
    Private Sub LabelPahawhHmongS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBphm.MouseEnter, CBphm.MouseEnter
        ' Same as the Warang Citi handler: LBphm's colours and font, the stored texts, and no
        ' Label check.
        ToolTipCLRB = LBphm.BackColor
        ToolTipCLRF = LBphm.ForeColor
        ToolTipFont = LBphm.Font
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub


    '#################################################
    ' ラベルのツールチップ非表示
    '   Mende Kikakui      
    '#################################################
    Private Sub LabelMendeKikakuiS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBmnd.MouseLeave, CBmnd.MouseLeave

        ' LBmnd and CBmnd share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '   Mende Kikakui
    '#################################################
    Private Sub LabelMendeKikakuiS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBmnd.MouseEnter, CBmnd.MouseEnter
        ' LBmnd supplies the colours and font, and the stored texts are shown unchanged.
        ToolTipCLRB = LBmnd.BackColor
        ToolTipCLRF = LBmnd.ForeColor
        ToolTipFont = LBmnd.Font

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub


    '#################################################
    ' ラベルのツールチップ非表示
    '  算木数字      
    '#################################################
    Private Sub LabelCountingRodsNumS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBcrd.MouseLeave, CBcrd.MouseLeave, LabelCountingRodsNum1.MouseLeave

        ' LBcrd, CBcrd and LabelCountingRodsNum1 share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '  算木数字
    '#################################################
    Private Sub LabelCountingRodsNumS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBcrd.MouseEnter, CBcrd.MouseEnter, LabelCountingRodsNum1.MouseEnter
        ' Follows the Dravidian pattern, with LBcrd as both the style source and the label that
        ' only moves focus.
        Dim msg As String

        ToolTipCLRB = LBcrd.BackColor
        ToolTipCLRF = LBcrd.ForeColor
        ToolTipFont = LBcrd.Font

        If TypeOf sender Is Label Then
            Dim lb As Label = DirectCast(sender, Label)
            If lb.Name = LBcrd.Name Then
                Me.Panel1.Focus()
            Else
                msg = "算木数字のフォントは、ここを右クリックしても変更できます。"
                Dim tipMsg As String = Me.ToolTip2.GetToolTip(lb)
                FontChangerToolTipMessage(msg, tipMsg)
                ' The current-font line reports LBcrd's font name, whichever counting-rods label
                ' is hovered.
                Me.ToolTip2.SetToolTip(lb, tipMsg & vbCrLf & "現在の設定フォント：" & LBcrd.Font.Name)
            End If
        End If

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '   マヤ数字
    '#################################################
    Private Sub LabelMayaS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LabelMaya1.MouseLeave, LBmay.MouseLeave, CBmay.MouseLeave, _
                                      LabelMaya2.MouseLeave

        ' Both Maya labels, LBmay and CBmay share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '   マヤ数字
    '
    '#################################################
    Private Sub LabelMayaS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LabelMaya1.MouseEnter, LBmay.MouseEnter, CBmay.MouseEnter, _
                                      LabelMaya2.MouseEnter
        ' Unlike the other label handlers, this one also rewrites the sender's Tag on every entry.
        ' It also checks the font in one of three ways, chosen by which RBmay option is set.
        Dim msg As String
        Dim usefnm As String

        ToolTipCLRB = LBmay.BackColor
        ToolTipCLRF = LBmay.ForeColor
        ToolTipFont = LBmay.Font

        ' sflg is the Text of the first checked RBma button, or empty when none is checked.
        ' MayaFnm maps it to fnm, which is used both for the font check and for the new Tag.
        Dim sflg As String = ""
        For i = 0 To RBma.Length - 1
            If RBma(i).Checked Then
                sflg = RBma(i).Text
                Exit For
            End If
        Next
        ' usefnm starts as LBmay's font name. Whichever FontCheck call runs below receives it
        ' before it is reported as the current font.
        usefnm = LBmay.Font.Name
        Dim fnm As String = MayaFnm(sflg)

        If TypeOf sender Is Label Then
            Dim lb As Label = DirectCast(sender, Label)
            If lb.Name = LBmay.Name Then
                Me.Panel1.Focus()
            Else
                ' RBmay6 is tested first, then RBmay4 or RBmay5. Only when none of the three is
                ' checked is usefnm compared against fnm through FontCheckS.
                If RBmay6.Checked Then
                    FontCheckAvailable(usefnm)
                ElseIf (RBmay4.Checked = True) Or (RBmay5.Checked = True) Then
                    FontCheckG(usefnm)
                Else
                    FontCheckS(usefnm, fnm)
                End If

                msg = "マヤ数字のフォントは、ここを右クリックしても変更できます。"
                Dim tipMsg As String = Me.ToolTip2.GetToolTip(lb)
                FontChangerToolTipMessage(msg, tipMsg)
                Me.ToolTip2.SetToolTip(lb, tipMsg & vbCrLf & "現在の設定フォント：" & usefnm)
            End If
        End If

        ' TT1Bound must run before TT1BoundL and TT1BoundR are read, and TT1Clear runs only after
        ' both have been copied into the Tag.
        TT1Bound(25)
        ' The Tag becomes the font name and the two bounds joined by commas: fnm "F" with bounds 3
        ' and 7 gives "F,3,7". This happens for every sender, Label or not, and replaces any
        ' earlier Tag.
        sender.tag = fnm & "," & TT1BoundL.ToString & "," & TT1BoundR.ToString
        TT1Clear()

        ' The Tag written just above is the value DialogToolTipShow receives.
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '   エトルリア系数字       23  
    '#################################################
    Private Sub LabelEtruscanS_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBetr.MouseLeave, CBetr.MouseLeave, LabelEtruscans.MouseLeave

        ' LBetr, CBetr and LabelEtruscans share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '   エトルリア系数字
    '
    '#################################################
    Private Sub LabelEtruscanS_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBetr.MouseEnter, CBetr.MouseEnter, LabelEtruscans.MouseEnter

        ' Chooses the font check from the RBet options. Any of RBet01, RBet11 or RBet21 uses
        ' FontCheckG; otherwise FontCheckS compares usefnm against Setfnm.
        Dim msg As String
        Dim usefnm As String
        Dim Setfnm As String

        ToolTipCLRB = LBetr.BackColor
        ToolTipCLRF = LBetr.ForeColor
        ToolTipFont = LBetr.Font

        ' usefnm is LBetr's font name, because ToolTipFont was just taken from LBetr.
        usefnm = ToolTipFont.Name
        ' Setfnm defaults to Quivira, so any path the Select Case below does not assign keeps that
        ' value.
        Setfnm = "Quivira"

        If TypeOf sender Is Label Then
            Dim lb As Label = DirectCast(sender, Label)
            If lb.Name = LBetr.Name Then
                Me.Panel1.Focus()
            Else
                If (RBet01.Checked = True) Or (RBet11.Checked = True) Or (RBet21.Checked = True) Then
                    '面を指定した場合
                    FontCheckG(usefnm)
                Else
                    ' Select Case True runs the first Case whose option is checked. RBet00 gives
                    ' Quivira and RBet10 gives Unifont Upper; RBet20, or no match, leaves the
                    ' default.
                    Select Case True
                        Case RBet00.Checked
                            Setfnm = "Quivira"
                        Case RBet10.Checked
                            Setfnm = "Unifont Upper"
                        Case RBet20.Checked
                    End Select
                    FontCheckS(usefnm, Setfnm)
                End If

                msg = "エトルリア系数字のフォントは、ここを右クリックしても変更できます。"
                Dim tipMsg As String = Me.ToolTip2.GetToolTip(lb)
                FontChangerToolTipMessage(msg, tipMsg)
                ' The current-font line reports usefnm as the FontCheck call left it.
                Me.ToolTip2.SetToolTip(lb, tipMsg & vbCrLf & "現在の設定フォント：" & usefnm)
            End If
        End If

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub


    '#################################################
    ' コンボボックスのツールチップ非表示
    '#################################################
    Private Sub ComboEnglish1S_MouseLeave(sender As Object, e As EventArgs) _
                              Handles ComboEnglish1a.MouseLeave, ComboEnglish1b.MouseLeave, ComboEnglish1c.MouseLeave

        LabelEnglish1.Select()
        ' Runs after LabelEnglish1.Select, which pairs with the cb.Select done on entry.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' コンボボックスのツールチップ非表示
    '#################################################
    Private Sub ComboEnglish2S_MouseLeave(sender As Object, e As EventArgs) _
                              Handles ComboEnglish2a.MouseLeave, ComboEnglish2b.MouseLeave, ComboEnglish2c.MouseLeave

        LabelEnglish2.Select()
        ' Runs after LabelEnglish2.Select, mirroring the English-1 leave handler.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' コンボボックスのツールチップ表示
    '#################################################
    Private Sub ComboEnglish1S_MouseEnter(sender As Object, e As EventArgs) _
                              Handles ComboEnglish1a.MouseEnter, ComboEnglish1b.MouseEnter, ComboEnglish1c.MouseEnter
        ' Sets ToolTip2 to the combo box's selected-item text and gives the combo box focus. The
        ' colour and font fields are not set here, so they keep whatever the last handler stored.
        ' A selection is required, because SelectedItem.ToString fails when SelectedItem is
        ' Nothing.
        Dim cb As ComboBox = DirectCast(sender, ComboBox)
        Dim msg As String = cb.SelectedItem.ToString()

        Me.ToolTip2.SetToolTip(cb, msg)

        cb.Select()
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    '#################################################
    ' コンボボックスのツールチップ表示
    '#################################################
    Private Sub ComboEnglish2S_MouseEnter(sender As Object, e As EventArgs) _
                              Handles ComboEnglish2a.MouseEnter, ComboEnglish2b.MouseEnter, ComboEnglish2c.MouseEnter

        ' Same as the English-1 combo handler, for the three English-2 combo boxes.
        Dim cb As ComboBox = DirectCast(sender, ComboBox)
        Dim msg As String = cb.SelectedItem.ToString()

        Me.ToolTip2.SetToolTip(cb, msg)

        cb.Select()
        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '  英語１         
    '#################################################
    Private Sub Labeleg1_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBeg1.MouseLeave, CBeg1.MouseLeave, LabelEnglish1.MouseLeave

        ' LBeg1, CBeg1 and LabelEnglish1 share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '  英語１
    '#################################################
    Private Sub Labeleg1_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBeg1.MouseEnter, CBeg1.MouseEnter, LabelEnglish1.MouseEnter
        ' Follows the Dravidian pattern, with LBeg1 as the style source and the focus-only label.
        Dim msg As String

        ToolTipCLRB = LBeg1.BackColor
        ToolTipCLRF = LBeg1.ForeColor
        ToolTipFont = LBeg1.Font

        If TypeOf sender Is Label Then
            Dim lb As Label = DirectCast(sender, Label)
            If lb.Name = LBeg1.Name Then
                Me.Panel1.Focus()
            Else
                msg = "英語１のフォントは、ここを右クリックしても変更できます。"
                Dim tipMsg As String = Me.ToolTip2.GetToolTip(lb)
                FontChangerToolTipMessage(msg, tipMsg)
                ' The font reported is LBeg1's, for every English-1 label.
                Me.ToolTip2.SetToolTip(lb, tipMsg & vbCrLf & "現在の設定フォント：" & LBeg1.Font.Name)
            End If
        End If

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    '#################################################
    ' ラベルのツールチップ非表示
    '  英語２        
    '#################################################
    Private Sub Labeleg2_MouseLeave(sender As Object, e As EventArgs) _
                              Handles LBeg2.MouseLeave, CBeg2.MouseLeave, LabelEnglish2.MouseLeave

        ' LBeg2, CBeg2 and LabelEnglish2 share this hide path.
        DialogToolTipHide()
    End Sub

    '#################################################
    ' ラベルのツールチップ表示
    '  英語２
    '#################################################
    Private Sub Labeleg2_MouseEnter(sender As Object, e As EventArgs) _
                              Handles LBeg2.MouseEnter, CBeg2.MouseEnter, LabelEnglish2.MouseEnter
        ' Follows the Dravidian pattern, with LBeg2 as the style source and the focus-only label.
        Dim msg As String

        ToolTipCLRB = LBeg2.BackColor
        ToolTipCLRF = LBeg2.ForeColor
        ToolTipFont = LBeg2.Font

        If TypeOf sender Is Label Then
            Dim lb As Label = DirectCast(sender, Label)
            If lb.Name = LBeg2.Name Then
                Me.Panel1.Focus()
            Else
                msg = "英語２のフォントは、ここを右クリックしても変更できます。"
                Dim tipMsg As String = Me.ToolTip2.GetToolTip(lb)
                FontChangerToolTipMessage(msg, tipMsg)
                ' The font reported is LBeg2's, for every English-2 label.
                Me.ToolTip2.SetToolTip(lb, tipMsg & vbCrLf & "現在の設定フォント：" & LBeg2.Font.Name)
            End If
        End If

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    'ローマ数字ボタンのツールチップ非表示
    '#################################################
    Private Sub ButtonRoman_MouseLeave(sender As Object, e As EventArgs) _
                                        Handles ButtonRoman.MouseLeave

        ' Any MouseDown also hides the tooltip, independently of this leave path.
        DialogToolTipHide()
    End Sub

    'ローマ数字ボタンのツールチップ表示
    '#################################################
    Private Sub ButtonRoman_MouseEnter(sender As Object, e As EventArgs) _
                                        Handles ButtonRoman.MouseEnter
        ' The colours come from the button, but ToolTipFont and the reported font name come from
        ' LBrom, so the hint describes the Roman numeral label's font.
        Dim b As Button = DirectCast(sender, Button)
        Dim msg As String

        ToolTipCLRB = b.BackColor
        ToolTipCLRF = b.ForeColor
        ToolTipFont = LBrom.Font

        msg = "ローマ数字のフォントは、ここを右クリックしても変更できます。"
        Dim tipMsg As String = Me.ToolTip2.GetToolTip(b)
        ' As in the label handlers, the stored ToolTip2 text is the input to
        ' FontChangerToolTipMessage, and the result plus the font line is stored back before
        ' display.
        FontChangerToolTipMessage(msg, tipMsg)
        Me.ToolTip2.SetToolTip(b, tipMsg & vbCrLf & "現在の設定フォント：" & LBrom.Font.Name)

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    'ローマ数字ボタンのマウスボタン入力
    '#################################################
    Private Sub ButtonRoman_MouseDown(sender As Object, e As MouseEventArgs) _
                                        Handles ButtonRoman.MouseDown

        ' The tooltip is hidden on any press. When the left button is down, nothing else happens.
        Dim b As Button = DirectCast(sender, Button)
        DialogToolTipHide()

        ' Tests the live Control.MouseButtons state, not e.Button. If the left button is held
        ' while another button is pressed, the empty branch runs and no dialog opens.
        If (System.Windows.Forms.Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then

        Else
            ' Records BFrom's name as the edit target, and LBrom's current font, in the Tags of
            ' two labels before DialogFont is shown.
            LabelTagFontIndex.Tag = BFrom.Name
            LabelTagFontName.Tag = LBrom.Font.Name

            ' DialogFont's panel takes LBrom's background colour.
            DialogFont.TableLayoutPanel1.BackColor = LBrom.BackColor

            ' Selects the entry equal to LBrom's font name. With duplicates the last match wins,
            ' and with no match the selection is left as it was. The comparison between Object and
            ' String is late-bound.
            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBrom.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next

            ' Places DialogFont 20 pixels up and left of the cursor: a cursor at (500, 300) puts
            ' the dialog's corner at (480, 280).
            Dim msp As System.Drawing.Point = Control.MousePosition
            msp.X = msp.X - 20
            msp.Y = msp.Y - 20

            DialogFont.Location = msp
            ' Setting Visible and then calling Activate shows DialogFont modelessly and brings it
            ' forward with focus, so this handler returns at once.
            DialogFont.Visible = True
            DialogFont.Activate()

        End If

    End Sub


    'エーゲ数字ボタンのツールチップ非表示
    '#################################################
    Private Sub ButtonAegean_MouseLeave(sender As Object, e As EventArgs) _
                                        Handles ButtonAegean.MouseLeave

        ' ButtonAegean's hide path.
        DialogToolTipHide()
    End Sub

    'エーゲ数字ボタンのツールチップ表示
    '#################################################
    Private Sub ButtonAegean_MouseEnter(sender As Object, e As EventArgs) _
                                        Handles ButtonAegean.MouseEnter
        ' Same as the Roman button, with LBaeg supplying the font and the reported name.
        Dim b As Button = DirectCast(sender, Button)
        Dim msg As String

        ToolTipCLRB = b.BackColor
        ToolTipCLRF = b.ForeColor
        ToolTipFont = LBaeg.Font

        msg = "エーゲ数字のフォントは、ここを右クリックしても変更できます。"
        Dim tipMsg As String = Me.ToolTip2.GetToolTip(b)
        FontChangerToolTipMessage(msg, tipMsg)
        Me.ToolTip2.SetToolTip(b, tipMsg & vbCrLf & "現在の設定フォント：" & LBaeg.Font.Name)

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    'エーゲ数字のボタンのマウスボタン入力
    '#################################################
    Private Sub ButtonAegean_MouseDown(sender As Object, e As MouseEventArgs) _
                                        Handles ButtonAegean.MouseDown

        Dim b As Button = DirectCast(sender, Button)
        DialogToolTipHide()

        ' As in the Roman handler, the live button state decides, so a press with the left button
        ' down only hides the tooltip.
        If (System.Windows.Forms.Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then

        Else
            ' BFaeg's name marks the Aegean target, and the LBaeg entries drive the colour, the
            ' font preselection and the position.
            LabelTagFontIndex.Tag = BFaeg.Name
            LabelTagFontName.Tag = LBaeg.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBaeg.BackColor

            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBaeg.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next

            Dim msp As System.Drawing.Point = Control.MousePosition
            msp.X = msp.X - 20
            msp.Y = msp.Y - 20

            DialogFont.Location = msp
            DialogFont.Visible = True
            DialogFont.Activate()

        End If

    End Sub


    'ギリシア数字ボタンのツールチップ非表示
    '#################################################
    Private Sub ButtonGreek_MouseLeave(sender As Object, e As EventArgs) _
                                        Handles ButtonGreek.MouseLeave
        ' ButtonGreek's hide path.
        DialogToolTipHide()
    End Sub

    'ギリシア数字ボタンのツールチップ表示
    '#################################################
    Private Sub ButtonGreek_MouseEnter(sender As Object, e As EventArgs) _
                                        Handles ButtonGreek.MouseEnter
        ' No font hint is built: the stored texts are shown with the button's colours and RBgA0's
        ' font.
        Dim b As Button = DirectCast(sender, Button)

        ToolTipCLRB = b.BackColor
        ToolTipCLRF = b.ForeColor
        ToolTipFont = RBgA0.Font

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    'コプト数字ボタンのツールチップ非表示
    '#################################################
    Private Sub ButtonCoptic_MouseLeave(sender As Object, e As EventArgs) _
                                        Handles ButtonCoptic.MouseLeave

        ' ButtonCoptic's hide path.
        DialogToolTipHide()
    End Sub

    'コプト数字ボタンのツールチップ表示
    '#################################################
    Private Sub ButtonCoptic_MouseEnter(sender As Object, e As EventArgs) _
                                        Handles ButtonCoptic.MouseEnter

        ' Same as the Roman button, with LBcpt supplying the font and the reported name.
        Dim b As Button = DirectCast(sender, Button)
        Dim msg As String

        ToolTipCLRB = b.BackColor
        ToolTipCLRF = b.ForeColor
        ToolTipFont = LBcpt.Font

        msg = "コプト数字のフォントは、ここを右クリックしても変更できます。"
        Dim tipMsg As String = Me.ToolTip2.GetToolTip(b)
        FontChangerToolTipMessage(msg, tipMsg)
        Me.ToolTip2.SetToolTip(b, tipMsg & vbCrLf & "現在の設定フォント：" & LBcpt.Font.Name)

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    'コプト数字のボタンのマウスボタン入力
    '#################################################
    Private Sub ButtonCoptic_MouseDown(sender As Object, e As MouseEventArgs) _
                                        Handles ButtonCoptic.MouseDown

        ' Same flow as the Roman MouseDown: only a press without the left button opens DialogFont.
        Dim b As Button = DirectCast(sender, Button)
        DialogToolTipHide()

        If (System.Windows.Forms.Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then

        Else
            ' BFcpt's name marks the Coptic target, and LBcpt supplies the font, the colour and
            ' the preselected entry.
            LabelTagFontIndex.Tag = BFcpt.Name
            LabelTagFontName.Tag = LBcpt.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBcpt.BackColor

            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBcpt.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next

            Dim msp As System.Drawing.Point = Control.MousePosition
            msp.X = msp.X - 20
            msp.Y = msp.Y - 20

            DialogFont.Location = msp
            DialogFont.Visible = True
            DialogFont.Activate()

        End If

    End Sub


    'ゴート数字ボタンのツールチップ非表示
    '#################################################
    Private Sub ButtonGothic_MouseLeave(sender As Object, e As EventArgs) _
                                        Handles ButtonGothic.MouseLeave

        ' ButtonGothic's hide path.
        DialogToolTipHide()
    End Sub

    'ゴート数字ボタンのツールチップ表示
    '#################################################
    Private Sub ButtonGothic_MouseEnter(sender As Object, e As EventArgs) _
                                        Handles ButtonGothic.MouseEnter

        ' Same as the Roman button, with LBgth supplying the font and the reported name.
        Dim b As Button = DirectCast(sender, Button)
        Dim msg As String

        ToolTipCLRB = b.BackColor
        ToolTipCLRF = b.ForeColor
        ToolTipFont = LBgth.Font

        msg = "ゴート数字のフォントは、ここを右クリックしても変更できます。"
        Dim tipMsg As String = Me.ToolTip2.GetToolTip(b)
        FontChangerToolTipMessage(msg, tipMsg)
        Me.ToolTip2.SetToolTip(b, tipMsg & vbCrLf & "現在の設定フォント：" & LBgth.Font.Name)

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    'ゴート数字のボタンのマウスボタン入力
    '#################################################
    Private Sub ButtonGothic_MouseDown(sender As Object, e As MouseEventArgs) _
                                        Handles ButtonGothic.MouseDown

        ' Same flow as the Roman MouseDown: only a press without the left button opens DialogFont.
        Dim b As Button = DirectCast(sender, Button)
        DialogToolTipHide()

        If (System.Windows.Forms.Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then

        Else
            ' BFgth's name marks the Gothic target, and LBgth supplies the font, the colour and
            ' the preselected entry.
            LabelTagFontIndex.Tag = BFgth.Name
            LabelTagFontName.Tag = LBgth.Font.Name

            DialogFont.TableLayoutPanel1.BackColor = LBgth.BackColor

            For i As Integer = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LBgth.Font.Name Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next

            Dim msp As System.Drawing.Point = Control.MousePosition
            msp.X = msp.X - 20
            msp.Y = msp.Y - 20

            DialogFont.Location = msp
            DialogFont.Visible = True
            DialogFont.Activate()

        End If

    End Sub

    'グルジア数字ボタンのツールチップ非表示
    '#################################################
    Private Sub ButtonGeorgian_MouseLeave(sender As Object, e As EventArgs) _
                                        Handles ButtonGeorgian.MouseLeave
        ' ButtonGeorgian's hide path.
        DialogToolTipHide()
    End Sub

    'グルジア数字ボタンのツールチップ表示
    '#################################################
    Private Sub ButtonGeorgian_MouseEnter(sender As Object, e As EventArgs) _
                                        Handles ButtonGeorgian.MouseEnter

        ' Same as the Roman button's enter handler, with LBgrg supplying the font and the reported
        ' name.
        Dim b As Button = DirectCast(sender, Button)
        Dim msg As String

        ToolTipCLRB = b.BackColor
        ToolTipCLRF = b.ForeColor
        ToolTipFont = LBgrg.Font

        msg = "グルジア数字のフォントは、ここを右クリックしても変更できます。"
        Dim tipMsg As String = Me.ToolTip2.GetToolTip(b)
        FontChangerToolTipMessage(msg, tipMsg)
        Me.ToolTip2.SetToolTip(b, tipMsg & vbCrLf & "現在の設定フォント：" & LBgrg.Font.Name)

        DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

End Class
