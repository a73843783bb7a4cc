' Drives the hover help of this dialog. Each MouseEnter handler picks a source label, copies its
' font and colours into the shared ToolTipFont, ToolTipCLRB and ToolTipCLRF fields, often rewrites
' the control's ToolTip1 or ToolTip2 text, and then passes both tooltip texts and the sender's Tag
' to DialogToolTipShow. The state of CheckBoxSetteiToolTip chooses the path: Checked lets the two
' ToolTip components show their own balloons, Indeterminate switches them off and shows the
' DialogToolTip1 and DialogToolTip2 popups instead, and Unchecked shows nothing. Every MouseLeave
' handler calls DialogToolTipHide, which closes both popups and re-applies the same Active
' settings. For the kanji groups, TT1Bound sets the TT1BoundL and TT1BoundR flags from iCBkc, the
' text and Tag are built from them, and TT1Clear resets them; the shared style fields must be
' written before DialogToolTipShow runs, since DialogToolTip1Show reads them.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checkbox array searched by Name in CheckBoxKanjiBunkaKenS_MouseEnter, whose index is then
    ''' used unchanged on LBF2. Entry i must therefore sit beside LBF2(i), and the array must be
    ''' filled before the first hover, because reading Length on Nothing throws.
    ''' </summary>
    Dim CBF2 As CheckBox()

#Region "ツールチップ表示関連"
    ''' <summary>
    ''' The hovered label is its own tooltip source. Its font and colours become the popup style,
    ''' and its current text is set as the ToolTip1 text, so the popup shows what the label displays
    ''' at the moment of the hover.
    ''' </summary>
    Private Sub LBxc_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBxc0.MouseEnter,
                                                                                                LBxc1.MouseEnter,
                                                                                                LBxc2.MouseEnter,
                                                                                                LBxc3.MouseEnter,
                                                                                                LBxc4.MouseEnter,
                                                                                                LBxc5.MouseEnter,
                                                                                                LBxc6.MouseEnter,
                                                                                                LBxc7.MouseEnter
        ' DirectCast assumes every handled sender is a Label, which holds for LBxc0 to LBxc7.
        Dim LBxw As Label = DirectCast(sender, Label)
        ToolTipFont = LBxw.Font
        ToolTipCLRB = LBxw.BackColor
        ToolTipCLRF = LBxw.ForeColor
        'TTおかしいときは、ここでTTをセットする方が良さそう
        ToolTip1.SetToolTip(LBxw, LBxw.Text)

        ' sender.tag is read through late binding because sender is typed Object. The Tag is
        ' forwarded as the third argument and ends up on DialogToolTip1.Label1.Tag when the
        ' Indeterminate path runs.
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Leaving any of the eleven radio buttons RBxp0 to RBxpA only closes the popups and resets the
    ''' Active flags.
    ''' </summary>
    Private Sub RBxp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBxp0.MouseLeave,
                                                                                            RBxp1.MouseLeave,
                                                                                            RBxp2.MouseLeave,
                                                                                            RBxp3.MouseLeave,
                                                                                            RBxp4.MouseLeave,
                                                                                            RBxp5.MouseLeave,
                                                                                            RBxp6.MouseLeave,
                                                                                            RBxp7.MouseLeave,
                                                                                            RBxp8.MouseLeave,
                                                                                            RBxp9.MouseLeave,
                                                                                            RBxpA.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' A radio button takes no style of its own here. It borrows the font, colours and text of the
    ''' LBxp label at the same array index, found by matching its Name in RBxp, so RBxp and LBxp
    ''' must be in the same order.
    ''' </summary>
    Private Sub RBxp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBxp0.MouseEnter,
                                                                                            RBxp1.MouseEnter,
                                                                                            RBxp2.MouseEnter,
                                                                                            RBxp3.MouseEnter,
                                                                                            RBxp4.MouseEnter,
                                                                                            RBxp5.MouseEnter,
                                                                                            RBxp6.MouseEnter,
                                                                                            RBxp7.MouseEnter,
                                                                                            RBxp8.MouseEnter,
                                                                                            RBxp9.MouseEnter,
                                                                                            RBxpA.MouseEnter
        Dim RBxw As RadioButton = DirectCast(sender, RadioButton)
        ' Stays 0 when no entry in RBxp has the sender's name, so LBxp(0) then supplies the style
        ' and text.
        Dim ctrack As Integer = 0
        For ctr_rbxp As Integer = 0 To RBxp.Length - 1
            If RBxp(ctr_rbxp).Name = RBxw.Name Then
                ctrack = ctr_rbxp
                ' Writing RBxp.Length into the loop variable ends the loop after this pass, since
                ' Next adds one and the value lies past Length - 1. For example, with 11 buttons a
                ' match at index 3 sets it to 11, Next makes it 12, and the loop exits.
                ctr_rbxp = RBxp.Length
            End If
        Next
        ToolTipFont = LBxp(ctrack).Font
        ToolTipCLRB = LBxp(ctrack).BackColor
        ToolTipCLRF = LBxp(ctrack).ForeColor
        ' The ToolTip1 text is rewritten on every hover, so it follows any later change to the
        ' paired label's text.
        ToolTip1.SetToolTip(RBxw, LBxp(ctrack).Text)

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LBxp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBxp0.MouseLeave,
                                                                                             LBxp1.MouseLeave,
                                                                                             LBxp2.MouseLeave,
                                                                                             LBxp3.MouseLeave,
                                                                                             LBxp4.MouseLeave,
                                                                                             LBxp5.MouseLeave,
                                                                                             LBxp6.MouseLeave,
                                                                                             LBxp7.MouseLeave,
                                                                                             LBxp8.MouseLeave,
                                                                                             LBxp9.MouseLeave,
                                                                                             LBxpA.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Same as the LBxc handler, except that focus is moved to Panel5 before the popup call.
    ''' </summary>
    Private Sub LBxp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBxp0.MouseEnter,
                                                                                            LBxp1.MouseEnter,
                                                                                            LBxp2.MouseEnter,
                                                                                            LBxp3.MouseEnter,
                                                                                            LBxp4.MouseEnter,
                                                                                            LBxp5.MouseEnter,
                                                                                            LBxp6.MouseEnter,
                                                                                            LBxp7.MouseEnter,
                                                                                            LBxp8.MouseEnter,
                                                                                            LBxp9.MouseEnter,
                                                                                            LBxpA.MouseEnter
        Dim LBxw As Label = DirectCast(sender, Label)
        ToolTipFont = LBxw.Font
        ToolTipCLRB = LBxw.BackColor
        ToolTipCLRF = LBxw.ForeColor
        ToolTip1.SetToolTip(LBxw, LBxw.Text)
        Panel5.Focus()

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Only the Indeterminate branch uses the two texts and the Tag. Checked re-enables the ToolTip
    ''' components, so Windows Forms shows their own balloons and no custom popup appears. Unchecked
    ''' disables both, so nothing is shown.
    ''' </summary>
    Private Sub DialogToolTipShow(ByVal ToolTipText1 As String, ByVal ToolTipText2 As String, ByVal ToolTipTag As String)
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Indeterminate
                ToolTip1.Active = False
                ToolTip2.Active = False
                ' Popup 1 carries the ToolTip1 text with the stored style and the hovered
                ' control's Tag, and popup 2 carries the ToolTip2 text. A control with only one
                ' non-empty text gets only that popup.
                If ToolTipText1 <> "" Then DialogToolTip1Show(ToolTipText1, ToolTipTag)
                If ToolTipText2 <> "" Then DialogToolTip2Show(ToolTipText2)
            Case CheckState.Unchecked
                ToolTip1.Active = False
                ToolTip2.Active = False
        End Select
    End Sub

    ''' <summary>
    ''' Shows the styled popup below the cursor, using the three style fields the caller filled in.
    ''' An empty text returns before anything is closed, so an earlier popup is left as it was.
    ''' </summary>
    Private Sub DialogToolTip1Show(ByVal ToolTipText1 As String, ByVal ToolTipTag As String)
        If ToolTipText1 = "" Then Exit Sub
        ' The popup from an earlier hover is closed and disposed first, then styled, filled and
        ' moved for the new text.
        DialogToolTip1.Close()
        DialogToolTip1.Dispose()
        DialogToolTip1.Visible = False
        DialogToolTip1.Label1.BackColor = ToolTipCLRB
        DialogToolTip1.Label1.ForeColor = ToolTipCLRF
        DialogToolTip1.Label1.Font = ToolTipFont
        DialogToolTip1.Label1.Text = ToolTipText1
        'タグで何が対象となるのかをDialogToolTip1.Label1に引き継ぐ
        'ToolTip1はタグに文字入れるとエラーになるみたい
        DialogToolTip1.Label1.Tag = ToolTipTag

        ' Placed 20 pixels below the cursor in screen coordinates. For example, a cursor at (400,
        ' 300) puts the popup's top-left corner at (400, 320).
        DialogToolTip1.Location = New Point(MousePosition.X, MousePosition.Y + 20)
        DialogToolTip1.Visible = True
        DialogToolTip1.Show()
        ' Me.Select is called after Show to hand activation back to this dialog once the popup is
        ' visible.
        Me.Select()
    End Sub
    ''' <summary>
    ''' Shows the plain second popup above the cursor when it fits, or else below it. Unlike popup
    ''' 1, it uses none of the style fields and no caller Tag.
    ''' </summary>
    Private Sub DialogToolTip2Show(ByVal ToolTipText2 As String)
        If ToolTipText2 = "" Then Exit Sub
        DialogToolTip2.Close()
        DialogToolTip2.Dispose()
        DialogToolTip2.Visible = False
        DialogToolTip2.Label1.Text = ToolTipText2
        ' Fits-above test against the screen top. A cursor Y of 300 with a 60-pixel popup gives
        ' 240 >= 0, so the popup goes above with its top at 300 - 60 - 5 = 235. A cursor Y of 40
        ' gives -20, so it goes below with its top at 40 + 20 = 60. X is shifted 15 pixels left in
        ' both cases.
        If MousePosition.Y - DialogToolTip2.Height >= 0 Then '上部表示可能
            ' Label1.Tag records which side was chosen: HIGH for above, LOW for below.
            DialogToolTip2.Label1.Tag = "HIGH"
            DialogToolTip2.Location = New Point(MousePosition.X - 15, MousePosition.Y - DialogToolTip2.Height - 5)
        Else   '下部表示
            DialogToolTip2.Label1.Tag = "LOW"
            DialogToolTip2.Location = New Point(MousePosition.X - 15, MousePosition.Y + 15 + 5)
        End If
        DialogToolTip2.Visible = True
        DialogToolTip2.Show()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Variant of popup 2 that is placed against a given screen point and control height instead of
    ''' the cursor. It also closes popup 1 first.
    ''' </summary>
    Private Sub DialogToolTip2ShowNumUpDn(ByVal ToolTipText2 As String, ByVal p As Point, ByVal ControlHeight As Integer)
        If ToolTipText2 = "" Then Exit Sub
        DialogToolTip1.Close()
        DialogToolTip1.Dispose()
        DialogToolTip1.Visible = False
        DialogToolTip2.Close()
        DialogToolTip2.Dispose()
        DialogToolTip2.Visible = False
        DialogToolTip2.Label1.Text = ToolTipText2

        ' Same fit test as DialogToolTip2Show, but without the 5-pixel gap. With p = (100, 30), a
        ' 50-pixel popup and ControlHeight 20, 30 - 50 = -20 fails, so the popup goes below at
        ' (85, 50). With p.Y = 200 it goes above at (85, 150).
        If p.Y - DialogToolTip2.Height >= 0 Then '上部表示可能
            DialogToolTip2.Label1.Tag = "HIGH"
            DialogToolTip2.Location = New Point(p.X - 15, p.Y - DialogToolTip2.Height)
        Else   '下部表示
            DialogToolTip2.Label1.Tag = "LOW"
            DialogToolTip2.Location = New Point(p.X - 15, p.Y + ControlHeight)
        End If
        DialogToolTip2.Visible = True
        DialogToolTip2.Show()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Every MouseLeave handler in this file calls this. Closing both popups does not depend on the
    ''' checkbox, while the Active settings repeat DialogToolTipShow's mapping, so a change to
    ''' CheckBoxSetteiToolTip also takes effect on leave.
    ''' </summary>
    Private Sub DialogToolTipHide()
        DialogToolTip1.Close()
        DialogToolTip1.Dispose()
        DialogToolTip2.Close()
        DialogToolTip2.Dispose()

        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Indeterminate
                ToolTip1.Active = False
                ToolTip2.Active = False
            Case CheckState.Unchecked
                ToolTip1.Active = False
                ToolTip2.Active = False
        End Select
    End Sub
