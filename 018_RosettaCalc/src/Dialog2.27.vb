' Shows hover help for the controls of this settings dialog and opens its sub-dialogs. Every hover
' handler follows the same path: it stores a font and a foreground and background colour in
' form-level fields, sometimes builds or rewrites the ToolTip1 or ToolTip2 text, then passes both
' tooltip texts and the control's Tag to DialogToolTipShow. Every MouseLeave handler calls
' DialogToolTipHide. Label and check box pairs share one text, so pointing at either part shows
' the same help. Other handlers colour the decimal-places spinner by its value and pass
' radio-button changes on to RBXS_Change once Initialized is True.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guard read by RBxs_CheckedChanged. While it is False, radio-button changes do nothing.
    ''' </summary>
    Dim Initialized As Boolean
    ''' <summary>
    ''' Font of the control under the pointer. The enter and hover handlers refresh it before they
    ''' call DialogToolTipShow.
    ''' </summary>
    Dim ToolTipFont As Font
    ''' <summary>
    ''' ToolTipCLRF and ToolTipCLRB hold the foreground and background colours taken from the
    ''' hovered control or its partner. colorBack keeps the back colour of the last radio button
    ''' handled by RBxs_CheckedChanged.
    ''' </summary>
    Dim ToolTipCLRF, ToolTipCLRB, colorBack As Color

    Private Sub LabelKNJsmp_MouseLeave(sender As Object, e As EventArgs) Handles LabelKNJsmpP.MouseLeave, LabelKNJsmpQ.MouseLeave, LabelKNJsmpA.MouseLeave, LabelKNJsmpB.MouseLeave, LabelKNJsmpC.MouseLeave, LabelKNJsmpI.MouseLeave, LabelKNJsmpJ.MouseLeave, LabelKNJsmpG.MouseLeave, LabelKNJsmpH.MouseLeave, LabelKNJsmpE.MouseLeave, LabelKNJsmpF.MouseLeave, LabelKNJsmpK.MouseLeave, LabelKNJsmpL.MouseLeave, LabelKNJsmpM.MouseLeave, LabelKNJsmpN.MouseLeave, LabelKNJsmpO.MouseLeave, LabelKNJsmp0.MouseLeave, LabelKNJsmp1.MouseLeave, LabelKNJsmp2.MouseLeave, LabelKNJsmp3.MouseLeave, LabelKNJsmp4.MouseLeave, LabelKNJsmp5.MouseLeave, LabelKNJsmp6.MouseLeave, LabelKNJsmp7.MouseLeave, LabelKNJsmp8.MouseLeave, LabelKNJsmp9.MouseLeave, LabelKNJsmpD.MouseLeave
        ' One leave handler serves all 27 LabelKNJsmp labels.
        DialogToolTipHide()
    End Sub
    Private Sub LabelKNJsmp_MouseEnter(sender As Object, e As EventArgs) Handles LabelKNJsmpP.MouseEnter, LabelKNJsmpQ.MouseEnter, LabelKNJsmpA.MouseEnter, LabelKNJsmpB.MouseEnter, LabelKNJsmpC.MouseEnter, LabelKNJsmpI.MouseEnter, LabelKNJsmpJ.MouseEnter, LabelKNJsmpG.MouseEnter, LabelKNJsmpH.MouseEnter, LabelKNJsmpE.MouseEnter, LabelKNJsmpF.MouseEnter, LabelKNJsmpK.MouseEnter, LabelKNJsmpL.MouseEnter, LabelKNJsmpM.MouseEnter, LabelKNJsmpN.MouseEnter, LabelKNJsmpO.MouseEnter, LabelKNJsmp0.MouseEnter, LabelKNJsmp1.MouseEnter, LabelKNJsmp2.MouseEnter, LabelKNJsmp3.MouseEnter, LabelKNJsmp4.MouseEnter, LabelKNJsmp5.MouseEnter, LabelKNJsmp6.MouseEnter, LabelKNJsmp7.MouseEnter, LabelKNJsmp8.MouseEnter, LabelKNJsmp9.MouseEnter, LabelKNJsmpD.MouseEnter
        'ラベルにマウスポインタが乗った時

        Dim lbl As Label
        ' DirectCast throws if a control that is not a Label is ever added to the Handles list.
        lbl = DirectCast(sender, Label) ' ラベルを取得
        ' Late-bound access on Object, so it needs Option Strict Off. The same holds for
        ' sender.tag below.
        ToolTipFont = sender.Font

        ' The help text is whatever follows the first "→[" in the label's caption. Example: for
        ' "abc→[xyz]" IndexOf gives 3, so index is 5 and Substring returns "xyz]". If the marker
        ' is missing, IndexOf returns -1, so index becomes 1 and all but the first character is
        ' used.
        Dim index As Integer = lbl.Text.IndexOf("→[") + 2
        Dim tgt As String = lbl.Text.Substring(index, lbl.Text.Length - index) ' 表示文字列が取得できます
        ' Removes every "]", both the closing bracket and any inside the text. "xyz]" becomes
        ' "xyz".
        tgt = tgt.Replace("]", "")
        ' Only for LabelKNJsmpI, full-width spaces become line breaks so the tip spans several
        ' lines. The Tag is rewritten to "<name>,True,False" on every entry, before it is passed
        ' to DialogToolTipShow.
        If lbl.Name = LabelKNJsmpI.Name Then tgt = tgt.Replace("　", vbCrLf) : lbl.Tag = lbl.Name + ",True,False"
        ToolTipCLRB = lbl.BackColor : ToolTipCLRF = lbl.ForeColor
        ' Stores the text on ToolTip1 first, because the next line reads it back through
        ' GetToolTip.
        ToolTip1.SetToolTip(lbl, tgt)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        ' Moves focus to Panel6 after showing the help.
        Panel6.Focus()
    End Sub


    Private Sub RBkds_MouseLeave(sender As Object, e As EventArgs) Handles RBkd9x.MouseLeave, RBkd0.MouseLeave, RBkd1.MouseLeave, RBkd2.MouseLeave, RBkd3.MouseLeave, RBkd4.MouseLeave, RBkd5.MouseLeave, RBkd6.MouseLeave, RBkd7.MouseLeave, RBkd8.MouseLeave
        ' Shared leave handler for the ten RBkd radio buttons.
        DialogToolTipHide()
    End Sub
    Private Sub RBkds_MouseEnter(sender As Object, e As EventArgs) Handles RBkd9x.MouseEnter, RBkd0.MouseEnter, RBkd1.MouseEnter, RBkd2.MouseEnter, RBkd3.MouseEnter, RBkd4.MouseEnter, RBkd5.MouseEnter, RBkd6.MouseEnter, RBkd7.MouseEnter, RBkd8.MouseEnter
        ' Unlike the label handler, this one uses the radio button's own caption as the ToolTip1
        ' text, unchanged.
        Dim rb As RadioButton
        rb = DirectCast(sender, RadioButton)
        ToolTipFont = sender.Font
        ToolTipCLRB = rb.BackColor : ToolTipCLRF = rb.ForeColor
        ToolTip1.SetToolTip(rb, rb.Text)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelKanjiDecimals_Click(sender As Object, e As EventArgs) Handles LabelKanjiDecimals.Click
        ' Opens the dialog modally with this form as its owner, so code here waits until it
        ' closes. RBkd9x_Click below opens the same dialog.
        DialogKanjiSyousuuten.ShowDialog(Me)
    End Sub
    Private Sub RBkd9x_Click(sender As Object, e As EventArgs) Handles RBkd9x.Click
        DialogKanjiSyousuuten.ShowDialog(Me)
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button_Meisuu.Click
        ' The button stays disabled for as long as Form1.Dialog3_Show runs and is enabled again
        ' when that call returns.
        Button_Meisuu.Enabled = False
        Form1.Dialog3_Show()
        Button_Meisuu.Enabled = True
    End Sub

    ''' <summary>
    ''' Warns more strongly as the value grows: 300 or more is red, 100 to under 300 gold, 50 to
    ''' under 100 yellow, anything lower white. Example: 120 fails the first test and passes 100
    ''' &lt;= 120, so it shows Gold.
    ''' </summary>
    Private Sub NumUDdecimal_ValueChanged(sender As Object, e As EventArgs) Handles NumUDdecimal.ValueChanged
        Dim num As Decimal = NumUDdecimal.Value
        If 300 <= num Then
            NumUDdecimal.BackColor = Color.Red
        ElseIf 100 <= num Then
            NumUDdecimal.BackColor = Color.Gold
        ElseIf 50 <= num Then
            NumUDdecimal.BackColor = Color.Yellow
        Else
            NumUDdecimal.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Each combo box CBXmkN and check box CBmkN pair shares one set of leave, enter and hover
    ''' handlers. The three handler blocks below repeat this for pairs 1 to 3.
    ''' </summary>
    Private Sub CBXmk0_MouseLeave(sender As Object, e As EventArgs) Handles CBXmk0.MouseLeave, CBmk0.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub CBXmk0_MouseEnter(sender As Object, e As EventArgs) Handles CBXmk0.MouseEnter, CBmk0.MouseEnter
        ' Colours always come from the check box and the font from the combo box, whichever of the
        ' two raised the event.
        ToolTipCLRB = CBmk0.BackColor : ToolTipCLRF = CBmk0.ForeColor
        ToolTipFont = CBXmk0.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk0_MouseHover(sender As Object, e As EventArgs) Handles CBXmk0.MouseHover, CBmk0.MouseHover
        ' On hover the tip is hidden and then shown again, so it is rebuilt with the current
        ' ToolTip1 text. That text may have changed since MouseEnter, for example after a new
        ' combo selection.
        DialogToolTipHide()
        ToolTipCLRB = CBmk0.BackColor : ToolTipCLRF = CBmk0.ForeColor
        ToolTipFont = CBXmk0.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk1_MouseLeave(sender As Object, e As EventArgs) Handles CBXmk1.MouseLeave, CBmk1.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub CBXmk1_MouseEnter(sender As Object, e As EventArgs) Handles CBXmk1.MouseEnter, CBmk1.MouseEnter
        ' Same scheme as pair 0: colours from CBmk1, font from CBXmk1.
        ToolTipCLRB = CBmk1.BackColor : ToolTipCLRF = CBmk1.ForeColor
        ToolTipFont = CBXmk1.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk1_MouseHover(sender As Object, e As EventArgs) Handles CBXmk1.MouseHover, CBmk1.MouseHover
        ' Hide-then-show refresh for pair 1, as for pair 0.
        DialogToolTipHide()
        ToolTipCLRB = CBmk1.BackColor : ToolTipCLRF = CBmk1.ForeColor
        ToolTipFont = CBXmk1.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk2_MouseLeave(sender As Object, e As EventArgs) Handles CBXmk2.MouseLeave, CBmk2.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub CBXmk2_MouseEnter(sender As Object, e As EventArgs) Handles CBXmk2.MouseEnter, CBmk2.MouseEnter
        ' Same scheme for pair 2, with colours from CBmk2.
        ToolTipCLRB = CBmk2.BackColor : ToolTipCLRF = CBmk2.ForeColor
        ToolTipFont = CBXmk2.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk2_MouseHover(sender As Object, e As EventArgs) Handles CBXmk2.MouseHover, CBmk2.MouseHover
        ' Hide-then-show refresh for pair 2.
        DialogToolTipHide()
        ToolTipCLRB = CBmk2.BackColor : ToolTipCLRF = CBmk2.ForeColor
        ToolTipFont = CBXmk2.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk3_MouseLeave(sender As Object, e As EventArgs) Handles CBXmk3.MouseLeave, CBmk3.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub CBXmk3_MouseEnter(sender As Object, e As EventArgs) Handles CBXmk3.MouseEnter, CBmk3.MouseEnter
        ' Same scheme for pair 3, with colours from CBmk3.
        ToolTipCLRB = CBmk3.BackColor : ToolTipCLRF = CBmk3.ForeColor
        ToolTipFont = CBXmk3.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub CBXmk3_MouseHover(sender As Object, e As EventArgs) Handles CBXmk3.MouseHover, CBmk3.MouseHover
        ' Hide-then-show refresh for pair 3.
        DialogToolTipHide()
        ToolTipCLRB = CBmk3.BackColor : ToolTipCLRF = CBmk3.ForeColor
        ToolTipFont = CBXmk3.Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Copies the selected item's text into ToolTip1 for both the combo box and its paired check
    ''' box. It does not show a tip; the next enter or hover handler reads the text back.
    ''' </summary>
    Private Sub CBXmk0s_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBXmk0.SelectedIndexChanged, CBXmk1.SelectedIndexChanged, CBXmk2.SelectedIndexChanged, CBXmk3.SelectedIndexChanged
        Dim cmb As ComboBox = DirectCast(sender, ComboBox)
        Dim n As Integer
        Dim txt As String = CStr(cmb.SelectedItem)
        Dim cb() As CheckBox
        ' Finds the combo box's position in CBX4 by name. This position then indexes cb, so CBX4
        ' must list the combo boxes in the same order as CBmk0 to CBmk3.
        For n = 0 To CBX4.Length - 1
            If CBX4(n).Name = cmb.Name Then
                Exit For
            End If
        Next n
        cb = New CheckBox() {CBmk0, CBmk1, CBmk2, CBmk3}
        ' Only the second combo box (n = 1) is shortened. Example: a 20-character item keeps its
        ' first 16 characters plus "...", 19 in all.
        If n = 1 Then If txt.Length > 16 Then txt = txt.Substring(0, 16) + "..."
        ToolTipFont = sender.Font
        ' Colours are taken from CBmk0 for all four combo boxes.
        ToolTipCLRB = CBmk0.BackColor : ToolTipCLRF = CBmk0.ForeColor
        ToolTip1.SetToolTip(cmb, txt)
        ' The paired check box gets the same text, so hovering either control shows it.
        ToolTip1.SetToolTip(cb(n), txt)
    End Sub

    Private Sub LBnN1_MouseLeave(sender As Object, e As EventArgs) Handles CBnN1.MouseLeave, LBnN1.MouseLeave
        ' The five LBnN label and CBnN check box pairs each have their own leave and enter
        ' handlers.
        DialogToolTipHide()
    End Sub
    Private Sub LBnN1_MouseEnter(sender As Object, e As EventArgs) Handles CBnN1.MouseEnter, LBnN1.MouseEnter
        ToolTipFont = LBnN1.Font : ToolTipCLRB = LBnN1.BackColor : ToolTipCLRF = LBnN1.ForeColor
        Dim txt As String, n As Integer
        txt = LBnN1.Text
        n = txt.IndexOf("：　") + 2
        txt = txt.Substring(n, txt.Length - n)
        ' Both the check box and the label get the trimmed text, whichever of the two was entered.
        ToolTip1.SetToolTip(CBnN1, txt.Trim)
        ToolTip1.SetToolTip(LBnN1, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBnN2_MouseLeave(sender As Object, e As EventArgs) Handles CBnN2.MouseLeave, LBnN2.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBnN2_MouseEnter(sender As Object, e As EventArgs) Handles CBnN2.MouseEnter, LBnN2.MouseEnter
        ' Same caption split as LBnN1, using LBnN2's font and colours.
        ToolTipFont = LBnN2.Font : ToolTipCLRB = LBnN2.BackColor : ToolTipCLRF = LBnN2.ForeColor
        Dim txt As String, n As Integer
        txt = LBnN2.Text
        n = txt.IndexOf("：　") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTip1.SetToolTip(CBnN2, txt.Trim)
        ToolTip1.SetToolTip(LBnN2, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBnN3_MouseLeave(sender As Object, e As EventArgs) Handles CBnN3.MouseLeave, LBnN3.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBnN3_MouseEnter(sender As Object, e As EventArgs) Handles CBnN3.MouseEnter, LBnN3.MouseEnter
        ' Same caption split as LBnN1, for the third pair.
        ToolTipFont = LBnN3.Font : ToolTipCLRB = LBnN3.BackColor : ToolTipCLRF = LBnN3.ForeColor
        Dim txt As String, n As Integer
        txt = LBnN3.Text
        n = txt.IndexOf("：　") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTip1.SetToolTip(CBnN3, txt.Trim)
        ToolTip1.SetToolTip(LBnN3, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBnN4_MouseLeave(sender As Object, e As EventArgs) Handles CBnN4.MouseLeave, LBnN4.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBnN4_MouseEnter(sender As Object, e As EventArgs) Handles CBnN4.MouseEnter, LBnN4.MouseEnter
        ' Same caption split as LBnN1, for the fourth pair.
        ToolTipFont = LBnN4.Font : ToolTipCLRB = LBnN4.BackColor : ToolTipCLRF = LBnN4.ForeColor
        Dim txt As String, n As Integer
        txt = LBnN4.Text
        n = txt.IndexOf("：　") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTip1.SetToolTip(CBnN4, txt.Trim)
        ToolTip1.SetToolTip(LBnN4, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBnN5_MouseLeave(sender As Object, e As EventArgs) Handles CBnN5.MouseLeave, LBnN5.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBnN5_MouseEnter(sender As Object, e As EventArgs) Handles CBnN5.MouseEnter, LBnN5.MouseEnter
        ' Same caption split as LBnN1, for the fifth pair.
        ToolTipFont = LBnN5.Font : ToolTipCLRB = LBnN5.BackColor : ToolTipCLRF = LBnN5.ForeColor
        Dim txt As String, n As Integer
        txt = LBnN5.Text
        n = txt.IndexOf("：　") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTip1.SetToolTip(CBnN5, txt.Trim)
        ToolTip1.SetToolTip(LBnN5, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LBn020_MouseLeave(sender As Object, e As EventArgs) Handles CBn020.MouseLeave, LBn020.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBn020_MouseEnter(sender As Object, e As EventArgs) Handles CBn020.MouseEnter, LBn020.MouseEnter
        ' Takes the help from the label even when the check box raised the event, so both controls
        ' show the same tip.
        Dim lbl As Label = LBn020, txt As String, n As Integer
        txt = lbl.Text
        ' Skips "→" and the one character after it. Example: "abc→ Arial" gives 3 + 2 = 5, and
        ' Substring returns "Arial". Trim then removes any remaining spaces.
        n = txt.IndexOf("→") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTipFont = lbl.Font : ToolTipCLRB = lbl.BackColor : ToolTipCLRF = lbl.ForeColor
        ToolTip1.SetToolTip(CBn020, txt.Trim)
        ToolTip1.SetToolTip(LBn020, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBn080_MouseLeave(sender As Object, e As EventArgs) Handles CBn080.MouseLeave, LBn080.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBn080_MouseEnter(sender As Object, e As EventArgs) Handles CBn080.MouseEnter, LBn080.MouseEnter
        ' Same extraction as LBn020, for the LBn080 pair.
        Dim lbl As Label = LBn080, txt As String, n As Integer
        txt = lbl.Text
        n = txt.IndexOf("→") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTipFont = lbl.Font : ToolTipCLRB = lbl.BackColor : ToolTipCLRF = lbl.ForeColor
        ToolTip1.SetToolTip(CBn080, txt.Trim)
        ToolTip1.SetToolTip(LBn080, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBn100_MouseLeave(sender As Object, e As EventArgs) Handles CBn100.MouseLeave, LBn100.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBn100_MouseEnter(sender As Object, e As EventArgs) Handles CBn100.MouseEnter, LBn100.MouseEnter
        ' Same extraction as LBn020, for the LBn100 pair.
        Dim lbl As Label = LBn100, txt As String, n As Integer
        txt = lbl.Text
        n = txt.IndexOf("→") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTipFont = lbl.Font : ToolTipCLRB = lbl.BackColor : ToolTipCLRF = lbl.ForeColor
        ToolTip1.SetToolTip(CBn100, txt.Trim)
        ToolTip1.SetToolTip(LBn100, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub LBn160_MouseLeave(sender As Object, e As EventArgs) Handles CBn160.MouseLeave, LBn160.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub LBn160_MouseEnter(sender As Object, e As EventArgs) Handles CBn160.MouseEnter, LBn160.MouseEnter
        ' Same extraction as LBn020, for the LBn160 pair.
        Dim lbl As Label = LBn160, txt As String, n As Integer
        txt = lbl.Text
        n = txt.IndexOf("→") + 2
        txt = txt.Substring(n, txt.Length - n)
        ToolTipFont = lbl.Font : ToolTipCLRB = lbl.BackColor : ToolTipCLRF = lbl.ForeColor
        ToolTip1.SetToolTip(CBn160, txt.Trim)
        ToolTip1.SetToolTip(LBn160, txt.Trim)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Includes LbsRdix, whose enter handler is LbsRdix_MouseEnter below.
    ''' </summary>
    Private Sub LBsS_MouseLeave(sender As Object, e As EventArgs) Handles LbsHexa.MouseLeave, LbsOcta.MouseLeave, LbsDeci.MouseLeave, LbsBina.MouseLeave, LbsRdix.MouseLeave
        DialogToolTipHide()
    End Sub
    ''' <summary>
    ''' Builds two tooltips: the sample label's own text in ToolTip1, and in ToolTip2 a note that a
    ''' right-click changes the font, plus the font now set for that base.
    ''' </summary>
    Private Sub LBsS_MouseEnter(sender As Object, e As EventArgs) Handles LbsHexa.MouseEnter, LbsOcta.MouseEnter, LbsDeci.MouseEnter, LbsBina.MouseEnter
        Dim lbls() As Label
        Dim txt As String, tgt As Integer
        Dim ns() As String
        Dim tip As String
        Dim lbl As Label = sender
        txt = lbl.Text
        ' Captions longer than 75 characters are replaced by a fixed notice, "too long for this
        ' example". A caption of exactly 75 characters is kept.
        If 75 < txt.Length Then txt = "<この例示用には長すぎます>"
        ToolTipFont = lbl.Font
        ToolTipCLRB = sender.BackColor : ToolTipCLRF = sender.Forecolor
        ToolTip1.SetToolTip(sender, txt)
        ' Maps the label to 0 to 3 in the order binary, octal, decimal, hexadecimal. Both lbls and
        ' ns below use the same order, and an unmatched name falls back to 0.
        tgt = 0
        Select Case lbl.Name
            Case LbsBina.Name
                tgt = 0
            Case LbsOcta.Name
                tgt = 1
            Case LbsDeci.Name
                tgt = 2
            Case LbsHexa.Name
                tgt = 3
        End Select
        lbls = New Label() {LBn020, LBn080, LBn100, LBn160}
        ' Base numbers in full-width digits, used to build the message "the font for base-N
        ' numbers can also be changed by right-clicking here".
        ns = New String() {"２", "８", "１０", "１６"}
        txt = ns(tgt) + "進数のフォントは、ここを右クリックしても変更できます。"
        ' Starts from the label's current ToolTip2 text, which is passed with the message to
        ' FontChangerToolTipMessage before the font name is added.
        tip = ToolTip2.GetToolTip(lbl)
        FontChangerToolTipMessage(txt, tip)
        ' Adds a new line with "current font:" and the font name of the matching LBn label, for
        ' example LBn100's font when tgt is 2.
        ToolTip2.SetToolTip(lbl, tip + vbCrLf + "現在の設定フォント：" + lbls(tgt).Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Like LBsS_MouseEnter, but the font shown belongs to whichever radix option is checked, not
    ''' to a fixed label.
    ''' </summary>
    Private Sub LbsRdix_MouseEnter(sender As Object, e As EventArgs) Handles LbsRdix.MouseEnter
        Dim lbls() As Label
        Dim txt As String, tgt As Integer
        Dim tip As String
        Dim lbl As Label = sender
        txt = lbl.Text
        If 75 < txt.Length Then txt = "<この例示用には長すぎます>"
        ToolTipFont = lbl.Font
        ToolTipCLRB = sender.BackColor : ToolTipCLRF = sender.Forecolor
        ToolTip1.SetToolTip(sender, txt)
        tgt = 0
        ' Select Case True takes the first checked rbRadix button. If none is checked, tgt stays 0
        ' and LBnN1's font is shown.
        Select Case True
            Case rbRadix1.Checked
                tgt = 0
            Case rbRadix2.Checked
                tgt = 1
            Case rbRadix3.Checked
                tgt = 2
            Case rbRadix4.Checked
                tgt = 3
            Case rbRadix5.Checked
                tgt = 4
        End Select
        ' Must stay in the same order as rbRadix1 to rbRadix5, because tgt indexes this array
        ' directly.
        lbls = New Label() {LBnN1, LBnN2, LBnN3, LBnN4, LBnN5}
        txt = "現在選択中の基数法のフォントは、ここを右クリックしても変更できます。"
        tip = ToolTip2.GetToolTip(lbl)
        FontChangerToolTipMessage(txt, tip)
        ToolTip2.SetToolTip(lbl, tip + vbCrLf + "現在の設定フォント：" + lbls(tgt).Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub


    Private Sub rbRadixS_MouseLeave(sender As Object, e As EventArgs) Handles rbdBina00.MouseLeave, rbdBina01.MouseLeave, rbdBina02.MouseLeave, rbdBina05.MouseLeave, rbdOcta05.MouseLeave, rbdOcta00.MouseLeave, rbdOcta01.MouseLeave, rbdOcta02.MouseLeave, rbdHexa01.MouseLeave, rbdHexa05.MouseLeave, rbdHexa02.MouseLeave, rbdHexa00.MouseLeave,
        rbdBina08.MouseLeave, rbdBina12.MouseLeave, rbdBina11.MouseLeave, rbdBina07.MouseLeave, rbdOcta08.MouseLeave, rbdOcta07.MouseLeave, rbdHexa08.MouseLeave, rbdHexa12.MouseLeave, rbdHexa11.MouseLeave, rbdHexa07.MouseLeave,
        rbdBina03.MouseLeave, rbdBina09.MouseLeave, rbdBina13.MouseLeave, rbdOcta09.MouseLeave, rbdOcta03.MouseLeave, rbdHexa03.MouseLeave, rbdHexa09.MouseLeave, rbdHexa13.MouseLeave,
        rbdBina10.MouseLeave, rbdOcta10.MouseLeave, rbdHexa14.MouseLeave, rbdBina14.MouseLeave, rbdBina04.MouseLeave, rbdOcta04.MouseLeave, rbdHexa10.MouseLeave, rbdHexa04.MouseLeave, rbdBina06.MouseLeave, rbdOcta06.MouseLeave, rbdHexa06.MouseLeave,
        rbmnCmpl2.MouseLeave, rbmnCmpl3.MouseLeave, rbmnCmpl1.MouseLeave, rbmnCmpl0.MouseLeave,
        rbdDeci06.MouseLeave, rbdDeci00.MouseLeave, rbdDeci14.MouseLeave, rbdDeci11.MouseLeave, rbdDeci12.MouseLeave, rbdDeci13.MouseLeave, rbdDeci07.MouseLeave, rbdDeci08.MouseLeave, rbdDeci09.MouseLeave, rbdDeci03.MouseLeave, rbdDeci01.MouseLeave, rbdDeci02.MouseLeave, rbdDeci05.MouseLeave, rbdDeci10.MouseLeave, rbdDeci04.MouseLeave,
        rbdRadix5.MouseLeave, rbdRadix0.MouseLeave, rbdRadix6.MouseLeave, rbdRadix2.MouseLeave, rbdRadix3.MouseLeave, rbdRadix1.MouseLeave, rbdRadix4.MouseLeave,
        rbsRdix1.MouseLeave, rbsRdix0.MouseLeave, rbhxCmpl1.MouseLeave, rbhxCmpl0.MouseLeave,
        rbcRdix2.MouseLeave, rbcRdix0.MouseLeave, rbcRdix3.MouseLeave, rbcRdix1.MouseLeave,
        rbdOcta11.MouseLeave, rbdOcta12.MouseLeave, rbdOcta14.MouseLeave, rbdOcta13.MouseLeave,
        rbdpCmplPOSITIVE.MouseLeave, rbdpCmplNEGATIVE.MouseLeave, rbdpRdixNEGATIVE.MouseLeave, rbdpRdixPOSITIVE.MouseLeave
        ' Single leave handler for all the radix, complement and sign option buttons listed above.
        DialogToolTipHide()
    End Sub
    Private Sub rbRadixS_MouseEnter(sender As Object, e As EventArgs) Handles rbdBina00.MouseEnter, rbdBina01.MouseEnter, rbdBina02.MouseEnter, rbdBina05.MouseEnter, rbdOcta05.MouseEnter, rbdOcta00.MouseEnter, rbdOcta01.MouseEnter, rbdOcta02.MouseEnter, rbdHexa01.MouseEnter, rbdHexa05.MouseEnter, rbdHexa02.MouseEnter, rbdHexa00.MouseEnter,
        rbdBina08.MouseEnter, rbdBina12.MouseEnter, rbdBina11.MouseEnter, rbdBina07.MouseEnter, rbdOcta08.MouseEnter, rbdOcta07.MouseEnter, rbdHexa08.MouseEnter, rbdHexa12.MouseEnter, rbdHexa11.MouseEnter, rbdHexa07.MouseEnter,
        rbdBina03.MouseEnter, rbdBina09.MouseEnter, rbdBina13.MouseEnter, rbdOcta09.MouseEnter, rbdOcta03.MouseEnter, rbdHexa03.MouseEnter, rbdHexa09.MouseEnter, rbdHexa13.MouseEnter,
        rbdBina10.MouseEnter, rbdOcta10.MouseEnter, rbdHexa14.MouseEnter, rbdBina14.MouseEnter, rbdBina04.MouseEnter, rbdOcta04.MouseEnter, rbdHexa10.MouseEnter, rbdHexa04.MouseEnter, rbdBina06.MouseEnter, rbdOcta06.MouseEnter, rbdHexa06.MouseEnter,
        rbmnCmpl2.MouseEnter, rbmnCmpl3.MouseEnter, rbmnCmpl1.MouseEnter, rbmnCmpl0.MouseEnter,
        rbdDeci06.MouseEnter, rbdDeci00.MouseEnter, rbdDeci14.MouseEnter, rbdDeci11.MouseEnter, rbdDeci12.MouseEnter, rbdDeci13.MouseEnter, rbdDeci07.MouseEnter, rbdDeci08.MouseEnter, rbdDeci09.MouseEnter, rbdDeci03.MouseEnter, rbdDeci01.MouseEnter, rbdDeci02.MouseEnter, rbdDeci05.MouseEnter, rbdDeci10.MouseEnter, rbdDeci04.MouseEnter,
        rbdRadix5.MouseEnter, rbdRadix0.MouseEnter, rbdRadix6.MouseEnter, rbdRadix2.MouseEnter, rbdRadix3.MouseEnter, rbdRadix1.MouseEnter, rbdRadix4.MouseEnter,
        rbsRdix1.MouseEnter, rbsRdix0.MouseEnter, rbhxCmpl1.MouseEnter, rbhxCmpl0.MouseEnter,
        rbcRdix2.MouseEnter, rbcRdix0.MouseEnter, rbcRdix3.MouseEnter, rbcRdix1.MouseEnter,
        rbdOcta11.MouseEnter, rbdOcta12.MouseEnter, rbdOcta14.MouseEnter, rbdOcta13.MouseEnter,
        rbdpCmplPOSITIVE.MouseEnter, rbdpCmplNEGATIVE.MouseEnter, rbdpRdixNEGATIVE.MouseEnter, rbdpRdixPOSITIVE.MouseEnter
        ' Reads the properties late-bound, so any control in the list works as long as it has
        ' Font, BackColor and ForeColor.
        ToolTipFont = sender.Font
        ToolTipCLRB = sender.BackColor
        ToolTipCLRF = sender.Forecolor
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub RadixS_MouseLeave(sender As Object, e As EventArgs) Handles TbkCmpl.MouseLeave, cbdpCmplSyousu.MouseLeave, ButtonCmplByte.MouseLeave, ButtonCmplWord.MouseLeave, ButtonCmplDword.MouseLeave, ButtonCmplQword.MouseLeave, LBLUpDnCmpl.MouseLeave, LbkCmpl.MouseLeave,
        LabelBODH01.MouseLeave, LabelBODH02.MouseLeave, LabelBODH03.MouseLeave, LabelBODH04.MouseLeave, LabelBODH05.MouseLeave, CheckBoxCmplALL.MouseLeave,
        TbkRdix.MouseLeave, CheckBoxRdixALL.MouseLeave, cbdpRdixSyousu.MouseLeave, LBLUpDnRdix.MouseLeave, LbkRdix.MouseLeave,
        LabelRadix01.MouseLeave, LabelRadix02.MouseLeave, LabelRadix03.MouseLeave, LabelRadix04.MouseLeave, LabelRadix05.MouseLeave
        DialogToolTipHide()
    End Sub
    Private Sub RadixS_MouseEnter(sender As Object, e As EventArgs) Handles TbkCmpl.MouseEnter, cbdpCmplSyousu.MouseEnter, ButtonCmplByte.MouseEnter, ButtonCmplWord.MouseEnter, ButtonCmplDword.MouseEnter, ButtonCmplQword.MouseEnter, LBLUpDnCmpl.MouseEnter, LbkCmpl.MouseEnter,
        LabelBODH01.MouseEnter, LabelBODH02.MouseEnter, LabelBODH03.MouseEnter, LabelBODH04.MouseEnter, LabelBODH05.MouseEnter, CheckBoxCmplALL.MouseEnter,
        TbkRdix.MouseEnter, CheckBoxRdixALL.MouseEnter, cbdpRdixSyousu.MouseEnter, LBLUpDnRdix.MouseEnter, LbkRdix.MouseEnter,
        LabelRadix01.MouseEnter, LabelRadix02.MouseEnter, LabelRadix03.MouseEnter, LabelRadix04.MouseEnter, LabelRadix05.MouseEnter
        ' Sets no font or colours, so the tip uses the values left by the last handler that set
        ' them.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    Private Sub RBxs_CheckedChanged(sender As Object, e As EventArgs) Handles RBx1.CheckedChanged, RBx2.CheckedChanged, RBx3.CheckedChanged, RBx4.CheckedChanged, RBx5.CheckedChanged
        ' Until Initialized is True, changes are ignored, so Checked values set while the form is
        ' being built do not call RBXS_Change.
        If Initialized = False Then Exit Sub
        ' Runs both for the button that lost the check and the one that gained it, so RBXS_Change
        ' is called twice per switch.
        RBXS_Change()
        colorBack = DirectCast(sender, RadioButton).BackColor
    End Sub
End Class
