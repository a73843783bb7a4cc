' Drives the hover tooltips for the numeral-system groups of Dialog2. Most MouseEnter handlers
' copy the back colour, fore colour and font of their group's LB display into the shared
' ToolTipCLRB, ToolTipCLRF and ToolTipFont fields, and every MouseLeave handler calls
' DialogToolTipHide. When the sender is a Label other than that LB display, the enter handler
' rewrites the label's ToolTip2 text through FontChangerToolTipMessage so it ends with a
' right-click font hint followed by a line naming the current font; hovering the LB display
' instead moves focus to Panel1. Several groups first pass the font name to a FontCheck routine
' chosen by radio buttons, check boxes or a combo index. Every enter handler ends with
' DialogToolTipShow, which reads ToolTip1 text, ToolTip2 text and the sender's Tag, so the shared
' style fields and tooltip texts must be set before that call.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Geez group: the shared tooltip style always comes from LBgez, whichever of the three handled
    ''' controls raised the event, so the popup matches the numeral display.
    ''' </summary>
    Private Sub LabelGeezS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelGeez1.MouseEnter, LBgez.MouseEnter, CBgez.MouseEnter
        ToolTipCLRB = LBgez.BackColor : ToolTipCLRF = LBgez.ForeColor : ToolTipFont = LBgez.Font
        ' Only Label senders get their ToolTip2 text rewritten; a sender that is not a Label goes
        ' straight to DialogToolTipShow with its tooltip text unchanged.
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            ' Comparing by Name separates the descriptive labels from the LBgez display itself;
            ' hovering the display moves focus to Panel1 and leaves its tooltip text alone.
            If PSR.Name <> LBgez.Name Then
                ' T2 is normalised so it ends exactly with the right-click hint, which drops any
                ' font line added on an earlier hover, so repeated hovers never stack several font
                ' lines.
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("ゲエズ数字のフォントは、ここを右クリックしても変更できます。", T2)
                ' The current font line is appended after the hint on each enter, so it names a
                ' font changed since the last hover.
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBgez.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        ' Sender is typed Object, so sender.tag is resolved late-bound at run time; that Tag is
        ' passed to DialogToolTipShow along with both tooltip texts.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    ''' <summary>
    ''' The group's MouseLeave only hides the shared tooltip; the ToolTip2 text rewritten on enter
    ''' stays as it is until the next enter normalises it again.
    ''' </summary>
    Private Sub LabelHebrewS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelHebrew1.MouseLeave, LabelHebrew2.MouseLeave, LabelHebrew3.MouseLeave, LBheb.MouseLeave, CBheb.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelHebrewS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelHebrew1.MouseEnter, LabelHebrew2.MouseEnter, LabelHebrew3.MouseEnter, LBheb.MouseEnter, CBheb.MouseEnter
        ' Same pattern as the Geez handler, with LBheb supplying both the style and the font name
        ' shown in the font line.
        ToolTipCLRB = LBheb.BackColor : ToolTipCLRF = LBheb.ForeColor : ToolTipFont = LBheb.Font
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBheb.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("ヘブライ数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBheb.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelAbjadS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelAbjad1.MouseLeave, LabelAbjad2.MouseLeave, LabelAbjad3.MouseLeave, LBabj.MouseLeave, CBabj.MouseLeave, LabelAbjad4.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelAbjadS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelAbjad1.MouseEnter, LabelAbjad2.MouseEnter, LabelAbjad3.MouseEnter, LBabj.MouseEnter, CBabj.MouseEnter, LabelAbjad4.MouseEnter
        ' Abjad group covers four descriptive labels plus LBabj and CBabj; LBabj supplies the
        ' style and the font name.
        ToolTipCLRB = LBabj.BackColor : ToolTipCLRF = LBabj.ForeColor : ToolTipFont = LBabj.Font
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBabj.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("アブジャド数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBabj.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    ''' <summary>
    ''' Makes m the last line of t. An empty t becomes m, a t without m gets m appended on a new
    ''' line, and otherwise everything after the first occurrence of m is cut. Example: t = "Info"
    ''' &amp; vbCrLf &amp; m &amp; vbCrLf &amp; "font line" finds m at index 6 (four letters plus
    ''' the two-character CrLf), so t becomes "Info" &amp; vbCrLf &amp; m and the caller adds a
    ''' fresh font line.
    ''' </summary>
    Private Sub FontChangerToolTipMessage(ByVal m As String, ByRef t As String)
        ' An empty tooltip needs no separator, so the hint becomes the whole text.
        If t = "" Then
            t = m
        Else
            Dim I As Integer = t.IndexOf(m)
            If I = -1 Then
                t = t & vbCrLf & m
            ElseIf I = 0 Then
                ' Hint at the very start: anything after it is earlier font information and is
                ' dropped.
                t = m
            ElseIf I > 0 Then
                ' IndexOf is evaluated again and returns the same I, so the prefix before the
                ' first occurrence is kept and the hint closes the text.
                t = t.Substring(0, t.IndexOf(m)) & m
            End If
        End If
    End Sub

    Private Sub LabelBrailleS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBraille1.MouseLeave, LabelBraille2.MouseLeave, LabelBraille3.MouseLeave, LBbri.MouseLeave, CBbri.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelBrailleS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelBraille1.MouseEnter, LabelBraille2.MouseEnter, LabelBraille3.MouseEnter, LBbri.MouseEnter, CBbri.MouseEnter
        ' Braille group follows the plain pattern, with LBbri supplying the style and the font
        ' name.
        ToolTipCLRB = LBbri.BackColor : ToolTipCLRF = LBbri.ForeColor : ToolTipFont = LBbri.Font
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBbri.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("点字数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBbri.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelAegeanS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBaeg.MouseLeave, CBaeg.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' The Aegean Handles list has no descriptive labels, so only the style is copied; there is no
    ''' ToolTip2 rewrite and no Panel1 focus here, even when the sender is a Label.
    ''' </summary>
    Private Sub LabelAegeanS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBaeg.MouseEnter, CBaeg.MouseEnter
        ToolTipCLRB = LBaeg.BackColor : ToolTipCLRF = LBaeg.ForeColor : ToolTipFont = LBaeg.Font

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelHieroglyphS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelHieroglyphs1.MouseLeave, LabelHieroglyphs2.MouseLeave, LabelHieroglyphs3.MouseLeave, LabelHieroglyphs4.MouseLeave, LBhie.MouseLeave, CBhie.MouseLeave, LabelHieroglyphs0.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelHieroglyphS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelHieroglyphs1.MouseEnter, LabelHieroglyphs2.MouseEnter, LabelHieroglyphs3.MouseEnter, LabelHieroglyphs4.MouseEnter, LBhie.MouseEnter, CBhie.MouseEnter, LabelHieroglyphs0.MouseEnter
        ToolTipCLRB = LBhie.BackColor : ToolTipCLRF = LBhie.ForeColor : ToolTipFont = LBhie.Font
        ' FN starts as the LBhie font name and F1 as the default candidate; F1 stays "Aegyptus"
        ' when none of the four RBhg4x radio buttons is checked.
        Dim FN As String = ToolTipFont.Name, F1 As String = "Aegyptus"
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBhie.Name Then
                ' Select Case True runs the first Case whose Checked value is True, so exactly one
                ' EgyHieFnm letter is used when one button is checked.
                Select Case True
                    Case RBhg40.Checked : F1 = EgyHieFnm("A")
                    Case RBhg41.Checked : F1 = EgyHieFnm("B")
                    Case RBhg42.Checked : F1 = EgyHieFnm("C")
                    Case RBhg43.Checked : F1 = EgyHieFnm("D")
                End Select
                ' FN and the chosen F1 go to FontCheckS; whatever FN holds afterwards is what the
                ' font line shows.
                FontCheckS(FN, F1)
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("エジプト・ヒエログリフ数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                ' Hovering LBhie skips the font check but still reaches the Tag rebuild below
                ' before the tooltip is shown.
                Panel1.Focus()
            End If
        End If
        '+++ Tool Tip Text +++
        TT1Bound(23) : sender.tag = "Hieroglyphs," & TT1BoundL.ToString & "," & TT1BoundR.ToString : TT1Clear()

        ' Just before this, TT1Bound(23) supplies TT1BoundL and TT1BoundR, which rebuild
        ' sender.tag as "Hieroglyphs,L,R" on every enter, replacing the previous Tag, and TT1Clear
        ' runs only after both values are read; DialogToolTipShow then receives that fresh Tag.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelEgyptianS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBegy.MouseLeave, CBegy.MouseLeave, LabelEgyptians2.MouseLeave, LabelEgyptians1.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelEgyptianS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBegy.MouseEnter, CBegy.MouseEnter, LabelEgyptians2.MouseEnter, LabelEgyptians1.MouseEnter
        ToolTipCLRB = LBegy.BackColor : ToolTipCLRF = LBegy.ForeColor : ToolTipFont = LBegy.Font
        ' F1 is used only when RBeg04 is checked; every other Egyptian option goes through
        ' FontCheckG with FN alone.
        Dim FN As String = ToolTipFont.Name, F1 As String = "Aegyptus"
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBegy.Name Then
                If Not RBeg04.Checked Then
                    FontCheckG(FN)
                Else
                    FontCheckS(FN, F1)
                End If
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("エジプト系数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelCopticEpactS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCopticEpact.MouseLeave, LBcpE.MouseLeave, CBcpE.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelCopticEpactS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCopticEpact.MouseEnter, LBcpE.MouseEnter, CBcpE.MouseEnter
        ToolTipCLRB = LBcpE.BackColor : ToolTipCLRF = LBcpE.ForeColor : ToolTipFont = LBcpE.Font
        ' CopticEpactChanged runs on each enter before the tooltip text is built, so whatever it
        ' updates is current when the tooltip appears.
        CopticEpactChanged()
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBcpE.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("コプト・エパクト数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBcpE.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelRumiS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRumi1.MouseLeave, LabelRumi2.MouseLeave, LBrum.MouseLeave, CBrum.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelRumiS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelRumi1.MouseEnter, LabelRumi2.MouseEnter, LBrum.MouseEnter, CBrum.MouseEnter
        ToolTipCLRB = LBrum.BackColor : ToolTipCLRF = LBrum.ForeColor : ToolTipFont = LBrum.Font
        ' F1 lists three candidate fonts for FontCheckL under RBrm00; RBrm01 uses FontCheckX with
        ' the key "Rumi", RBrm02 uses FontCheckG, and with none checked FN stays the LBrum font
        ' name.
        Dim FN As String = ToolTipFont.Name, F1() As String = {"花園明朝A", "Noto Sans Symbols2", "Unifont Upper"}
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBrum.Name Then
                Select Case True
                    Case RBrm00.Checked : FontCheckL(FN, F1)
                    Case RBrm01.Checked : FontCheckX(FN, "Rumi")
                    Case RBrm02.Checked : FontCheckG(FN)
                End Select
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("ルーミー数字記号のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelCuneiformS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCuneiforms1.MouseLeave, LabelCuneiforms2.MouseLeave, LabelCuneiforms3.MouseLeave, LabelCuneiforms4.MouseLeave, LBcun.MouseLeave, CBcun.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelCuneiformS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCuneiforms1.MouseEnter, LabelCuneiforms2.MouseEnter, LabelCuneiforms3.MouseEnter, LabelCuneiforms4.MouseEnter, LBcun.MouseEnter, CBcun.MouseEnter
        ToolTipCLRB = LBcun.BackColor : ToolTipCLRF = LBcun.ForeColor : ToolTipFont = LBcun.Font
        ' Cuneiform runs no FontCheck, so the font line always names LBcun's own font.
        Dim FN As String = ToolTipFont.Name
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBcun.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("楔形数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelOldPercianS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBopc.MouseLeave, CBopc.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelOldPercianS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBopc.MouseEnter, CBopc.MouseEnter
        ToolTipCLRB = LBopc.BackColor : ToolTipCLRF = LBopc.ForeColor : ToolTipFont = LBopc.Font
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBopc.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("古代ペルシア数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBopc.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelOldArabianS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelOldArabians2.MouseLeave, LabelOldArabians1.MouseLeave, LBoab.MouseLeave, CBoab.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelOldArabianS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelOldArabians2.MouseEnter, LabelOldArabians1.MouseEnter, LBoab.MouseEnter, CBoab.MouseEnter
        ToolTipCLRB = LBoab.BackColor : ToolTipCLRF = LBoab.ForeColor : ToolTipFont = LBoab.Font
        ' Old Arabian choice: under RBoa10 the CbxOldNorthArabian box decides between FontCheckG
        ' and "Unifont Upper"; any other radio state uses "Quivira".
        Dim FN As String = ToolTipFont.Name, F1 As String = ""
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBoab.Name Then
                If RBoa10.Checked Then
                    If CbxOldNorthArabian.Checked Then
                        FontCheckG(FN)
                    Else
                        F1 = "Unifont Upper"
                        FontCheckS(FN, F1)
                    End If
                Else
                    F1 = "Quivira"
                    FontCheckS(FN, F1)
                End If
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("古代アラビア系数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelLevantineS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelLevantines1.MouseLeave, LabelLevantines2.MouseLeave, LabelLevantines3.MouseLeave, LBlev.MouseLeave, CBlev.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelLevantineS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelLevantines1.MouseEnter, LabelLevantines2.MouseEnter, LabelLevantines3.MouseEnter, LBlev.MouseEnter, CBlev.MouseEnter
        ToolTipCLRB = LBlev.BackColor : ToolTipCLRF = LBlev.ForeColor : ToolTipFont = LBlev.Font
        Dim FN As String = ToolTipFont.Name, F1 As String = ""
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBlev.Name Then
                ' CbxLevantines1 overrides the radio buttons and sends FN to FontCheckG instead of
                ' naming a candidate font.
                If CbxLevantines1.Checked Then
                    FontCheckG(FN)
                Else
                    ' RBlv00 and RBlv10 share "Quivira", three buttons select Noto fonts, and when
                    ' none of the listed buttons is checked the Case Else gives "Unifont Upper".
                    Select Case True
                        Case RBlv00.Checked, RBlv10.Checked : F1 = "Quivira"
                        Case RBlv20.Checked : F1 = "Noto Sans Inscriptional Parthia"
                        Case RBlv30.Checked : F1 = "Noto Sans Inscriptional Pahlavi"
                        Case RBlv50.Checked : F1 = "Noto Sans Kharoshthi"
                        Case Else : F1 = "Unifont Upper"
                    End Select
                    FontCheckS(FN, F1)
                End If
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("レバント系数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelBrahmi_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBbrh.MouseLeave, LabelBrahmi.MouseLeave, CBbrh.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelBrahmi_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBbrh.MouseEnter, LabelBrahmi.MouseEnter, CBbrh.MouseEnter
        ToolTipCLRB = LBbrh.BackColor : ToolTipCLRF = LBbrh.ForeColor : ToolTipFont = LBbrh.Font
        Dim FN As String = ToolTipFont.Name, F1 As String = ""
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBbrh.Name Then
                ' CbxBrahmi checked bypasses the radio buttons; otherwise RBbh00 and RBbh01 share
                ' "Noto Sans Brahmi", RBbh10 maps to "Unifont Upper" and RBbh11 to "Unifont".
                If CbxBrahmi.Checked Then
                    FontCheckG(FN)
                Else
                    Select Case True
                        Case RBbh00.Checked, RBbh01.Checked : F1 = "Noto Sans Brahmi"
                        Case RBbh10.Checked : F1 = "Unifont Upper"
                        Case RBbh11.Checked : F1 = "Unifont"
                    End Select
                    FontCheckS(FN, F1)
                End If
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("ブラーフミー系数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelAryabhataS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelAryabhata3.MouseLeave, LabelAryabhata2.MouseLeave, LabelAryabhata1.MouseLeave, LBary.MouseLeave, CBary.MouseLeave, LabelAryabhata4.MouseLeave, LabelAryabhata5.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelAryabhataS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelAryabhata3.MouseEnter, LabelAryabhata2.MouseEnter, LabelAryabhata1.MouseEnter, LBary.MouseEnter, CBary.MouseEnter, LabelAryabhata4.MouseEnter, LabelAryabhata5.MouseEnter
        ToolTipCLRB = LBary.BackColor : ToolTipCLRF = LBary.ForeColor : ToolTipFont = LBary.Font
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBary.Name Then
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("アリヤバータ数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & LBary.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LabelKatapayadi_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelKatapayadi3.MouseLeave, LabelKatapayadi2.MouseLeave, LabelKatapayadi1.MouseLeave, LBkpd.MouseLeave, CBkpd.MouseLeave
        DialogToolTipHide()
    End Sub

    Private Sub LabelKatapayadi_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelKatapayadi3.MouseEnter, LabelKatapayadi2.MouseEnter, LabelKatapayadi1.MouseEnter, LBkpd.MouseEnter, CBkpd.MouseEnter
        ToolTipCLRB = LBkpd.BackColor : ToolTipCLRF = LBkpd.ForeColor : ToolTipFont = LBkpd.Font
        Dim FN As String = ToolTipFont.Name
        If TypeOf sender Is Label Then
            Dim PSR As Label = sender
            If PSR.Name <> LBkpd.Name Then
                ' The Katapayadi font candidate depends on ComboKatapaya's selected index rather
                ' than on radio buttons.
                FontCheckS_Katapaya(FN)
                Dim T2 As String = ToolTip2.GetToolTip(PSR) : FontChangerToolTipMessage("カタパヤーディ数字のフォントは、ここを右クリックしても変更できます。", T2)
                ToolTip2.SetToolTip(PSR, T2 & vbCrLf & "現在の設定フォント：" & FN)
                ' After the tooltip text is rebuilt, focus and selection move to OK_Button; other
                ' groups move focus only when their LB display is hovered.
                OK_Button.Focus() : OK_Button.Select()
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)

    End Sub

    Private Sub LBktS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBkt0.MouseLeave, LBkt1.MouseLeave, LBkt2.MouseLeave, LBkt3.MouseLeave, LBkt4.MouseLeave, LBkt5.MouseLeave, LBkt6.MouseLeave, LBkt7.MouseLeave, LBkt8.MouseLeave, LBkt9.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Handles only the ten LBkt labels, so the sender is cast to Label without a type check;
    ''' colours come from the hovered label but the font comes from LBkpd.
    ''' </summary>
    Private Sub LBktS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LBkt0.MouseEnter, LBkt1.MouseEnter, LBkt2.MouseEnter, LBkt3.MouseEnter, LBkt4.MouseEnter, LBkt5.MouseEnter, LBkt6.MouseEnter, LBkt7.MouseEnter, LBkt8.MouseEnter, LBkt9.MouseEnter
        Dim tl As Label = sender
        ToolTipCLRB = tl.BackColor : ToolTipCLRF = tl.ForeColor : ToolTipFont = LBkpd.Font
        Dim FN As String = ToolTipFont.Name
        FontCheckS_Katapaya(FN)
        Dim T2 As String = ToolTip2.GetToolTip(tl) : FontChangerToolTipMessage("カタパヤーディ数字のフォントは、ここを右クリックしても変更できます。", T2)
        ToolTip2.SetToolTip(tl, T2 & vbCrLf & "現在の設定フォント：" & FN)
        ' ToolTip1 is reset to the label's own text on every enter, so the first tooltip part
        ' always mirrors what the label currently displays.
        ToolTip1.SetToolTip(tl, tl.Text)

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Maps ComboKatapaya.SelectedIndex to a font candidate: 13 to 15 each pick a Noto font, 16 and
    ''' 17 share "Unifont Upper", and every other index, including -1 with nothing selected, keeps
    ''' "Mangal". Example: index 15 gives "Noto Sans Kaithi", index 5 gives "Mangal". G is ByRef and
    ''' is handed on to FontCheckS.
    ''' </summary>
    Private Sub FontCheckS_Katapaya(ByRef G As String)
        Dim F1 As String = "Mangal"
        Select Case ComboKatapaya.SelectedIndex
            Case 13 : F1 = "Noto Sans Saurashtra"
            Case 14 : F1 = "Noto Sans Brahmi"
            Case 15 : F1 = "Noto Sans Kaithi"
            Case 16, 17 : F1 = "Unifont Upper"
        End Select
        FontCheckS(G, F1)
    End Sub


    Private Sub ComboKatapaya_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboKatapaya.MouseLeave
        ' Focus returns to OK_Button when the pointer leaves, undoing the s.Select() done on enter
        ' and hover.
        OK_Button.Focus() : OK_Button.Select()
        DialogToolTipHide()
    End Sub

    Private Sub CXkpS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXkp0.MouseLeave, CBXkp1.MouseLeave, CBXkp2.MouseLeave, CBXkp3.MouseLeave, CBXkp4.MouseLeave, CBXkp5.MouseLeave, CBXkp6.MouseLeave, CBXkp7.MouseLeave, CBXkp8.MouseLeave, CBXkp9.MouseLeave
        ' Selecting LabelKatapayadi1 takes focus away from the combo that its MouseEnter selected.
        LabelKatapayadi1.Select()
        DialogToolTipHide()
    End Sub

    Private Sub CXktS_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXkt0.MouseLeave, CBXkt1.MouseLeave, CBXkt2.MouseLeave, CBXkt3.MouseLeave, CBXkt4.MouseLeave, CBXkt5.MouseLeave, CBXkt6.MouseLeave, CBXkt7.MouseLeave, CBXkt8.MouseLeave, CBXkt9.MouseLeave
        LabelKatapayadi1.Select()
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' The combo's tooltips are rebuilt and the combo is selected, then the tooltip is hidden
    ''' before being shown again with the rebuilt text.
    ''' </summary>
    Private Sub ComboKatapaya_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboKatapaya.MouseEnter
        Dim s As ComboBox = sender
        ComboKatapaya_SetToolTip(s) : s.Select()
        DialogToolTipHide()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Hover repeats the enter sequence, so the tooltip is rebuilt and shown again once the pointer
    ''' rests on the combo.
    ''' </summary>
    Private Sub ComboKatapaya_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboKatapaya.MouseHover
        Dim s As ComboBox = sender
        ComboKatapaya_SetToolTip(s) : s.Select()
        DialogToolTipHide()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Unlike CXktS_MouseEnter, this does not set ToolTipCLRB, ToolTipCLRF or ToolTipFont, so the
    ''' tooltip uses whatever style the last enter handler left in those shared fields.
    ''' </summary>
    Private Sub CXkpS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXkp0.MouseEnter, CBXkp1.MouseEnter, CBXkp2.MouseEnter, CBXkp3.MouseEnter, CBXkp4.MouseEnter, CBXkp5.MouseEnter, CBXkp6.MouseEnter, CBXkp7.MouseEnter, CBXkp8.MouseEnter, CBXkp9.MouseEnter
        Dim cbs As ComboBox = sender
        CBXkpS_SetToolTip(cbs) : cbs.Select()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub CXktS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBXkt0.MouseEnter, CBXkt1.MouseEnter, CBXkt2.MouseEnter, CBXkt3.MouseEnter, CBXkt4.MouseEnter, CBXkt5.MouseEnter, CBXkt6.MouseEnter, CBXkt7.MouseEnter, CBXkt8.MouseEnter, CBXkt9.MouseEnter
        Dim Cds As ComboBox = sender
        ' Style comes from the hovered combo's colours and LBkt1's font, set before
        ' CBXktS_SetToolTip builds the text that DialogToolTipShow reads.
        ToolTipCLRB = Cds.BackColor : ToolTipCLRF = Cds.ForeColor : ToolTipFont = LBkt1.Font
        CBXktS_SetToolTip(Cds) : Cds.Select()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

End Class