#End Region

#Region "リストボックス関連"
    ''' <summary>
    ''' Leave handler for LBx01 to LBx05.
    ''' </summary>
    Private Sub LabelSyoGenGoS_MouseLeave(sender As Object, e As System.EventArgs) Handles LBx01.MouseLeave,
                                                                                           LBx02.MouseLeave,
                                                                                           LBx03.MouseLeave,
                                                                                           LBx04.MouseLeave,
                                                                                           LBx05.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Only the style comes from the matching LBF1 entry. The tooltip texts are used as already set
    ''' on the label, unlike the kanji handlers, which rebuild them.
    ''' </summary>
    Private Sub LabelSyoGenGoS_MouseEnter(sender As Object, e As System.EventArgs) Handles LBx01.MouseEnter,
                                                                                          LBx02.MouseEnter,
                                                                                          LBx03.MouseEnter,
                                                                                          LBx04.MouseEnter,
                                                                                          LBx05.MouseEnter
        Dim LBxw As Label = DirectCast(sender, Label)
        Dim ctrack As Integer = 0
        ' The loop does not stop at a match, so with duplicate names the last one wins. With no
        ' match, ctrack stays 0 and LBF1(0) styles the popup.
        For ctr_rbx01 As Integer = 0 To LBF1.Length - 1
            If LBxw.Name = LBF1(ctr_rbx01).Name Then
                ctrack = ctr_rbx01
            End If
        Next
        ToolTipCLRB = LBF1(ctrack).BackColor
        ToolTipCLRF = LBF1(ctrack).ForeColor
        ToolTipFont = LBF1(ctrack).Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        ' Panel1 receives focus after the popup call, so in Indeterminate mode this follows the
        ' Me.Select inside the show routines.
        Panel1.Focus()
    End Sub

    Private Sub CheckBoxSyoGenGoS_MouseLeave(sender As Object, e As System.EventArgs) Handles CBx01.MouseLeave,
                                                                                             CBx02.MouseLeave,
                                                                                             CBx03.MouseLeave,
                                                                                             CBx04.MouseLeave,
                                                                                             CBx05.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' CBx01 to CBx05 take their popup style from the LBF1 label whose index matches their position
    ''' in CBF1, so CBF1 and LBF1 must stay in the same order.
    ''' </summary>
    Private Sub CheckBoxSyoGenGoS_MouseEnter(sender As Object, e As System.EventArgs) Handles CBx01.MouseEnter,
                                                                                            CBx02.MouseEnter,
                                                                                            CBx03.MouseEnter,
                                                                                            CBx04.MouseEnter,
                                                                                            CBx05.MouseEnter
        Dim RBxw As CheckBox = DirectCast(sender, CheckBox)
        Dim ctrack As Integer = 0
        For ctr_rbx01 As Integer = 0 To CBF1.Length - 1
            If RBxw.Name = CBF1(ctr_rbx01).Name Then
                ctrack = ctr_rbx01
            End If
        Next
        ToolTipCLRB = LBF1(ctrack).BackColor
        ToolTipCLRF = LBF1(ctrack).ForeColor
        ToolTipFont = LBF1(ctrack).Font
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus()
    End Sub

    Private Sub LabelKanjiBunkaKenS_MouseLeave(sender As Object, e As System.EventArgs) Handles LBk01.MouseLeave,
                                                                                                LBk02.MouseLeave,
                                                                                                LBk03.MouseLeave,
                                                                                                LBk04.MouseLeave,
                                                                                                LBk05.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Kanji label hover: finds the LBF2 index, asks TT1Bound for the two flags, encodes them in
    ''' the sender's Tag and may stack the ToolTip1 text one character per line before the popup is
    ''' shown.
    ''' </summary>
    Private Sub LabelKanjiBunkaKenS_MouseEnter(sender As Object, e As System.EventArgs) Handles LBk01.MouseEnter,
                                                                                               LBk02.MouseEnter,
                                                                                               LBk03.MouseEnter,
                                                                                               LBk04.MouseEnter,
                                                                                               LBk05.MouseEnter
        Dim LBxw As Label = DirectCast(sender, Label)
        Dim ctrack As Integer = 0
        For ctr_rbxp As Integer = 0 To LBF2.Length - 1
            If LBxw.Name = LBF2(ctr_rbxp).Name Then
                ctrack = ctr_rbxp
            End If
        Next
        ToolTipCLRB = LBF2(ctrack).BackColor
        ToolTipCLRF = LBF2(ctrack).ForeColor
        ToolTipFont = LBF2(ctrack).Font

        ' TT1Bound numbers these groups 5 to 9, so the 0-based index is shifted by 5. For example,
        ' the third label (ctrack 2) becomes n = 7 and reads column 2 of rows 15, 16 and 43 of
        ' iCBkc.
        TT1Bound(ctrack + 5)
        ' The Tag holds the group name and the two flags as Boolean text, left flag first; for
        ' example, KanjiBunkaKen,True,False when only the left flag is set. It must be written
        ' before sender.tag is read below, since DialogToolTipShow forwards it to popup 1.
        LBxw.Tag = "KanjiBunkaKen," & TT1BoundL.ToString & "," & TT1BoundR.ToString
        Dim sTmp1 As String = LBF2(ctrack).Text
        ' With both flags set, the text is stacked one character per line, so ABC becomes A, B and
        ' C joined by CR LF. And is a logical And on these Booleans. This branch expects at least
        ' one character, since Substring(0, 1) needs one.
        If TT1BoundL And TT1BoundR Then
            Dim sTmp2 As String = sTmp1.Substring(0, 1)
            For i As Integer = 1 To sTmp1.Length - 1
                sTmp2 = sTmp2 & vbCrLf & sTmp1.Substring(i, 1)
            Next
            sTmp1 = sTmp2
        End If

        ' LBF2(ctrack) is the hovered label when names are unique, so GetToolTip(sender) below
        ' reads back this rewritten text.
        ToolTip1.SetToolTip(LBF2(ctrack), sTmp1)
        ' The flags are reset once the Tag and text are built, so the next hover starts with both
        ' False even if TT1Bound returns early.
        TT1Clear()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus()
    End Sub

    Private Sub CheckBoxKanjiBunkaKenS_MouseLeave(sender As Object, e As System.EventArgs) Handles CBk01.MouseLeave,
                                                                                                   CBk02.MouseLeave,
                                                                                                   CBk03.MouseLeave,
                                                                                                   CBk04.MouseLeave,
                                                                                                   CBk05.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Works like the label handler, but the match is made in CBF2. Text and style still come from
    ''' LBF2 at that index, while the rewritten text and the Tag are stored on the checkbox.
    ''' </summary>
    Private Sub CheckBoxKanjiBunkaKenS_MouseEnter(sender As Object, e As System.EventArgs) Handles CBk01.MouseEnter,
                                                                                                  CBk02.MouseEnter,
                                                                                                  CBk03.MouseEnter,
                                                                                                  CBk04.MouseEnter,
                                                                                                  CBk05.MouseEnter
        Dim RBxw As CheckBox = DirectCast(sender, CheckBox)
        Dim ctrack As Integer = 0
        For ctr_rbxp As Integer = 0 To CBF2.Length - 1
            If RBxw.Name = CBF2(ctr_rbxp).Name Then
                ctrack = ctr_rbxp
            End If
        Next
        ToolTipCLRB = LBF2(ctrack).BackColor
        ToolTipCLRF = LBF2(ctrack).ForeColor
        ToolTipFont = LBF2(ctrack).Font

        ' Uses the same shift by 5 as the label handler, so a checkbox and its label at one index
        ' get the same flags.
        TT1Bound(ctrack + 5)
        RBxw.Tag = "KanjiBunkaKen," & TT1BoundL.ToString & "," & TT1BoundR.ToString
        Dim sTmp1 As String = LBF2(ctrack).Text
        If TT1BoundL And TT1BoundR Then
            Dim sTmp2 As String = sTmp1.Substring(0, 1)
            For i As Integer = 1 To sTmp1.Length - 1
                sTmp2 = sTmp2 & vbCrLf & sTmp1.Substring(i, 1)
            Next
            sTmp1 = sTmp2
        End If
        ' CBF2(ctrack) is the hovered checkbox, so the stacked text becomes what
        ' GetToolTip(sender) returns below.
        ToolTip1.SetToolTip(CBF2(ctrack), sTmp1)
        TT1Clear()
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
        Panel1.Focus()
    End Sub
#End Region

#Region "ツールチップ制御"
    ''' <summary>
    ''' Clears both flags, then sets them for group n; any n other than 5 to 9, 23 and 25 leaves
    ''' both False. Before Initialized is set, it returns without touching them, so they keep their
    ''' previous values.
    ''' </summary>
    Private Sub TT1Bound(ByVal n As Integer)
        If Initialized = False Then Exit Sub
        TT1Clear()
        Select Case n
            Case 5, 6, 7, 8, 9
                ' Row 43 true sets both flags. It is checked first, and row 15 only ever adds a
                ' flag, so a true row 43 yields both regardless of rows 15 and 16.
                If iCBkc(43)(n - 5) = True Then
                    TT1BoundR = True
                    TT1BoundL = True
                End If
                ' Row 15 true sets exactly one flag, chosen by row 16: true gives the right flag,
                ' false gives the left. For example, row 15 True, row 16 False and row 43 False
                ' for the column give L True and R False.
                If iCBkc(15)(n - 5) = True Then
                    If iCBkc(16)(n - 5) = True Then
                        TT1BoundR = True
                    Else
                        TT1BoundL = True
                    End If
                End If
            ' Group 23 gets only the left flag, set when any of RBhg20, RBhg21 or RBhg22 is
            ' checked.
            Case 23
                If RBhg20.Checked Or RBhg21.Checked Or RBhg22.Checked Then
                    TT1BoundL = True
                End If
            ' Group 25 likewise gets only the left flag, set when RBmay0 is checked.
            Case 25
                If RBmay0.Checked Then
                    TT1BoundL = True
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Resets both flags. It is called at the start of TT1Bound and again after each kanji handler
    ''' has used them.
    ''' </summary>
    Private Sub TT1Clear()
        TT1BoundL = False
        TT1BoundR = False
    End Sub

    Private Sub LabelRomanS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBrom.MouseLeave,
                                                                                              LabelRoman1.MouseLeave,
                                                                                              LabelRoman2.MouseLeave,
                                                                                              CBrom.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Roman group: every sender is styled from LBrom. A caption label other than LBrom gets a
    ''' ToolTip2 text built from the hint s1, handled by FontChangerToolTipMessage, plus the current
    ''' LBrom font name. LBrom itself only moves focus to Panel1, and the checkbox CBrom skips this
    ''' block.
    ''' </summary>
    Private Sub LabelRomanS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBrom.MouseEnter,
                                                                                               LabelRoman1.MouseEnter,
                                                                                               LabelRoman2.MouseEnter,
                                                                                               CBrom.MouseEnter
        ToolTipCLRB = LBrom.BackColor
        ToolTipCLRF = LBrom.ForeColor
        ToolTipFont = LBrom.Font
        ' Only labels enter this block, so hovering CBrom shows its tooltip texts unchanged.
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBrom.Name Then
                Dim s1 As String = "ローマ数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ' The font line is set on ToolTip2 before DialogToolTipShow reads ToolTip2 back
                ' below, so the second popup lists the font in use at the moment of hovering.
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBrom.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If

        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelGreekAtticS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgrA.MouseLeave,
                                                                                                      CBgrA.MouseLeave,
                                                                                                      LabelGreekAttic.MouseLeave,
                                                                                                      LabelGreekAttic1.MouseLeave,
                                                                                                      LabelGreekAttic2.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Attic group, following the Roman handler's pattern, with LBgrA as the style and font-name
    ''' source.
    ''' </summary>
    Private Sub LabelGreekAtticS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgrA.MouseEnter,
                                                                                                  CBgrA.MouseEnter,
                                                                                                  LabelGreekAttic.MouseEnter,
                                                                                                  LabelGreekAttic1.MouseEnter,
                                                                                                  LabelGreekAttic2.MouseEnter
        ToolTipCLRB = LBgrA.BackColor
        ToolTipCLRF = LBgrA.ForeColor
        ToolTipFont = LBgrA.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            ' Only caption labels other than LBgrA get the font hint. LBgrA itself just moves
            ' focus to Panel1.
            If LBxw.Name <> LBgrA.Name Then
                Dim s1 As String = "ギリシア数字・アッティカ式のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBgrA.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelGreekIonianS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgrI.MouseLeave,
                                                                                                        CBgrI.MouseLeave,
                                                                                                        LabelGreekIonian.MouseLeave,
                                                                                                        LabelGreekIonian1.MouseLeave,
                                                                                                        LabelGreekIonian2.MouseLeave,
                                                                                                        LabelGreekIonian3.MouseLeave,
                                                                                                        LabelGreekIonian4.MouseLeave,
                                                                                                        LabelGreekIonian5.MouseLeave,
                                                                                                        LabelGreekIonian6.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Ionian group, following the Roman handler's pattern, with LBgrI as the source. All six
    ''' numbered caption labels and LabelGreekIonian get the font hint.
    ''' </summary>
    Private Sub LabelGreekIonianS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgrI.MouseEnter,
                                                                                                        CBgrI.MouseEnter,
                                                                                                        LabelGreekIonian.MouseEnter,
                                                                                                        LabelGreekIonian1.MouseEnter,
                                                                                                        LabelGreekIonian2.MouseEnter,
                                                                                                        LabelGreekIonian3.MouseEnter,
                                                                                                        LabelGreekIonian4.MouseEnter,
                                                                                                        LabelGreekIonian5.MouseEnter,
                                                                                                        LabelGreekIonian6.MouseEnter
        ToolTipCLRB = LBgrI.BackColor
        ToolTipCLRF = LBgrI.ForeColor
        ToolTipFont = LBgrI.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBgrI.Name Then
                Dim s1 As String = "ギリシア数字・イオニア式のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBgrI.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelCopticS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBcpt.MouseLeave,
                                                                                                 CBcpt.MouseLeave,
                                                                                                 LabelCopticC1.MouseLeave,
                                                                                                 LabelCopticC2.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Coptic group, with LBcpt as the style and font-name source. LabelCopticC1 and LabelCopticC2
    ''' get the font hint.
    ''' </summary>
    Private Sub LabelCopticS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBcpt.MouseEnter,
                                                                                             CBcpt.MouseEnter,
                                                                                              LabelCopticC1.MouseEnter,
                                                                                             LabelCopticC2.MouseEnter
        ToolTipCLRB = LBcpt.BackColor
        ToolTipCLRF = LBcpt.ForeColor
        ToolTipFont = LBcpt.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBcpt.Name Then
                Dim s1 As String = "コプト数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBcpt.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelGothicS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgth.MouseLeave,
                                                                                                            CBgth.MouseLeave,
                                                                                                            LabelGothic1.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Gothic group, with LBgth as the source. Only LabelGothic1 gets the font hint.
    ''' </summary>
    Private Sub LabelGothicS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgth.MouseEnter,
                                                                                                     CBgth.MouseEnter,
                                                                                                     LabelGothic1.MouseEnter
        ToolTipCLRB = LBgth.BackColor
        ToolTipCLRF = LBgth.ForeColor
        ToolTipFont = LBgth.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBgth.Name Then
                Dim s1 As String = "ゴート数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBgth.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelGeorgianS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgrg.MouseLeave,
                                                                                                        CBgrg.MouseLeave,
                                                                                                        LabelGeorgian1.MouseLeave,
                                                                                                        LabelGeorgian2.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Georgian group, with LBgrg as the style and font-name source for both caption labels.
    ''' </summary>
    Private Sub LabelGeorgianS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgrg.MouseEnter,
                                                                                                        CBgrg.MouseEnter,
                                                                                                        LabelGeorgian1.MouseEnter,
                                                                                                        LabelGeorgian2.MouseEnter
        ToolTipCLRB = LBgrg.BackColor
        ToolTipCLRF = LBgrg.ForeColor
        ToolTipFont = LBgrg.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBgrg.Name Then
                Dim s1 As String = "グルジア数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBgrg.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelArmenianS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBarm.MouseLeave,
                                                                                                       CBarm.MouseLeave,
                                                                                                       LabelArmenian1.MouseLeave,
                                                                                                       LabelArmenian2.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Armenian group, with LBarm as the style and font-name source for both caption labels.
    ''' </summary>
    Private Sub LabelArmenianS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBarm.MouseEnter,
                                                                                                       CBarm.MouseEnter,
                                                                                                       LabelArmenian1.MouseEnter,
                                                                                                       LabelArmenian2.MouseEnter
        ToolTipCLRB = LBarm.BackColor
        ToolTipCLRF = LBarm.ForeColor
        ToolTipFont = LBarm.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBarm.Name Then
                Dim s1 As String = "アルメニア数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBarm.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelCyrillicS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBcyr.MouseLeave,
                                                                                                     CBcyr.MouseLeave,
                                                                                                     LabelCyrillic1.MouseLeave,
                                                                                                     LabelCyrillic2.MouseLeave,
                                                                                                     LabelCyrillic3.MouseLeave,
                                                                                                     LabelCyrillic4.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Cyrillic group, with LBcyr as the source. The four numbered caption labels get the font
    ''' hint.
    ''' </summary>
    Private Sub LabelCyrillicS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBcyr.MouseEnter,
                                                                                                     CBcyr.MouseEnter,
                                                                                                     LabelCyrillic1.MouseEnter,
                                                                                                     LabelCyrillic2.MouseEnter,
                                                                                                     LabelCyrillic3.MouseEnter,
                                                                                                     LabelCyrillic4.MouseEnter
        ToolTipCLRB = LBcyr.BackColor
        ToolTipCLRF = LBcyr.ForeColor
        ToolTipFont = LBcyr.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBcyr.Name Then
                Dim s1 As String = "キリル数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBcyr.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    Private Sub LabelGlagoliticS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgla.MouseLeave,
                                                                                                         CBgla.MouseLeave,
                                                                                                         LabelGlagolitic.MouseLeave
        DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Glagolitic group, with LBgla as the source. Only LabelGlagolitic gets the font hint.
    ''' </summary>
    Private Sub LabelGlagoliticS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgla.MouseEnter,
                                                                                                         CBgla.MouseEnter,
                                                                                                        LabelGlagolitic.MouseEnter
        ToolTipCLRB = LBgla.BackColor
        ToolTipCLRF = LBgla.ForeColor
        ToolTipFont = LBgla.Font
        If TypeOf sender Is Label Then
            Dim LBxw As Label = DirectCast(sender, Label)
            If LBxw.Name <> LBgla.Name Then
                Dim s1 As String = "グラゴル数字のフォントは、ここを右クリックしても変更できます。"
                Dim s2 As String = ToolTip2.GetToolTip(LBxw)
                FontChangerToolTipMessage(s1, s2)
                ToolTip2.SetToolTip(LBxw, s2 & vbCrLf & "現在の設定フォント：" & LBgla.Font.Name)
            Else
                Panel1.Focus()
            End If
        End If
        DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Leave handler for LBgez, CBgez and LabelGeez1. As in the other groups, it closes the popups
    ''' and re-applies the Active settings.
    ''' </summary>
    Private Sub LabelGeezS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LBgez.MouseLeave,
                                                                                                   CBgez.MouseLeave,
                                                                                                   LabelGeez1.MouseLeave
        DialogToolTipHide()
    End Sub

#End Region
End Class
