' Keeps a large grid of option check boxes on Dialog2 consistent, and drives a custom tooltip for
' hundreds of radio buttons and labels. Every check box handler follows the same path. It ignores
' the event until Initialized is True and ignores it while the shared CHGbyPG flag is set. It then
' enforces its dependency or exclusion rule by changing other boxes with the flag raised, selects
' RBkSZ the same way, and calls KNJNumbersSaving last, once the boxes agree. Mouse-enter handlers
' copy the hovered control's font and colours into ToolTipFont, ToolTipCLRB and ToolTipCLRF,
' register text on ToolTip1 and ToolTip2, and pass both texts plus the control's Tag to
' DialogToolTipShow; the matching MouseLeave handlers call DialogToolTipHide. Some radio buttons
' borrow their look from a label array, found by locating the sender by name in a parallel button
' array.
Option Explicit On

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enforces the rule that CBkc2 may only be on while CBkc0 is on: unchecking CBkc0 also clears
    ''' CBkc2. Checking CBkc0 leaves CBkc2 alone, so with CBkc0 on, CBkc2 can still be either on or
    ''' off.
    ''' </summary>
    Private Sub CBkc0_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc0.CheckedChanged
        ' Until Initialized is True nothing here runs, so setting the boxes before then neither
        ' triggers the rules below nor calls KNJNumbersSaving.
        If Not Initialized Then Exit Sub
        ' CHGbyPG is True only while one of these handlers is changing a control itself; returning
        ' here stops that programmatic change from re-running rules, reselecting RBkSZ and saving
        ' in the middle of another handler.
        If CHGbyPG Then Exit Sub

        If CBkc0.Checked = False Then
            ' The flag is raised before the assignment and lowered after it because CheckedChanged
            ' fires synchronously inside the Checked setter. CBkc2's handler therefore runs, sees
            ' CHGbyPG and exits instead of applying its own rule and saving early.
            CHGbyPG = True : CBkc2.Checked = False : CHGbyPG = False
        End If
        ' Any user change to an option also selects RBkSZ. Doing it under the flag means a handler
        ' that tests CHGbyPG will not react to this selection as if the user had made it.
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        ' Saving comes last so KNJNumbersSaving sees the boxes after every dependent box has been
        ' adjusted. Because the nested events exit on the flag, this handler saves once per user
        ' change rather than once per cascaded change.
        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' Shared by the seventeen boxes in the Handles list, which have no rule tying them to other
    ''' boxes. A user change to any of them just selects RBkSZ and saves. The body never reads
    ''' sender, so the saved state does not depend on which of the seventeen changed.
    ''' </summary>
    Private Sub CBkc1s_CheckedChanged(sender As Object, e As EventArgs) Handles _
    CBkc1.CheckedChanged, CBkcD.CheckedChanged,
    CBkcE.CheckedChanged, CBkcU.CheckedChanged,
    CBkcV.CheckedChanged, CBkcZ0.CheckedChanged,
    CBkcZ2.CheckedChanged, CBkcP2.CheckedChanged,
    CBkcI.CheckedChanged, CBkcJ.CheckedChanged,
    CBkcL.CheckedChanged, CBkcM.CheckedChanged,
    CBkcN.CheckedChanged, CBkcO.CheckedChanged,
    CBkcA.CheckedChanged, CBkcB.CheckedChanged,
    CBkc5.CheckedChanged
        If Not Initialized Then Exit Sub
        ' CBkcJ is also checked from CBkcK's handler with CHGbyPG raised. This exit keeps that
        ' forced check from selecting RBkSZ and saving on its own; CBkcK's handler does both
        ' itself afterwards.
        If CHGbyPG Then Exit Sub

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Mirror of the rule in CBkc0's handler: checking CBkc2 forces CBkc0 on. Together, the two
    ''' handlers allow only three states for the pair: both off, CBkc0 alone, or both on.
    ''' </summary>
    Private Sub CBkc2_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc2.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        ' Unchecking CBkc2 does not touch CBkc0, because only the checked direction can break the
        ' rule.
        If CBkc2.Checked Then
            CHGbyPG = True : CBkc0.Checked = True : CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' With CBkc0 on, CBkc3, CBkcG and CBkcP act as an exclusive trio that only opens when CBkc2 is
    ''' also on. With CBkc0 off, none of these limits apply, and CBkc3 may be combined freely with
    ''' CBkcG and CBkcP.
    ''' </summary>
    Private Sub CBkc3_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc3.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        ' Only a check made while CBkc0 is on is policed. Unchecking CBkc3, or any change while
        ' CBkc0 is off, goes straight to selecting RBkSZ and saving.
        If CBkc3.Checked AndAlso CBkc0.Checked Then
            If CBkc2.Checked = False Then
                ' Undoes the user's check when CBkc2 is off. Example: CBkc0 on, CBkc2 off, user
                ' checks CBkc3. CBkc3 is cleared again, its nested event exits on the flag, and
                ' the save still runs with CBkc3 off.
                CHGbyPG = True : CBkc3.Checked = False : CHGbyPG = False
            End If
            ' These two clears sit outside the CBkc2 test, so CBkcG and CBkcP are cleared whether
            ' CBkc3 stayed checked or was just reverted.
            If CBkcG.Checked Then
                CHGbyPG = True : CBkcG.Checked = False : CHGbyPG = False
            End If
            If CBkcP.Checked Then
                CHGbyPG = True : CBkcP.Checked = False : CHGbyPG = False
            End If
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' The same trio rule seen from CBkcP's side. With CBkc0 on, a check of CBkcP survives only
    ''' when CBkc2 is on, and CBkc3 and CBkcG are cleared either way.
    ''' </summary>
    Private Sub CBkcP_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcP.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        ' Example: CBkc0, CBkc2 and CBkc3 on, user checks CBkcP. CBkcP stays, CBkc3 is cleared
        ' under the flag, CBkcG is already off and is left alone, then RBkSZ is selected and the
        ' state is saved.
        If CBkcP.Checked AndAlso CBkc0.Checked Then
            If CBkc2.Checked = False Then
                CHGbyPG = True : CBkcP.Checked = False : CHGbyPG = False
            End If
            If CBkc3.Checked Then
                CHGbyPG = True : CBkc3.Checked = False : CHGbyPG = False
            End If
            If CBkcG.Checked Then
                CHGbyPG = True : CBkcG.Checked = False : CHGbyPG = False
            End If
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Completes the trio: with CBkc0 on, a user check of CBkcG is undone unless CBkc2 is on, and
    ''' CBkc3 and CBkcP are cleared. The three handlers hold the same rule from three sides, so a
    ''' change to it has to be repeated in all three.
    ''' </summary>
    Private Sub CBkcG_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcG.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcG.Checked AndAlso CBkc0.Checked Then
            If CBkc2.Checked = False Then
                CHGbyPG = True : CBkcG.Checked = False : CHGbyPG = False
            End If
            If CBkc3.Checked Then
                CHGbyPG = True : CBkc3.Checked = False : CHGbyPG = False
            End If
            If CBkcP.Checked Then
                CHGbyPG = True : CBkcP.Checked = False : CHGbyPG = False
            End If
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkc4 and CBkc6 exclude each other. Checking CBkc4 clears CBkc6 but does not touch CBkcH, so
    ''' CBkc4 and CBkcH may be on together.
    ''' </summary>
    Private Sub CBkc4_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc4.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkc4.Checked Then
            CHGbyPG = True : CBkc6.Checked = False : CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkc6 excludes both CBkc4 and CBkcH, and checking it clears both in one guarded step.
    ''' </summary>
    Private Sub CBkc6_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc6.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkc6.Checked Then
            ' Both assignments share one raise and lower of CHGbyPG. Neither CBkcH's nor CBkc4's
            ' handler runs its own rule or saves while the other box is being cleared.
            CHGbyPG = True : CBkcH.Checked = False : CBkc4.Checked = False : CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Counterpart to CBkc6's rule: checking CBkcH clears CBkc6. Example: CBkc6 on, user checks
    ''' CBkcH. CBkc6 goes off and CBkc4 keeps whatever state it had.
    ''' </summary>
    Private Sub CBkcH_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcH.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcH.Checked Then
            CHGbyPG = True : CBkc6.Checked = False : CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' A dependency, not an exclusion: checking CBkcK forces CBkcJ on, and unchecking CBkcK leaves
    ''' CBkcJ as it is. CBkcJ's own handler has no rule, so the user can still clear CBkcJ while
    ''' CBkcK stays on.
    ''' </summary>
    Private Sub CBkcK_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcK.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcK.Checked Then
            CHGbyPG = True : CBkcJ.Checked = True : CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Unlike the other check box handlers, this one refreshes the label colours before the CHGbyPG
    ''' test. MuryouTaisuu therefore also runs when CBkc7 is changed programmatically, as long as
    ''' Initialized is True.
    ''' </summary>
    Private Sub CBkc7_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc7.CheckedChanged
        If Not Initialized Then Exit Sub

        Call MuryouTaisuu()

        ' For programmatic changes, only the RBkSZ selection and the save are skipped; the colour
        ' update above has already happened.
        If CHGbyPG Then Exit Sub
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkc8, CBkc9, CBkcQ, CBkcZ1, CBkcS, CBkcT, CBkcR, CBkcW, CBkcY and CBkcZ form a ten-member
    ''' exclusive group. It works like a set of radio buttons, except that having none checked is
    ''' allowed. Each member's handler clears the other nine when that member is checked; unchecking
    ''' a member changes nothing else.
    ''' </summary>
    Private Sub CBkc8_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc8.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        ' Only the checked direction acts, so unchecking the current member leaves the whole group
        ' empty.
        If CBkc8.Checked Then
            ' One raise of CHGbyPG covers all nine clears. A CheckBox raises CheckedChanged only
            ' when its value really changes, so only members that were on raise an event, and each
            ' of those exits at once on the flag.
            CHGbyPG = True
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            ' Lowered only after the last clear, so none of the nested events slips through and
            ' applies its own group rule.
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' The same exclusive-group rule from CBkc9; its list names the other nine members. Adding a
    ''' new member means adding it to every member's list, including this one.
    ''' </summary>
    Private Sub CBkc9_CheckedChanged(sender As Object, e As EventArgs) Handles CBkc9.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkc9.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcQ's copy of the exclusive-group rule. Example: CBkcS on, user checks CBkcQ. CBkcS is
    ''' cleared under the flag, the other eight were already off and raise no event, then RBkSZ is
    ''' selected and the state is saved with only CBkcQ on.
    ''' </summary>
    Private Sub CBkcQ_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcQ.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcQ.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcZ1's copy of the rule. The member lists are written out by hand, so the nine names here
    ''' must match the other handlers, or the group stops being exclusive.
    ''' </summary>
    Private Sub CBkcZ1_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZ1.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZ1.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcS's copy: checking it leaves CBkcS as the only checked member of the ten.
    ''' </summary>
    Private Sub CBkcS_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcS.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcS.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcT's copy. The order of the nine assignments does not matter, because each nested event
    ''' exits on CHGbyPG before doing anything.
    ''' </summary>
    Private Sub CBkcT_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcT.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcT.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcR's copy: clears the other nine members, then selects RBkSZ and saves like every other
    ''' member.
    ''' </summary>
    Private Sub CBkcR_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcR.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcR.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcW's copy of the same exclusive-group rule.
    ''' </summary>
    Private Sub CBkcW_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcW.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcW.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcY.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcY's copy. Unchecking CBkcY needs no action, because the group is allowed to be empty.
    ''' </summary>
    Private Sub CBkcY_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcY.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcY.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcZ.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' CBkcZ's copy; its list leaves out CBkcZ itself and names the other nine members.
    ''' </summary>
    Private Sub CBkcZ_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZ.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZ.Checked Then
            CHGbyPG = True
            CBkc8.Checked = False
            CBkc9.Checked = False
            CBkcQ.Checked = False
            CBkcZ1.Checked = False
            CBkcS.Checked = False
            CBkcT.Checked = False
            CBkcR.Checked = False
            CBkcW.Checked = False
            CBkcY.Checked = False
            CHGbyPG = False
        End If
        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Checking CBkcC also selects RBknO_9 and RBknP_1. Setting a radio button's Checked to True
    ''' normally clears the other radio buttons in its container, so this moves two separate choices
    ''' at once. Unchecking CBkcC leaves both choices as they are.
    ''' </summary>
    Private Sub CBkcC_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcC.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcC.Checked Then
            ' Both selections happen under one CHGbyPG raise, so handlers on those radio buttons
            ' that test the flag will not treat them as user picks.
            CHGbyPG = True : RBknO_9.Checked = True : RBknP_1.Checked = True : CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' A single-box rule: with CBkc0 on and CBkc2 off, CBkcX cannot stay checked, and the user's
    ''' check is reverted. Example: CBkc0 on, CBkc2 off, click CBkcX, and it goes back off. With
    ''' CBkc2 on, or with CBkc0 off, the check stays.
    ''' </summary>
    Private Sub CBkcX_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcX.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        ' AndAlso stops at the first false test, so CBkc0 and CBkc2 are only read when CBkcX has
        ' just been checked, not when it is unchecked.
        If CBkcX.Checked AndAlso CBkc0.Checked AndAlso Not CBkc2.Checked Then
            CHGbyPG = True : CBkcX.Checked = False : CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub
    ''' <summary>
    ''' Shows the state of CBkc7 by colour. LabelMuryouTaisuu and the pair LabelMuryou/LabelTaisuu
    ''' always take opposite colours: the combined label is CadetBlue and the pair Cyan when CBkc7
    ''' is checked, and the reverse when it is not. It reads only CBkc7, so calling it again without
    ''' a change gives the same colours.
    ''' </summary>
    Private Sub MuryouTaisuu()
        If CBkc7.Checked Then
            LabelMuryouTaisuu.BackColor = Color.CadetBlue
            LabelMuryou.BackColor = Color.Cyan
            LabelTaisuu.BackColor = Color.Cyan
        Else
            LabelMuryouTaisuu.BackColor = Color.Cyan
            LabelMuryou.BackColor = Color.CadetBlue
            LabelTaisuu.BackColor = Color.CadetBlue
        End If
    End Sub

    ''' <summary>
    ''' CBkcZ3 to CBkcZ6 form a second, four-member exclusive group with the same shape as the
    ''' ten-member one. A check clears the other three, an uncheck touches nothing, and an empty
    ''' group is allowed.
    ''' </summary>
    Private Sub CBkcZ3_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZ3.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZ3.Checked Then
            CHGbyPG = True
            CBkcZ4.Checked = False
            CBkcZ5.Checked = False
            CBkcZ6.Checked = False
            CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' CBkcZ4's copy of the rule: clears CBkcZ3, CBkcZ5 and CBkcZ6.
    ''' </summary>
    Private Sub CBkcZ4_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZ4.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZ4.Checked Then
            CHGbyPG = True
            CBkcZ3.Checked = False
            CBkcZ5.Checked = False
            CBkcZ6.Checked = False
            CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' CBkcZ5's copy. Example: CBkcZ3 on, user checks CBkcZ5. CBkcZ3 is cleared under the flag,
    ''' CBkcZ4 and CBkcZ6 are already off and raise no event, then RBkSZ is selected and the state
    ''' is saved.
    ''' </summary>
    Private Sub CBkcZ5_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZ5.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZ5.Checked Then
            CHGbyPG = True
            CBkcZ3.Checked = False
            CBkcZ4.Checked = False
            CBkcZ6.Checked = False
            CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' CBkcZ6's copy. All four lists must be kept in step if a member is added or removed.
    ''' </summary>
    Private Sub CBkcZ6_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZ6.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZ6.Checked Then
            CHGbyPG = True
            CBkcZ3.Checked = False
            CBkcZ4.Checked = False
            CBkcZ5.Checked = False
            CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' CBkcF and CBkcZZ are an exclusive pair: checking either one clears the other, and both may
    ''' be off.
    ''' </summary>
    Private Sub CBkcF_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcF.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcF.Checked Then
            CHGbyPG = True : CBkcZZ.Checked = False : CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' Mirror of CBkcF's handler. Without the CHGbyPG raise, clearing CBkcF here would re-enter
    ''' CBkcF's handler, which would then select RBkSZ and save before this handler had finished.
    ''' </summary>
    Private Sub CBkcZZ_CheckedChanged(sender As Object, e As EventArgs) Handles CBkcZZ.CheckedChanged
        If Not Initialized Then Exit Sub
        If CHGbyPG Then Exit Sub

        If CBkcZZ.Checked Then
            CHGbyPG = True : CBkcF.Checked = False : CHGbyPG = False
        End If

        CHGbyPG = True : RBkSZ.Checked = True : CHGbyPG = False

        Call KNJNumbersSaving()
    End Sub

    ''' <summary>
    ''' One handler for every RBkn radio button listed: leaving any of them hides the custom
    ''' tooltip. This list has to match the one on RBkn_MouseEnter, or a control could show the
    ''' tooltip and never hide it, or hide a tooltip it never showed.
    ''' </summary>
    Private Sub RBkn_MouseLeave(sender As Object, e As EventArgs) Handles _
    RBknI_4.MouseLeave, RBknI_1.MouseLeave, RBkn9_3.MouseLeave, RBkn9_1.MouseLeave, RBkn7_2.MouseLeave,
    RBkn7_3.MouseLeave, RBkn7_1.MouseLeave, RBkn7_4.MouseLeave, RBkn8_3.MouseLeave, RBkn8_1.MouseLeave,
    RBkn5_3.MouseLeave, RBkn5_1.MouseLeave, RBkn6_3.MouseLeave, RBkn6_1.MouseLeave, RBkn4_3.MouseLeave,
    RBkn4_1.MouseLeave, RBkn3_3.MouseLeave, RBkn3_2.MouseLeave, RBkn3_1.MouseLeave, RBkn3_4.MouseLeave,
    RBkn2_5.MouseLeave, RBkn2_3.MouseLeave, RBkn2_2.MouseLeave, RBkn2_1.MouseLeave, RBkn2_4.MouseLeave,
    RBkn1_3.MouseLeave, RBkn1_2.MouseLeave, RBkn1_1.MouseLeave, RBkn1_4.MouseLeave, RBkn0_3.MouseLeave,
    RBkn0_1.MouseLeave, RBknA_2.MouseLeave, RBknA_1.MouseLeave, RBknB_3.MouseLeave, RBknB_2.MouseLeave,
    RBknB_1.MouseLeave, RBknC_3.MouseLeave, RBknC_2.MouseLeave, RBknC_1.MouseLeave, RBknD_2.MouseLeave,
    RBknD_1.MouseLeave, RBkn9_6.MouseLeave, RBkn9_7.MouseLeave, RBkn7_7.MouseLeave, RBkn7_5.MouseLeave,
    RBkn7_6.MouseLeave, RBkn8_6.MouseLeave, RBkn8_7.MouseLeave, RBkn5_7.MouseLeave, RBkn5_6.MouseLeave,
    RBkn6_6.MouseLeave, RBkn6_7.MouseLeave, RBkn4_6.MouseLeave, RBkn4_7.MouseLeave, RBkn3_6.MouseLeave,
    RBkn3_7.MouseLeave, RBkn2_6.MouseLeave, RBkn2_7.MouseLeave, RBkn1_7.MouseLeave, RBkn1_6.MouseLeave,
    RBkn0_6.MouseLeave, RBkn0_7.MouseLeave, RBknA_7.MouseLeave, RBknA_6.MouseLeave, RBknB_7.MouseLeave,
    RBknB_6.MouseLeave, RBknC_7.MouseLeave, RBknC_6.MouseLeave, RBknD_7.MouseLeave, RBknD_6.MouseLeave,
    RBknE_Z.MouseLeave, RBknE_1.MouseLeave, RBkn3_8.MouseLeave, RBkn1_8.MouseLeave, RBknA_4.MouseLeave,
    RBkn2_8.MouseLeave, RBkn2_9.MouseLeave, RBkn0_8.MouseLeave, RBkn9_8.MouseLeave, RBkn7_8.MouseLeave,
    RBkn8_8.MouseLeave, RBkn4_8.MouseLeave, RBkn1_C.MouseLeave, RBkn1_A.MouseLeave, RBkn2_C.MouseLeave,
    RBkn2_A.MouseLeave, RBkn3_A.MouseLeave, RBkn3_C.MouseLeave, RBkn4_A.MouseLeave, RBkn4_C.MouseLeave,
    RBkn5_A.MouseLeave, RBkn5_C.MouseLeave, RBkn6_A.MouseLeave, RBkn6_C.MouseLeave, RBkn9_A.MouseLeave,
    RBkn9_C.MouseLeave, RBkn7_C.MouseLeave, RBkn7_A.MouseLeave, RBkn8_A.MouseLeave, RBkn8_C.MouseLeave,
    RBkn0_A.MouseLeave, RBkn0_C.MouseLeave, RBknF_C.MouseLeave, RBknF_1.MouseLeave, RBknE_C.MouseLeave,
    RBknD_C.MouseLeave, RBknC_C.MouseLeave, RBknB_C.MouseLeave, RBknA_C.MouseLeave, RBknA_A.MouseLeave,
    RBkn6_D.MouseLeave, RBknK_C.MouseLeave, RBknK_1.MouseLeave, RBknJ_C.MouseLeave, RBknJ_1.MouseLeave,
    RBknH_C.MouseLeave, RBknH_1.MouseLeave, RBknG_C.MouseLeave, RBknG_1.MouseLeave, RBknI_C.MouseLeave,
    RBknD_A.MouseLeave, RBknC_A.MouseLeave, RBknB_A.MouseLeave, RBknD_D.MouseLeave, RBkn0_D.MouseLeave,
    RBkn1_0.MouseLeave, RBkn2_0.MouseLeave, RBkn3_0.MouseLeave, RBkn4_0.MouseLeave, RBkn5_0.MouseLeave,
    RBkn6_0.MouseLeave, RBkn9_0.MouseLeave, RBkn7_0.MouseLeave, RBkn8_0.MouseLeave, RBkn0_0.MouseLeave,
    RBknN_C.MouseLeave, RBknN_1.MouseLeave, RBknM_C.MouseLeave, RBknM_1.MouseLeave, RBknL_C.MouseLeave,
    RBknL_1.MouseLeave, RBknJ_8.MouseLeave, RBknO_C.MouseLeave, RBknO_1.MouseLeave, RBknP_C.MouseLeave,
    RBknP_1.MouseLeave, RBknP_4.MouseLeave, RBknQ_C.MouseLeave, RBknQ_1.MouseLeave, RBkn4_4.MouseLeave,
    RBknK_9.MouseLeave, RBknT_D.MouseLeave, RBknT_4.MouseLeave, RBknT_C.MouseLeave, RBknT_1.MouseLeave,
    RBknS_C.MouseLeave, RBknS_1.MouseLeave, RBknR_C.MouseLeave, RBknR_1.MouseLeave, RBknN_9.MouseLeave,
    RBknL_9.MouseLeave, RBknJ_4.MouseLeave, RBknG_2.MouseLeave, RBknG_9.MouseLeave, RBknI_2.MouseLeave,
    RBknO_9.MouseLeave, RBkn0_E.MouseLeave, RBkn1_F.MouseLeave, RBkn2_F.MouseLeave, RBkn3_F.MouseLeave,
    RBkn4_F.MouseLeave, RBkn5_F.MouseLeave, RBkn6_F.MouseLeave, RBkn9_F.MouseLeave, RBkn7_F.MouseLeave,
    RBkn8_F.MouseLeave, RBkn0_F.MouseLeave, RBknC_F.MouseLeave, RBknB_F.MouseLeave, RBknA_F.MouseLeave,
    RBkn5_G.MouseLeave, RBkn0_G.MouseLeave, RBknT_5.MouseLeave, RBkn1_9.MouseLeave, RBknT_2.MouseLeave,
    RBknU_1.MouseLeave, RBknV_4.MouseLeave, RBknV_1.MouseLeave, RBknU_C.MouseLeave, RBknV_C.MouseLeave,
    RBknA_3.MouseLeave, RBknF_F.MouseLeave, RBknI_F.MouseLeave, RBknR_2.MouseLeave, RBknS_9.MouseLeave,
    RBknU_9.MouseLeave, RBkn2_G.MouseLeave, RBknT_0.MouseLeave, RBknT_9.MouseLeave, RBknG_Z.MouseLeave,
    RBknF_Z.MouseLeave, RBknH_9.MouseLeave, RBknH_Z.MouseLeave, RBknI_Z.MouseLeave, RBknQ_8.MouseLeave,
    RBknK_2.MouseLeave, RBknJ_6.MouseLeave, RBknH_2.MouseLeave, RBknQ_7.MouseLeave, RBknP_8.MouseLeave,
    RBkn4_9.MouseLeave, RBkn9_9.MouseLeave, RBkn9_G.MouseLeave, RBknA_G.MouseLeave, RBknH_K.MouseLeave,
    RBknR_3.MouseLeave, RBknQ_6.MouseLeave, RBknQ_2.MouseLeave, RBkn6_E.MouseLeave, RBkn8_D.MouseLeave,
    RBknA_D.MouseLeave, RBknK_8.MouseLeave, RBknI_8.MouseLeave, RBkn1_H.MouseLeave, RBkn0_H.MouseLeave,
    RBkn1_K.MouseLeave, RBkn2_L.MouseLeave, RBkn2_K.MouseLeave, RBkn3_M.MouseLeave, RBkn3_L.MouseLeave,
    RBkn3_O.MouseLeave, RBkn3_N.MouseLeave, RBkn3_K.MouseLeave, RBkn4_M.MouseLeave, RBkn4_K.MouseLeave,
    RBkn4_L.MouseLeave, RBkn5_K.MouseLeave, RBkn5_M.MouseLeave, RBkn5_L.MouseLeave, RBkn6_K.MouseLeave,
    RBkn7_L.MouseLeave, RBkn7_K.MouseLeave, RBknH_L.MouseLeave, RBknG_6.MouseLeave, RBknI_L.MouseLeave,
    RBknI_K.MouseLeave, RBknR_5.MouseLeave, RBknQ_4.MouseLeave, RBknQ_3.MouseLeave, RBknH_6.MouseLeave,
    RBknL_8.MouseLeave, RBknQ_5.MouseLeave, RBknL_2.MouseLeave, RBknN_Z.MouseLeave, RBknM_Z.MouseLeave,
    RBknL_Z.MouseLeave, RBknK_Z.MouseLeave, RBknO_Z.MouseLeave, RBknJ_Z.MouseLeave, RBknP_Z.MouseLeave,
    RBknG_W.MouseLeave, RBknE_W.MouseLeave, RBknQ_Z.MouseLeave, RBknR_Z.MouseLeave, RBknV_Z.MouseLeave,
    RBknU_Z.MouseLeave, RBknS_Z.MouseLeave, RBknT_Z.MouseLeave, RBknF_2.MouseLeave, RBknE_7.MouseLeave,
    RBknE_6.MouseLeave, RBknE_2.MouseLeave

        ' DialogToolTipHide takes no arguments, so the call does not depend on which control the
        ' pointer left.
        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Builds the tooltip from the radio button under the pointer. The sender is cast with
    ''' DirectCast, so every control wired here must be a RadioButton, or InvalidCastException is
    ''' thrown.
    ''' </summary>
    Private Sub RBkn_MouseEnter(sender As Object, e As EventArgs) Handles _
    RBknI_4.MouseEnter, RBknI_1.MouseEnter, RBkn9_3.MouseEnter, RBkn9_1.MouseEnter, RBkn7_2.MouseEnter,
    RBkn7_3.MouseEnter, RBkn7_1.MouseEnter, RBkn7_4.MouseEnter, RBkn8_3.MouseEnter, RBkn8_1.MouseEnter,
    RBkn5_3.MouseEnter, RBkn5_1.MouseEnter, RBkn6_3.MouseEnter, RBkn6_1.MouseEnter, RBkn4_3.MouseEnter,
    RBkn4_1.MouseEnter, RBkn3_3.MouseEnter, RBkn3_2.MouseEnter, RBkn3_1.MouseEnter, RBkn3_4.MouseEnter,
    RBkn2_5.MouseEnter, RBkn2_3.MouseEnter, RBkn2_2.MouseEnter, RBkn2_1.MouseEnter, RBkn2_4.MouseEnter,
    RBkn1_3.MouseEnter, RBkn1_2.MouseEnter, RBkn1_1.MouseEnter, RBkn1_4.MouseEnter, RBkn0_3.MouseEnter,
    RBkn0_1.MouseEnter, RBknA_2.MouseEnter, RBknA_1.MouseEnter, RBknB_3.MouseEnter, RBknB_2.MouseEnter,
    RBknB_1.MouseEnter, RBknC_3.MouseEnter, RBknC_2.MouseEnter, RBknC_1.MouseEnter, RBknD_2.MouseEnter,
    RBknD_1.MouseEnter, RBkn9_6.MouseEnter, RBkn9_7.MouseEnter, RBkn7_7.MouseEnter, RBkn7_5.MouseEnter,
    RBkn7_6.MouseEnter, RBkn8_6.MouseEnter, RBkn8_7.MouseEnter, RBkn5_7.MouseEnter, RBkn5_6.MouseEnter,
    RBkn6_6.MouseEnter, RBkn6_7.MouseEnter, RBkn4_6.MouseEnter, RBkn4_7.MouseEnter, RBkn3_6.MouseEnter,
    RBkn3_7.MouseEnter, RBkn2_6.MouseEnter, RBkn2_7.MouseEnter, RBkn1_7.MouseEnter, RBkn1_6.MouseEnter,
    RBkn0_6.MouseEnter, RBkn0_7.MouseEnter, RBknA_7.MouseEnter, RBknA_6.MouseEnter, RBknB_7.MouseEnter,
    RBknB_6.MouseEnter, RBknC_7.MouseEnter, RBknC_6.MouseEnter, RBknD_7.MouseEnter, RBknD_6.MouseEnter,
    RBknE_Z.MouseEnter, RBknE_1.MouseEnter, RBkn3_8.MouseEnter, RBkn1_8.MouseEnter, RBknA_4.MouseEnter,
    RBkn2_8.MouseEnter, RBkn2_9.MouseEnter, RBkn0_8.MouseEnter, RBkn9_8.MouseEnter, RBkn7_8.MouseEnter,
    RBkn8_8.MouseEnter, RBkn4_8.MouseEnter, RBkn1_C.MouseEnter, RBkn1_A.MouseEnter, RBkn2_C.MouseEnter,
    RBkn2_A.MouseEnter, RBkn3_A.MouseEnter, RBkn3_C.MouseEnter, RBkn4_A.MouseEnter, RBkn4_C.MouseEnter,
    RBkn5_A.MouseEnter, RBkn5_C.MouseEnter, RBkn6_A.MouseEnter, RBkn6_C.MouseEnter, RBkn9_A.MouseEnter,
    RBkn9_C.MouseEnter, RBkn7_C.MouseEnter, RBkn7_A.MouseEnter, RBkn8_A.MouseEnter, RBkn8_C.MouseEnter,
    RBkn0_A.MouseEnter, RBkn0_C.MouseEnter, RBknF_C.MouseEnter, RBknF_1.MouseEnter, RBknE_C.MouseEnter,
    RBknD_C.MouseEnter, RBknC_C.MouseEnter, RBknB_C.MouseEnter, RBknA_C.MouseEnter, RBknA_A.MouseEnter,
    RBkn6_D.MouseEnter, RBknK_C.MouseEnter, RBknK_1.MouseEnter, RBknJ_C.MouseEnter, RBknJ_1.MouseEnter,
    RBknH_C.MouseEnter, RBknH_1.MouseEnter, RBknG_C.MouseEnter, RBknG_1.MouseEnter, RBknI_C.MouseEnter,
    RBknD_A.MouseEnter, RBknC_A.MouseEnter, RBknB_A.MouseEnter, RBknD_D.MouseEnter, RBkn0_D.MouseEnter,
    RBkn1_0.MouseEnter, RBkn2_0.MouseEnter, RBkn3_0.MouseEnter, RBkn4_0.MouseEnter, RBkn5_0.MouseEnter,
    RBkn6_0.MouseEnter, RBkn9_0.MouseEnter, RBkn7_0.MouseEnter, RBkn8_0.MouseEnter, RBkn0_0.MouseEnter,
    RBknN_C.MouseEnter, RBknN_1.MouseEnter, RBknM_C.MouseEnter, RBknM_1.MouseEnter, RBknL_C.MouseEnter,
    RBknL_1.MouseEnter, RBknJ_8.MouseEnter, RBknO_C.MouseEnter, RBknO_1.MouseEnter, RBknP_C.MouseEnter,
    RBknP_1.MouseEnter, RBknP_4.MouseEnter, RBknQ_C.MouseEnter, RBknQ_1.MouseEnter, RBkn4_4.MouseEnter,
    RBknK_9.MouseEnter, RBknT_D.MouseEnter, RBknT_4.MouseEnter, RBknT_C.MouseEnter, RBknT_1.MouseEnter,
    RBknS_C.MouseEnter, RBknS_1.MouseEnter, RBknR_C.MouseEnter, RBknR_1.MouseEnter, RBknN_9.MouseEnter,
    RBknL_9.MouseEnter, RBknJ_4.MouseEnter, RBknG_2.MouseEnter, RBknG_9.MouseEnter, RBknI_2.MouseEnter,
    RBknO_9.MouseEnter, RBkn0_E.MouseEnter, RBkn1_F.MouseEnter, RBkn2_F.MouseEnter, RBkn3_F.MouseEnter,
    RBkn4_F.MouseEnter, RBkn5_F.MouseEnter, RBkn6_F.MouseEnter, RBkn9_F.MouseEnter, RBkn7_F.MouseEnter,
    RBkn8_F.MouseEnter, RBkn0_F.MouseEnter, RBknC_F.MouseEnter, RBknB_F.MouseEnter, RBknA_F.MouseEnter,
    RBkn5_G.MouseEnter, RBkn0_G.MouseEnter, RBknT_5.MouseEnter, RBkn1_9.MouseEnter, RBknT_2.MouseEnter,
    RBknU_1.MouseEnter, RBknV_4.MouseEnter, RBknV_1.MouseEnter, RBknU_C.MouseEnter, RBknV_C.MouseEnter,
    RBknA_3.MouseEnter, RBknF_F.MouseEnter, RBknI_F.MouseEnter, RBknR_2.MouseEnter, RBknS_9.MouseEnter,
    RBknU_9.MouseEnter, RBkn2_G.MouseEnter, RBknT_0.MouseEnter, RBknT_9.MouseEnter, RBknG_Z.MouseEnter,
    RBknF_Z.MouseEnter, RBknH_9.MouseEnter, RBknH_Z.MouseEnter, RBknI_Z.MouseEnter, RBknQ_8.MouseEnter,
    RBknK_2.MouseEnter, RBknJ_6.MouseEnter, RBknH_2.MouseEnter, RBknQ_7.MouseEnter, RBknP_8.MouseEnter,
    RBkn4_9.MouseEnter, RBkn9_9.MouseEnter, RBkn9_G.MouseEnter, RBknA_G.MouseEnter, RBknH_K.MouseEnter,
    RBknR_3.MouseEnter, RBknQ_6.MouseEnter, RBknQ_2.MouseEnter, RBkn6_E.MouseEnter, RBkn8_D.MouseEnter,
    RBknA_D.MouseEnter, RBknK_8.MouseEnter, RBknI_8.MouseEnter, RBkn1_H.MouseEnter, RBkn0_H.MouseEnter,
    RBkn1_K.MouseEnter, RBkn2_L.MouseEnter, RBkn2_K.MouseEnter, RBkn3_M.MouseEnter, RBkn3_L.MouseEnter,
    RBkn3_O.MouseEnter, RBkn3_N.MouseEnter, RBkn3_K.MouseEnter, RBkn4_M.MouseEnter, RBkn4_K.MouseEnter,
    RBkn4_L.MouseEnter, RBkn5_K.MouseEnter, RBkn5_M.MouseEnter, RBkn5_L.MouseEnter, RBkn6_K.MouseEnter,
    RBkn7_L.MouseEnter, RBkn7_K.MouseEnter, RBknH_L.MouseEnter, RBknG_6.MouseEnter, RBknI_L.MouseEnter,
    RBknI_K.MouseEnter, RBknR_5.MouseEnter, RBknQ_4.MouseEnter, RBknQ_3.MouseEnter, RBknH_6.MouseEnter,
    RBknL_8.MouseEnter, RBknQ_5.MouseEnter, RBknL_2.MouseEnter, RBknN_Z.MouseEnter, RBknM_Z.MouseEnter,
    RBknL_Z.MouseEnter, RBknK_Z.MouseEnter, RBknO_Z.MouseEnter, RBknJ_Z.MouseEnter, RBknP_Z.MouseEnter,
    RBknG_W.MouseEnter, RBknE_W.MouseEnter, RBknQ_Z.MouseEnter, RBknR_Z.MouseEnter, RBknV_Z.MouseEnter,
    RBknU_Z.MouseEnter, RBknS_Z.MouseEnter, RBknT_Z.MouseEnter, RBknF_2.MouseEnter, RBknE_7.MouseEnter,
    RBknE_6.MouseEnter, RBknE_2.MouseEnter

        ' The font and both colours are copied into form-level fields before DialogToolTipShow is
        ' called, so at that point they describe the button just entered, not the previously
        ' hovered control.
        ToolTipFont = DirectCast(sender, RadioButton).Font
        ToolTipCLRB = DirectCast(sender, RadioButton).BackColor
        ToolTipCLRF = DirectCast(sender, RadioButton).ForeColor

        ' ToolTip1 holds the button's own text and ToolTip2 a line naming its font. Both are
        ' registered again on every entry, so a text or font change made at run time shows up on
        ' the next hover.
        ToolTip1.SetToolTip(sender, DirectCast(sender, RadioButton).Text)
        ' Example: a button whose font is named Foo gets the ToolTip2 text "( font: Foo)".
        Dim str2 = "( font: " + DirectCast(sender, RadioButton).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        ' Focus moves to Panel7 on each hover, away from whichever control held it.
        Panel7.Focus()
        ' The texts are read back from the ToolTip components rather than passed from locals.
        ' sender.tag is late-bound on an Object, which compiles only because Option Strict is off
        ' for this code.
        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' The same hide-on-leave wiring for the RBkm radio buttons; its Handles list mirrors the one
    ''' on RBkm_MouseEnter.
    ''' </summary>
    Private Sub RBkm_MouseLeave(sender As Object, e As EventArgs) Handles _
    RBkm4_4.MouseLeave, RBkm3_4.MouseLeave, RBkm3_2.MouseLeave, RBkm2_2.MouseLeave, RBkmD_2.MouseLeave,
    RBkmD_1.MouseLeave, RBkmC_2.MouseLeave, RBkmC_1.MouseLeave, RBkm2_7.MouseLeave, RBkm2_6.MouseLeave,
    RBkmB_2.MouseLeave, RBkmB_1.MouseLeave, RBkm0_4.MouseLeave, RBkm2_A.MouseLeave, RBkm2_4.MouseLeave,
    RBkm3_A.MouseLeave, RBkm2_C.MouseLeave, RBkm3_C.MouseLeave, RBkm4_C.MouseLeave, RBkmG_2.MouseLeave,
    RBkmG_1.MouseLeave, RBkmA_1.MouseLeave, RBkmX_2.MouseLeave, RBkmX_1.MouseLeave, RBkmW_1.MouseLeave,
    RBkmU_3.MouseLeave, RBkmU_2.MouseLeave, RBkmU_1.MouseLeave, RBkmV_1.MouseLeave, RBkmP_1.MouseLeave,
    RBkmT_2.MouseLeave, RBkmT_1.MouseLeave, RBkmS_2.MouseLeave, RBkmS_1.MouseLeave, RBkmR_2.MouseLeave,
    RBkmR_1.MouseLeave, RBkmQ_2.MouseLeave, RBkmQ_1.MouseLeave, RBkmN_1.MouseLeave, RBkmO_1.MouseLeave,
    RBkmM_1.MouseLeave, RBkmL_1.MouseLeave, RBkmK_1.MouseLeave, RBkmJ_1.MouseLeave, RBkmI_1.MouseLeave,
    RBkmH_1.MouseLeave, RBkmE_1.MouseLeave, RBkmF_1.MouseLeave, RBkmH_C.MouseLeave, RBkmG_C.MouseLeave,
    RBkmC_C.MouseLeave, RBkmF_C.MouseLeave, RBkmE_C.MouseLeave, RBkmD_C.MouseLeave, RBkmB_C.MouseLeave,
    RBkmL_C.MouseLeave, RBkmK_C.MouseLeave, RBkmR_C.MouseLeave, RBkmJ_C.MouseLeave, RBkmI_C.MouseLeave,
    RBkmP_C.MouseLeave, RBkmM_C.MouseLeave, RBkmQ_C.MouseLeave, RBkmO_C.MouseLeave, RBkmN_C.MouseLeave,
    RBkmX_C.MouseLeave, RBkmW_C.MouseLeave, RBkmU_C.MouseLeave, RBkmV_C.MouseLeave, RBkmS_C.MouseLeave,
    RBkmT_C.MouseLeave, RBkmG_3.MouseLeave, RBkmD_3.MouseLeave, RBkmO_2.MouseLeave, RBkmI_2.MouseLeave,
    RBkmW_2.MouseLeave, RBkmV_2.MouseLeave, RBkmQ_3.MouseLeave, RBkm1_8.MouseLeave, RBkm0_8.MouseLeave,
    RBkm1_9.MouseLeave, RBkm0_9.MouseLeave, RBkmT_D.MouseLeave, RBkmT_4.MouseLeave, RBkmT_3.MouseLeave,
    RBkmW_3.MouseLeave, RBkmA_C.MouseLeave, RBkm2_K.MouseLeave, RBkm3_K.MouseLeave, RBkm4_L.MouseLeave,
    RBkm4_K.MouseLeave, RBkm9_2.MouseLeave, RBkm8_2.MouseLeave, RBkm7_2.MouseLeave, RBkm6_2.MouseLeave,
    RBkm5_2.MouseLeave, RBkmB_3.MouseLeave, RBkm9_4.MouseLeave, RBkm8_4.MouseLeave, RBkm7_4.MouseLeave,
    RBkm6_4.MouseLeave, RBkm5_4.MouseLeave, RBkmU_9.MouseLeave, RBkmU_8.MouseLeave, RBkmC_D.MouseLeave,
    RBkmA_D.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Same body as RBkn_MouseEnter, applied to the RBkm buttons: font and colours come from the
    ''' button itself, ToolTip1 from its text, and ToolTip2 from its font name.
    ''' </summary>
    Private Sub RBkm_MouseEnter(sender As Object, e As EventArgs) Handles _
    RBkm4_4.MouseEnter, RBkm3_4.MouseEnter, RBkm3_2.MouseEnter, RBkm2_2.MouseEnter, RBkmD_2.MouseEnter,
    RBkmD_1.MouseEnter, RBkmC_2.MouseEnter, RBkmC_1.MouseEnter, RBkm2_7.MouseEnter, RBkm2_6.MouseEnter,
    RBkmB_2.MouseEnter, RBkmB_1.MouseEnter, RBkm0_4.MouseEnter, RBkm2_A.MouseEnter, RBkm2_4.MouseEnter,
    RBkm3_A.MouseEnter, RBkm2_C.MouseEnter, RBkm3_C.MouseEnter, RBkm4_C.MouseEnter, RBkmG_2.MouseEnter,
    RBkmG_1.MouseEnter, RBkmA_1.MouseEnter, RBkmX_2.MouseEnter, RBkmX_1.MouseEnter, RBkmW_1.MouseEnter,
    RBkmU_3.MouseEnter, RBkmU_2.MouseEnter, RBkmU_1.MouseEnter, RBkmV_1.MouseEnter, RBkmP_1.MouseEnter,
    RBkmT_2.MouseEnter, RBkmT_1.MouseEnter, RBkmS_2.MouseEnter, RBkmS_1.MouseEnter, RBkmR_2.MouseEnter,
    RBkmR_1.MouseEnter, RBkmQ_2.MouseEnter, RBkmQ_1.MouseEnter, RBkmN_1.MouseEnter, RBkmO_1.MouseEnter,
    RBkmM_1.MouseEnter, RBkmL_1.MouseEnter, RBkmK_1.MouseEnter, RBkmJ_1.MouseEnter, RBkmI_1.MouseEnter,
    RBkmH_1.MouseEnter, RBkmE_1.MouseEnter, RBkmF_1.MouseEnter, RBkmH_C.MouseEnter, RBkmG_C.MouseEnter,
    RBkmC_C.MouseEnter, RBkmF_C.MouseEnter, RBkmE_C.MouseEnter, RBkmD_C.MouseEnter, RBkmB_C.MouseEnter,
    RBkmL_C.MouseEnter, RBkmK_C.MouseEnter, RBkmR_C.MouseEnter, RBkmJ_C.MouseEnter, RBkmI_C.MouseEnter,
    RBkmP_C.MouseEnter, RBkmM_C.MouseEnter, RBkmQ_C.MouseEnter, RBkmO_C.MouseEnter, RBkmN_C.MouseEnter,
    RBkmX_C.MouseEnter, RBkmW_C.MouseEnter, RBkmU_C.MouseEnter, RBkmV_C.MouseEnter, RBkmS_C.MouseEnter,
    RBkmT_C.MouseEnter, RBkmG_3.MouseEnter, RBkmD_3.MouseEnter, RBkmO_2.MouseEnter, RBkmI_2.MouseEnter,
    RBkmW_2.MouseEnter, RBkmV_2.MouseEnter, RBkmQ_3.MouseEnter, RBkm1_8.MouseEnter, RBkm0_8.MouseEnter,
    RBkm1_9.MouseEnter, RBkm0_9.MouseEnter, RBkmT_D.MouseEnter, RBkmT_4.MouseEnter, RBkmT_3.MouseEnter,
    RBkmW_3.MouseEnter, RBkmA_C.MouseEnter, RBkm2_K.MouseEnter, RBkm3_K.MouseEnter, RBkm4_L.MouseEnter,
    RBkm4_K.MouseEnter, RBkm9_2.MouseEnter, RBkm8_2.MouseEnter, RBkm7_2.MouseEnter, RBkm6_2.MouseEnter,
    RBkm5_2.MouseEnter, RBkmB_3.MouseEnter, RBkm9_4.MouseEnter, RBkm8_4.MouseEnter, RBkm7_4.MouseEnter,
    RBkm6_4.MouseEnter, RBkm5_4.MouseEnter, RBkmU_9.MouseEnter, RBkmU_8.MouseEnter, RBkmC_D.MouseEnter,
    RBkmA_D.MouseEnter

        ToolTipFont = DirectCast(sender, RadioButton).Font
        ToolTipCLRB = DirectCast(sender, RadioButton).BackColor
        ToolTipCLRF = DirectCast(sender, RadioButton).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, RadioButton).Text)
        Dim str2 = "( font: " + DirectCast(sender, RadioButton).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        ' Panel7 takes focus here too, as it does for the RBkn buttons.
        Panel7.Focus()
        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Hide handler for RBxL00 to RBxL56 except RBxL50, which is wired to the RBxLx handlers
    ''' instead.
    ''' </summary>
    Private Sub RBxL_MouseLeave(sender As Object, e As EventArgs) Handles _
    RBxL00.MouseLeave, RBxL01.MouseLeave, RBxL02.MouseLeave, RBxL03.MouseLeave, RBxL04.MouseLeave,
    RBxL05.MouseLeave, RBxL06.MouseLeave, RBxL07.MouseLeave, RBxL08.MouseLeave, RBxL09.MouseLeave,
    RBxL10.MouseLeave, RBxL11.MouseLeave, RBxL12.MouseLeave, RBxL13.MouseLeave, RBxL14.MouseLeave,
    RBxL15.MouseLeave, RBxL16.MouseLeave, RBxL17.MouseLeave, RBxL18.MouseLeave, RBxL19.MouseLeave,
    RBxL20.MouseLeave, RBxL21.MouseLeave, RBxL22.MouseLeave, RBxL23.MouseLeave, RBxL24.MouseLeave,
    RBxL25.MouseLeave, RBxL26.MouseLeave, RBxL27.MouseLeave, RBxL28.MouseLeave, RBxL29.MouseLeave,
    RBxL30.MouseLeave, RBxL31.MouseLeave, RBxL32.MouseLeave, RBxL33.MouseLeave, RBxL34.MouseLeave,
    RBxL35.MouseLeave, RBxL36.MouseLeave, RBxL37.MouseLeave, RBxL38.MouseLeave, RBxL39.MouseLeave,
    RBxL40.MouseLeave, RBxL41.MouseLeave, RBxL42.MouseLeave, RBxL43.MouseLeave, RBxL44.MouseLeave,
    RBxL45.MouseLeave, RBxL46.MouseLeave, RBxL47.MouseLeave, RBxL48.MouseLeave, RBxL49.MouseLeave,
    RBxL51.MouseLeave, RBxL52.MouseLeave, RBxL53.MouseLeave, RBxL54.MouseLeave, RBxL55.MouseLeave,
    RBxL56.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' For these buttons the tooltip font comes from the label at the same index in LBxL, found by
    ''' locating the sender in the RBxL array. The two arrays are used as parallel lists, so their
    ''' orders must stay aligned.
    ''' </summary>
    Private Sub RBxL_MouseEnter(sender As Object, e As EventArgs) Handles _
    RBxL00.MouseEnter, RBxL01.MouseEnter, RBxL02.MouseEnter, RBxL03.MouseEnter, RBxL04.MouseEnter,
    RBxL05.MouseEnter, RBxL06.MouseEnter, RBxL07.MouseEnter, RBxL08.MouseEnter, RBxL09.MouseEnter,
    RBxL10.MouseEnter, RBxL11.MouseEnter, RBxL12.MouseEnter, RBxL13.MouseEnter, RBxL14.MouseEnter,
    RBxL15.MouseEnter, RBxL16.MouseEnter, RBxL17.MouseEnter, RBxL18.MouseEnter, RBxL19.MouseEnter,
    RBxL20.MouseEnter, RBxL21.MouseEnter, RBxL22.MouseEnter, RBxL23.MouseEnter, RBxL24.MouseEnter,
    RBxL25.MouseEnter, RBxL26.MouseEnter, RBxL27.MouseEnter, RBxL28.MouseEnter, RBxL29.MouseEnter,
    RBxL30.MouseEnter, RBxL31.MouseEnter, RBxL32.MouseEnter, RBxL33.MouseEnter, RBxL34.MouseEnter,
    RBxL35.MouseEnter, RBxL36.MouseEnter, RBxL37.MouseEnter, RBxL38.MouseEnter, RBxL39.MouseEnter,
    RBxL40.MouseEnter, RBxL41.MouseEnter, RBxL42.MouseEnter, RBxL43.MouseEnter, RBxL44.MouseEnter,
    RBxL45.MouseEnter, RBxL46.MouseEnter, RBxL47.MouseEnter, RBxL48.MouseEnter, RBxL49.MouseEnter,
    RBxL51.MouseEnter, RBxL52.MouseEnter, RBxL53.MouseEnter, RBxL54.MouseEnter, RBxL55.MouseEnter,
    RBxL56.MouseEnter

        ' Starts at 0. If the sender's name is not found in RBxL, the font of LBxL(0) is used and
        ' no error is raised.
        Dim LBxNo As Integer = 0

        ' Linear search by Name. Example: the sender matches RBxL(3), so LBxNo becomes 3 and cnt
        ' is set to RBxL.Length. Next then raises cnt past RBxL.Length - 1 and the loop stops
        ' early.
        For cnt = 0 To RBxL.Length - 1
            If RBxL(cnt).Name = DirectCast(sender, RadioButton).Name Then
                LBxNo = cnt
                ' Assigning the loop counter is how the search breaks out. It works because VB
                ' compares the counter with the limit again at each Next.
                cnt = RBxL.Length
            End If
        Next

        ' Only the font is borrowed from the label; the two colours below come from the radio
        ' button itself.
        ToolTipFont = LBxL(LBxNo).Font
        ToolTipCLRB = DirectCast(sender, RadioButton).BackColor
        ToolTipCLRF = DirectCast(sender, RadioButton).ForeColor
        ' This family of buttons moves focus to Panel2 instead of Panel7.
        Panel2.Focus()

        ' Nothing in this handler sets ToolTip1 or ToolTip2, so DialogToolTipShow receives
        ' whatever text is already registered on the sender.
        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for RBxL50 and RBxL57 to RBxL65, the buttons whose tooltip gets an extra status
    ''' line.
    ''' </summary>
    Private Sub RBxLx_MouseLeave(sender As Object, e As EventArgs) Handles _
    RBxL50.MouseLeave, RBxL64.MouseLeave, RBxL63.MouseLeave, RBxL62.MouseLeave, RBxL61.MouseLeave, RBxL60.MouseLeave,
    RBxL59.MouseLeave, RBxL58.MouseLeave, RBxL57.MouseLeave, RBxL65.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Same index lookup and font borrowing as RBxL_MouseEnter, but ToolTip2 is rebuilt on each
    ''' entry from the button's Tag plus a line that depends on CheckBoxGaiji.
    ''' </summary>
    Private Sub RBxLx_MouseEnter(sender As Object, e As EventArgs) Handles _
    RBxL50.MouseEnter, RBxL64.MouseEnter, RBxL63.MouseEnter, RBxL62.MouseEnter, RBxL61.MouseEnter, RBxL60.MouseEnter,
    RBxL59.MouseEnter, RBxL58.MouseEnter, RBxL57.MouseEnter, RBxL65.MouseEnter

        Dim LBxNo As Integer = 0

        ' The same search as in RBxL_MouseEnter; a name not found in RBxL leaves LBxNo at 0.
        For cnt = 0 To RBxL.Length - 1
            If RBxL(cnt).Name = DirectCast(sender, RadioButton).Name Then
                LBxNo = cnt
                cnt = RBxL.Length
            End If
        Next

        ToolTipFont = LBxL(LBxNo).Font
        ToolTipCLRB = DirectCast(sender, RadioButton).BackColor
        ToolTipCLRF = DirectCast(sender, RadioButton).ForeColor

        ' Tag.ToString needs every button in this list to have a Tag set. A Nothing Tag throws
        ' NullReferenceException here, before any tooltip is shown.
        Dim str2 As String = DirectCast(sender, RadioButton).Tag.ToString

        ' The appended text is one of two fixed strings, chosen by CheckBoxGaiji.Checked. vbCrLf
        ' puts it on its own line below the Tag text.
        If CheckBoxGaiji.Checked = True Then
            str2 += vbCrLf + "【特定外字を適用中】"
        Else
            str2 += vbCrLf + "【特定外字が利用可能】"
        End If

        ' Registered again on every entry, so toggling CheckBoxGaiji takes effect the next time
        ' the pointer enters one of these buttons.
        ToolTip2.SetToolTip(DirectCast(sender, RadioButton), str2)
        Panel2.Focus()

        ' ToolTip1 is not set here either; for these buttons it shows whatever text was registered
        ' before.
        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub

    ''' <summary>
    ''' Hide handler for labels LBxL000 to LBxL099. The label groups that follow repeat this
    ''' pairing, each with a Handles list of at most one hundred controls.
    ''' </summary>
    Private Sub LBxL0_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL000.MouseLeave, LBxL001.MouseLeave, LBxL002.MouseLeave, LBxL003.MouseLeave, LBxL004.MouseLeave,
    LBxL005.MouseLeave, LBxL006.MouseLeave, LBxL007.MouseLeave, LBxL008.MouseLeave, LBxL009.MouseLeave,
    LBxL010.MouseLeave, LBxL011.MouseLeave, LBxL012.MouseLeave, LBxL013.MouseLeave, LBxL014.MouseLeave,
    LBxL015.MouseLeave, LBxL016.MouseLeave, LBxL017.MouseLeave, LBxL018.MouseLeave, LBxL019.MouseLeave,
    LBxL020.MouseLeave, LBxL021.MouseLeave, LBxL022.MouseLeave, LBxL023.MouseLeave, LBxL024.MouseLeave,
    LBxL025.MouseLeave, LBxL026.MouseLeave, LBxL027.MouseLeave, LBxL028.MouseLeave, LBxL029.MouseLeave,
    LBxL030.MouseLeave, LBxL031.MouseLeave, LBxL032.MouseLeave, LBxL033.MouseLeave, LBxL034.MouseLeave,
    LBxL035.MouseLeave, LBxL036.MouseLeave, LBxL037.MouseLeave, LBxL038.MouseLeave, LBxL039.MouseLeave,
    LBxL040.MouseLeave, LBxL041.MouseLeave, LBxL042.MouseLeave, LBxL043.MouseLeave, LBxL044.MouseLeave,
    LBxL045.MouseLeave, LBxL046.MouseLeave, LBxL047.MouseLeave, LBxL048.MouseLeave, LBxL049.MouseLeave,
    LBxL050.MouseLeave, LBxL051.MouseLeave, LBxL052.MouseLeave, LBxL053.MouseLeave, LBxL054.MouseLeave,
    LBxL055.MouseLeave, LBxL056.MouseLeave, LBxL057.MouseLeave, LBxL058.MouseLeave, LBxL059.MouseLeave,
    LBxL060.MouseLeave, LBxL061.MouseLeave, LBxL062.MouseLeave, LBxL063.MouseLeave, LBxL064.MouseLeave,
    LBxL065.MouseLeave, LBxL066.MouseLeave, LBxL067.MouseLeave, LBxL068.MouseLeave, LBxL069.MouseLeave,
    LBxL070.MouseLeave, LBxL071.MouseLeave, LBxL072.MouseLeave, LBxL073.MouseLeave, LBxL074.MouseLeave,
    LBxL075.MouseLeave, LBxL076.MouseLeave, LBxL077.MouseLeave, LBxL078.MouseLeave, LBxL079.MouseLeave,
    LBxL080.MouseLeave, LBxL081.MouseLeave, LBxL082.MouseLeave, LBxL083.MouseLeave, LBxL084.MouseLeave,
    LBxL085.MouseLeave, LBxL086.MouseLeave, LBxL087.MouseLeave, LBxL088.MouseLeave, LBxL089.MouseLeave,
    LBxL090.MouseLeave, LBxL091.MouseLeave, LBxL092.MouseLeave, LBxL093.MouseLeave, LBxL094.MouseLeave,
    LBxL095.MouseLeave, LBxL096.MouseLeave, LBxL097.MouseLeave, LBxL098.MouseLeave, LBxL099.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Labels supply their own font and colours, unlike the RBxL buttons, which borrow them. The
    ''' sender must be a Label, or the DirectCast fails.
    ''' </summary>
    Private Sub LBxL0_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL000.MouseEnter, LBxL001.MouseEnter, LBxL002.MouseEnter, LBxL003.MouseEnter, LBxL004.MouseEnter,
    LBxL005.MouseEnter, LBxL006.MouseEnter, LBxL007.MouseEnter, LBxL008.MouseEnter, LBxL009.MouseEnter,
    LBxL010.MouseEnter, LBxL011.MouseEnter, LBxL012.MouseEnter, LBxL013.MouseEnter, LBxL014.MouseEnter,
    LBxL015.MouseEnter, LBxL016.MouseEnter, LBxL017.MouseEnter, LBxL018.MouseEnter, LBxL019.MouseEnter,
    LBxL020.MouseEnter, LBxL021.MouseEnter, LBxL022.MouseEnter, LBxL023.MouseEnter, LBxL024.MouseEnter,
    LBxL025.MouseEnter, LBxL026.MouseEnter, LBxL027.MouseEnter, LBxL028.MouseEnter, LBxL029.MouseEnter,
    LBxL030.MouseEnter, LBxL031.MouseEnter, LBxL032.MouseEnter, LBxL033.MouseEnter, LBxL034.MouseEnter,
    LBxL035.MouseEnter, LBxL036.MouseEnter, LBxL037.MouseEnter, LBxL038.MouseEnter, LBxL039.MouseEnter,
    LBxL040.MouseEnter, LBxL041.MouseEnter, LBxL042.MouseEnter, LBxL043.MouseEnter, LBxL044.MouseEnter,
    LBxL045.MouseEnter, LBxL046.MouseEnter, LBxL047.MouseEnter, LBxL048.MouseEnter, LBxL049.MouseEnter,
    LBxL050.MouseEnter, LBxL051.MouseEnter, LBxL052.MouseEnter, LBxL053.MouseEnter, LBxL054.MouseEnter,
    LBxL055.MouseEnter, LBxL056.MouseEnter, LBxL057.MouseEnter, LBxL058.MouseEnter, LBxL059.MouseEnter,
    LBxL060.MouseEnter, LBxL061.MouseEnter, LBxL062.MouseEnter, LBxL063.MouseEnter, LBxL064.MouseEnter,
    LBxL065.MouseEnter, LBxL066.MouseEnter, LBxL067.MouseEnter, LBxL068.MouseEnter, LBxL069.MouseEnter,
    LBxL070.MouseEnter, LBxL071.MouseEnter, LBxL072.MouseEnter, LBxL073.MouseEnter, LBxL074.MouseEnter,
    LBxL075.MouseEnter, LBxL076.MouseEnter, LBxL077.MouseEnter, LBxL078.MouseEnter, LBxL079.MouseEnter,
    LBxL080.MouseEnter, LBxL081.MouseEnter, LBxL082.MouseEnter, LBxL083.MouseEnter, LBxL084.MouseEnter,
    LBxL085.MouseEnter, LBxL086.MouseEnter, LBxL087.MouseEnter, LBxL088.MouseEnter, LBxL089.MouseEnter,
    LBxL090.MouseEnter, LBxL091.MouseEnter, LBxL092.MouseEnter, LBxL093.MouseEnter, LBxL094.MouseEnter,
    LBxL095.MouseEnter, LBxL096.MouseEnter, LBxL097.MouseEnter, LBxL098.MouseEnter, LBxL099.MouseEnter

        ' Copied before DialogToolTipShow runs, so the tooltip takes this label's look.
        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        ' Substring(6, 1) takes the seventh character of the control name, which for a
        ' seven-character name such as LBxL047 is its last digit, "7". The result is that digit,
        ' an ideographic space, then "( font: ", the font name and ")". A name shorter than seven
        ' characters would throw ArgumentOutOfRangeException.
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        ' Focus moves to Panel2, the same panel used by the RBxL handlers.
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for LBxL100 to LBxL199.
    ''' </summary>
    Private Sub LBxl1_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL100.MouseLeave, LBxL101.MouseLeave, LBxL102.MouseLeave, LBxL103.MouseLeave, LBxL104.MouseLeave,
    LBxL105.MouseLeave, LBxL106.MouseLeave, LBxL107.MouseLeave, LBxL108.MouseLeave, LBxL109.MouseLeave,
    LBxL110.MouseLeave, LBxL111.MouseLeave, LBxL112.MouseLeave, LBxL113.MouseLeave, LBxL114.MouseLeave,
    LBxL115.MouseLeave, LBxL116.MouseLeave, LBxL117.MouseLeave, LBxL118.MouseLeave, LBxL119.MouseLeave,
    LBxL120.MouseLeave, LBxL121.MouseLeave, LBxL122.MouseLeave, LBxL123.MouseLeave, LBxL124.MouseLeave,
    LBxL125.MouseLeave, LBxL126.MouseLeave, LBxL127.MouseLeave, LBxL128.MouseLeave, LBxL129.MouseLeave,
    LBxL130.MouseLeave, LBxL131.MouseLeave, LBxL132.MouseLeave, LBxL133.MouseLeave, LBxL134.MouseLeave,
    LBxL135.MouseLeave, LBxL136.MouseLeave, LBxL137.MouseLeave, LBxL138.MouseLeave, LBxL139.MouseLeave,
    LBxL140.MouseLeave, LBxL141.MouseLeave, LBxL142.MouseLeave, LBxL143.MouseLeave, LBxL144.MouseLeave,
    LBxL145.MouseLeave, LBxL146.MouseLeave, LBxL147.MouseLeave, LBxL148.MouseLeave, LBxL149.MouseLeave,
    LBxL150.MouseLeave, LBxL151.MouseLeave, LBxL152.MouseLeave, LBxL153.MouseLeave, LBxL154.MouseLeave,
    LBxL155.MouseLeave, LBxL156.MouseLeave, LBxL157.MouseLeave, LBxL158.MouseLeave, LBxL159.MouseLeave,
    LBxL160.MouseLeave, LBxL161.MouseLeave, LBxL162.MouseLeave, LBxL163.MouseLeave, LBxL164.MouseLeave,
    LBxL165.MouseLeave, LBxL166.MouseLeave, LBxL167.MouseLeave, LBxL168.MouseLeave, LBxL169.MouseLeave,
    LBxL170.MouseLeave, LBxL171.MouseLeave, LBxL172.MouseLeave, LBxL173.MouseLeave, LBxL174.MouseLeave,
    LBxL175.MouseLeave, LBxL176.MouseLeave, LBxL177.MouseLeave, LBxL178.MouseLeave, LBxL179.MouseLeave,
    LBxL180.MouseLeave, LBxL181.MouseLeave, LBxL182.MouseLeave, LBxL183.MouseLeave, LBxL184.MouseLeave,
    LBxL185.MouseLeave, LBxL186.MouseLeave, LBxL187.MouseLeave, LBxL188.MouseLeave, LBxL189.MouseLeave,
    LBxL190.MouseLeave, LBxL191.MouseLeave, LBxL192.MouseLeave, LBxL193.MouseLeave, LBxL194.MouseLeave,
    LBxL195.MouseLeave, LBxL196.MouseLeave, LBxL197.MouseLeave, LBxL198.MouseLeave, LBxL199.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Same body as LBxL0_MouseEnter, for the 100-series labels. Example: LBxL152 starts its
    ''' ToolTip2 text with "2".
    ''' </summary>
    Private Sub LBxl1_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL100.MouseEnter, LBxL101.MouseEnter, LBxL102.MouseEnter, LBxL103.MouseEnter, LBxL104.MouseEnter,
    LBxL105.MouseEnter, LBxL106.MouseEnter, LBxL107.MouseEnter, LBxL108.MouseEnter, LBxL109.MouseEnter,
    LBxL110.MouseEnter, LBxL111.MouseEnter, LBxL112.MouseEnter, LBxL113.MouseEnter, LBxL114.MouseEnter,
    LBxL115.MouseEnter, LBxL116.MouseEnter, LBxL117.MouseEnter, LBxL118.MouseEnter, LBxL119.MouseEnter,
    LBxL120.MouseEnter, LBxL121.MouseEnter, LBxL122.MouseEnter, LBxL123.MouseEnter, LBxL124.MouseEnter,
    LBxL125.MouseEnter, LBxL126.MouseEnter, LBxL127.MouseEnter, LBxL128.MouseEnter, LBxL129.MouseEnter,
    LBxL130.MouseEnter, LBxL131.MouseEnter, LBxL132.MouseEnter, LBxL133.MouseEnter, LBxL134.MouseEnter,
    LBxL135.MouseEnter, LBxL136.MouseEnter, LBxL137.MouseEnter, LBxL138.MouseEnter, LBxL139.MouseEnter,
    LBxL140.MouseEnter, LBxL141.MouseEnter, LBxL142.MouseEnter, LBxL143.MouseEnter, LBxL144.MouseEnter,
    LBxL145.MouseEnter, LBxL146.MouseEnter, LBxL147.MouseEnter, LBxL148.MouseEnter, LBxL149.MouseEnter,
    LBxL150.MouseEnter, LBxL151.MouseEnter, LBxL152.MouseEnter, LBxL153.MouseEnter, LBxL154.MouseEnter,
    LBxL155.MouseEnter, LBxL156.MouseEnter, LBxL157.MouseEnter, LBxL158.MouseEnter, LBxL159.MouseEnter,
    LBxL160.MouseEnter, LBxL161.MouseEnter, LBxL162.MouseEnter, LBxL163.MouseEnter, LBxL164.MouseEnter,
    LBxL165.MouseEnter, LBxL166.MouseEnter, LBxL167.MouseEnter, LBxL168.MouseEnter, LBxL169.MouseEnter,
    LBxL170.MouseEnter, LBxL171.MouseEnter, LBxL172.MouseEnter, LBxL173.MouseEnter, LBxL174.MouseEnter,
    LBxL175.MouseEnter, LBxL176.MouseEnter, LBxL177.MouseEnter, LBxL178.MouseEnter, LBxL179.MouseEnter,
    LBxL180.MouseEnter, LBxL181.MouseEnter, LBxL182.MouseEnter, LBxL183.MouseEnter, LBxL184.MouseEnter,
    LBxL185.MouseEnter, LBxL186.MouseEnter, LBxL187.MouseEnter, LBxL188.MouseEnter, LBxL189.MouseEnter,
    LBxL190.MouseEnter, LBxL191.MouseEnter, LBxL192.MouseEnter, LBxL193.MouseEnter, LBxL194.MouseEnter,
    LBxL195.MouseEnter, LBxL196.MouseEnter, LBxL197.MouseEnter, LBxL198.MouseEnter, LBxL199.MouseEnter

        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        ' Only the last digit of the name is shown, so labels that share it, such as LBxL112 and
        ' LBxL152, get the same prefix and differ only by the font name.
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for LBxL200 to LBxL299.
    ''' </summary>
    Private Sub LBxl2_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL200.MouseLeave, LBxL201.MouseLeave, LBxL202.MouseLeave, LBxL203.MouseLeave, LBxL204.MouseLeave,
    LBxL205.MouseLeave, LBxL206.MouseLeave, LBxL207.MouseLeave, LBxL208.MouseLeave, LBxL209.MouseLeave,
    LBxL210.MouseLeave, LBxL211.MouseLeave, LBxL212.MouseLeave, LBxL213.MouseLeave, LBxL214.MouseLeave,
    LBxL215.MouseLeave, LBxL216.MouseLeave, LBxL217.MouseLeave, LBxL218.MouseLeave, LBxL219.MouseLeave,
    LBxL220.MouseLeave, LBxL221.MouseLeave, LBxL222.MouseLeave, LBxL223.MouseLeave, LBxL224.MouseLeave,
    LBxL225.MouseLeave, LBxL226.MouseLeave, LBxL227.MouseLeave, LBxL228.MouseLeave, LBxL229.MouseLeave,
    LBxL230.MouseLeave, LBxL231.MouseLeave, LBxL232.MouseLeave, LBxL233.MouseLeave, LBxL234.MouseLeave,
    LBxL235.MouseLeave, LBxL236.MouseLeave, LBxL237.MouseLeave, LBxL238.MouseLeave, LBxL239.MouseLeave,
    LBxL240.MouseLeave, LBxL241.MouseLeave, LBxL242.MouseLeave, LBxL243.MouseLeave, LBxL244.MouseLeave,
    LBxL245.MouseLeave, LBxL246.MouseLeave, LBxL247.MouseLeave, LBxL248.MouseLeave, LBxL249.MouseLeave,
    LBxL250.MouseLeave, LBxL251.MouseLeave, LBxL252.MouseLeave, LBxL253.MouseLeave, LBxL254.MouseLeave,
    LBxL255.MouseLeave, LBxL256.MouseLeave, LBxL257.MouseLeave, LBxL258.MouseLeave, LBxL259.MouseLeave,
    LBxL260.MouseLeave, LBxL261.MouseLeave, LBxL262.MouseLeave, LBxL263.MouseLeave, LBxL264.MouseLeave,
    LBxL265.MouseLeave, LBxL266.MouseLeave, LBxL267.MouseLeave, LBxL268.MouseLeave, LBxL269.MouseLeave,
    LBxL270.MouseLeave, LBxL271.MouseLeave, LBxL272.MouseLeave, LBxL273.MouseLeave, LBxL274.MouseLeave,
    LBxL275.MouseLeave, LBxL276.MouseLeave, LBxL277.MouseLeave, LBxL278.MouseLeave, LBxL279.MouseLeave,
    LBxL280.MouseLeave, LBxL281.MouseLeave, LBxL282.MouseLeave, LBxL283.MouseLeave, LBxL284.MouseLeave,
    LBxL285.MouseLeave, LBxL286.MouseLeave, LBxL287.MouseLeave, LBxL288.MouseLeave, LBxL289.MouseLeave,
    LBxL290.MouseLeave, LBxL291.MouseLeave, LBxL292.MouseLeave, LBxL293.MouseLeave, LBxL294.MouseLeave,
    LBxL295.MouseLeave, LBxL296.MouseLeave, LBxL297.MouseLeave, LBxL298.MouseLeave, LBxL299.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' The 200-series copy of the label tooltip. The cast to Label and the fixed Substring position
    ''' both assume the seven-character LBxL names listed here.
    ''' </summary>
    Private Sub LBxl2_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL200.MouseEnter, LBxL201.MouseEnter, LBxL202.MouseEnter, LBxL203.MouseEnter, LBxL204.MouseEnter,
    LBxL205.MouseEnter, LBxL206.MouseEnter, LBxL207.MouseEnter, LBxL208.MouseEnter, LBxL209.MouseEnter,
    LBxL210.MouseEnter, LBxL211.MouseEnter, LBxL212.MouseEnter, LBxL213.MouseEnter, LBxL214.MouseEnter,
    LBxL215.MouseEnter, LBxL216.MouseEnter, LBxL217.MouseEnter, LBxL218.MouseEnter, LBxL219.MouseEnter,
    LBxL220.MouseEnter, LBxL221.MouseEnter, LBxL222.MouseEnter, LBxL223.MouseEnter, LBxL224.MouseEnter,
    LBxL225.MouseEnter, LBxL226.MouseEnter, LBxL227.MouseEnter, LBxL228.MouseEnter, LBxL229.MouseEnter,
    LBxL230.MouseEnter, LBxL231.MouseEnter, LBxL232.MouseEnter, LBxL233.MouseEnter, LBxL234.MouseEnter,
    LBxL235.MouseEnter, LBxL236.MouseEnter, LBxL237.MouseEnter, LBxL238.MouseEnter, LBxL239.MouseEnter,
    LBxL240.MouseEnter, LBxL241.MouseEnter, LBxL242.MouseEnter, LBxL243.MouseEnter, LBxL244.MouseEnter,
    LBxL245.MouseEnter, LBxL246.MouseEnter, LBxL247.MouseEnter, LBxL248.MouseEnter, LBxL249.MouseEnter,
    LBxL250.MouseEnter, LBxL251.MouseEnter, LBxL252.MouseEnter, LBxL253.MouseEnter, LBxL254.MouseEnter,
    LBxL255.MouseEnter, LBxL256.MouseEnter, LBxL257.MouseEnter, LBxL258.MouseEnter, LBxL259.MouseEnter,
    LBxL260.MouseEnter, LBxL261.MouseEnter, LBxL262.MouseEnter, LBxL263.MouseEnter, LBxL264.MouseEnter,
    LBxL265.MouseEnter, LBxL266.MouseEnter, LBxL267.MouseEnter, LBxL268.MouseEnter, LBxL269.MouseEnter,
    LBxL270.MouseEnter, LBxL271.MouseEnter, LBxL272.MouseEnter, LBxL273.MouseEnter, LBxL274.MouseEnter,
    LBxL275.MouseEnter, LBxL276.MouseEnter, LBxL277.MouseEnter, LBxL278.MouseEnter, LBxL279.MouseEnter,
    LBxL280.MouseEnter, LBxL281.MouseEnter, LBxL282.MouseEnter, LBxL283.MouseEnter, LBxL284.MouseEnter,
    LBxL285.MouseEnter, LBxL286.MouseEnter, LBxL287.MouseEnter, LBxL288.MouseEnter, LBxL289.MouseEnter,
    LBxL290.MouseEnter, LBxL291.MouseEnter, LBxL292.MouseEnter, LBxL293.MouseEnter, LBxL294.MouseEnter,
    LBxL295.MouseEnter, LBxL296.MouseEnter, LBxL297.MouseEnter, LBxL298.MouseEnter, LBxL299.MouseEnter

        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        ' Example: LBxL209 with a font named Foo yields "9", an ideographic space, then "( font:
        ' Foo)".
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for LBxL300 to LBxL399.
    ''' </summary>
    Private Sub LBxl3_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL300.MouseLeave, LBxL301.MouseLeave, LBxL302.MouseLeave, LBxL303.MouseLeave, LBxL304.MouseLeave,
    LBxL305.MouseLeave, LBxL306.MouseLeave, LBxL307.MouseLeave, LBxL308.MouseLeave, LBxL309.MouseLeave,
    LBxL310.MouseLeave, LBxL311.MouseLeave, LBxL312.MouseLeave, LBxL313.MouseLeave, LBxL314.MouseLeave,
    LBxL315.MouseLeave, LBxL316.MouseLeave, LBxL317.MouseLeave, LBxL318.MouseLeave, LBxL319.MouseLeave,
    LBxL320.MouseLeave, LBxL321.MouseLeave, LBxL322.MouseLeave, LBxL323.MouseLeave, LBxL324.MouseLeave,
    LBxL325.MouseLeave, LBxL326.MouseLeave, LBxL327.MouseLeave, LBxL328.MouseLeave, LBxL329.MouseLeave,
    LBxL330.MouseLeave, LBxL331.MouseLeave, LBxL332.MouseLeave, LBxL333.MouseLeave, LBxL334.MouseLeave,
    LBxL335.MouseLeave, LBxL336.MouseLeave, LBxL337.MouseLeave, LBxL338.MouseLeave, LBxL339.MouseLeave,
    LBxL340.MouseLeave, LBxL341.MouseLeave, LBxL342.MouseLeave, LBxL343.MouseLeave, LBxL344.MouseLeave,
    LBxL345.MouseLeave, LBxL346.MouseLeave, LBxL347.MouseLeave, LBxL348.MouseLeave, LBxL349.MouseLeave,
    LBxL350.MouseLeave, LBxL351.MouseLeave, LBxL352.MouseLeave, LBxL353.MouseLeave, LBxL354.MouseLeave,
    LBxL355.MouseLeave, LBxL356.MouseLeave, LBxL357.MouseLeave, LBxL358.MouseLeave, LBxL359.MouseLeave,
    LBxL360.MouseLeave, LBxL361.MouseLeave, LBxL362.MouseLeave, LBxL363.MouseLeave, LBxL364.MouseLeave,
    LBxL365.MouseLeave, LBxL366.MouseLeave, LBxL367.MouseLeave, LBxL368.MouseLeave, LBxL369.MouseLeave,
    LBxL370.MouseLeave, LBxL371.MouseLeave, LBxL372.MouseLeave, LBxL373.MouseLeave, LBxL374.MouseLeave,
    LBxL375.MouseLeave, LBxL376.MouseLeave, LBxL377.MouseLeave, LBxL378.MouseLeave, LBxL379.MouseLeave,
    LBxL380.MouseLeave, LBxL381.MouseLeave, LBxL382.MouseLeave, LBxL383.MouseLeave, LBxL384.MouseLeave,
    LBxL385.MouseLeave, LBxL386.MouseLeave, LBxL387.MouseLeave, LBxL388.MouseLeave, LBxL389.MouseLeave,
    LBxL390.MouseLeave, LBxL391.MouseLeave, LBxL392.MouseLeave, LBxL393.MouseLeave, LBxL394.MouseLeave,
    LBxL395.MouseLeave, LBxL396.MouseLeave, LBxL397.MouseLeave, LBxL398.MouseLeave, LBxL399.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' The 300-series copy. A change to the tooltip layout has to be made in every one of these
    ''' identical bodies.
    ''' </summary>
    Private Sub LBxl3_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL300.MouseEnter, LBxL301.MouseEnter, LBxL302.MouseEnter, LBxL303.MouseEnter, LBxL304.MouseEnter,
    LBxL305.MouseEnter, LBxL306.MouseEnter, LBxL307.MouseEnter, LBxL308.MouseEnter, LBxL309.MouseEnter,
    LBxL310.MouseEnter, LBxL311.MouseEnter, LBxL312.MouseEnter, LBxL313.MouseEnter, LBxL314.MouseEnter,
    LBxL315.MouseEnter, LBxL316.MouseEnter, LBxL317.MouseEnter, LBxL318.MouseEnter, LBxL319.MouseEnter,
    LBxL320.MouseEnter, LBxL321.MouseEnter, LBxL322.MouseEnter, LBxL323.MouseEnter, LBxL324.MouseEnter,
    LBxL325.MouseEnter, LBxL326.MouseEnter, LBxL327.MouseEnter, LBxL328.MouseEnter, LBxL329.MouseEnter,
    LBxL330.MouseEnter, LBxL331.MouseEnter, LBxL332.MouseEnter, LBxL333.MouseEnter, LBxL334.MouseEnter,
    LBxL335.MouseEnter, LBxL336.MouseEnter, LBxL337.MouseEnter, LBxL338.MouseEnter, LBxL339.MouseEnter,
    LBxL340.MouseEnter, LBxL341.MouseEnter, LBxL342.MouseEnter, LBxL343.MouseEnter, LBxL344.MouseEnter,
    LBxL345.MouseEnter, LBxL346.MouseEnter, LBxL347.MouseEnter, LBxL348.MouseEnter, LBxL349.MouseEnter,
    LBxL350.MouseEnter, LBxL351.MouseEnter, LBxL352.MouseEnter, LBxL353.MouseEnter, LBxL354.MouseEnter,
    LBxL355.MouseEnter, LBxL356.MouseEnter, LBxL357.MouseEnter, LBxL358.MouseEnter, LBxL359.MouseEnter,
    LBxL360.MouseEnter, LBxL361.MouseEnter, LBxL362.MouseEnter, LBxL363.MouseEnter, LBxL364.MouseEnter,
    LBxL365.MouseEnter, LBxL366.MouseEnter, LBxL367.MouseEnter, LBxL368.MouseEnter, LBxL369.MouseEnter,
    LBxL370.MouseEnter, LBxL371.MouseEnter, LBxL372.MouseEnter, LBxL373.MouseEnter, LBxL374.MouseEnter,
    LBxL375.MouseEnter, LBxL376.MouseEnter, LBxL377.MouseEnter, LBxL378.MouseEnter, LBxL379.MouseEnter,
    LBxL380.MouseEnter, LBxL381.MouseEnter, LBxL382.MouseEnter, LBxL383.MouseEnter, LBxL384.MouseEnter,
    LBxL385.MouseEnter, LBxL386.MouseEnter, LBxL387.MouseEnter, LBxL388.MouseEnter, LBxL389.MouseEnter,
    LBxL390.MouseEnter, LBxL391.MouseEnter, LBxL392.MouseEnter, LBxL393.MouseEnter, LBxL394.MouseEnter,
    LBxL395.MouseEnter, LBxL396.MouseEnter, LBxL397.MouseEnter, LBxL398.MouseEnter, LBxL399.MouseEnter

        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        ' Focus goes to Panel2 before the tooltip is shown, as in the other label handlers.
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for LBxL400 to LBxL499.
    ''' </summary>
    Private Sub LBxl4_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL400.MouseLeave, LBxL401.MouseLeave, LBxL402.MouseLeave, LBxL403.MouseLeave, LBxL404.MouseLeave,
    LBxL405.MouseLeave, LBxL406.MouseLeave, LBxL407.MouseLeave, LBxL408.MouseLeave, LBxL409.MouseLeave,
    LBxL410.MouseLeave, LBxL411.MouseLeave, LBxL412.MouseLeave, LBxL413.MouseLeave, LBxL414.MouseLeave,
    LBxL415.MouseLeave, LBxL416.MouseLeave, LBxL417.MouseLeave, LBxL418.MouseLeave, LBxL419.MouseLeave,
    LBxL420.MouseLeave, LBxL421.MouseLeave, LBxL422.MouseLeave, LBxL423.MouseLeave, LBxL424.MouseLeave,
    LBxL425.MouseLeave, LBxL426.MouseLeave, LBxL427.MouseLeave, LBxL428.MouseLeave, LBxL429.MouseLeave,
    LBxL430.MouseLeave, LBxL431.MouseLeave, LBxL432.MouseLeave, LBxL433.MouseLeave, LBxL434.MouseLeave,
    LBxL435.MouseLeave, LBxL436.MouseLeave, LBxL437.MouseLeave, LBxL438.MouseLeave, LBxL439.MouseLeave,
    LBxL440.MouseLeave, LBxL441.MouseLeave, LBxL442.MouseLeave, LBxL443.MouseLeave, LBxL444.MouseLeave,
    LBxL445.MouseLeave, LBxL446.MouseLeave, LBxL447.MouseLeave, LBxL448.MouseLeave, LBxL449.MouseLeave,
    LBxL450.MouseLeave, LBxL451.MouseLeave, LBxL452.MouseLeave, LBxL453.MouseLeave, LBxL454.MouseLeave,
    LBxL455.MouseLeave, LBxL456.MouseLeave, LBxL457.MouseLeave, LBxL458.MouseLeave, LBxL459.MouseLeave,
    LBxL460.MouseLeave, LBxL461.MouseLeave, LBxL462.MouseLeave, LBxL463.MouseLeave, LBxL464.MouseLeave,
    LBxL465.MouseLeave, LBxL466.MouseLeave, LBxL467.MouseLeave, LBxL468.MouseLeave, LBxL469.MouseLeave,
    LBxL470.MouseLeave, LBxL471.MouseLeave, LBxL472.MouseLeave, LBxL473.MouseLeave, LBxL474.MouseLeave,
    LBxL475.MouseLeave, LBxL476.MouseLeave, LBxL477.MouseLeave, LBxL478.MouseLeave, LBxL479.MouseLeave,
    LBxL480.MouseLeave, LBxL481.MouseLeave, LBxL482.MouseLeave, LBxL483.MouseLeave, LBxL484.MouseLeave,
    LBxL485.MouseLeave, LBxL486.MouseLeave, LBxL487.MouseLeave, LBxL488.MouseLeave, LBxL489.MouseLeave,
    LBxL490.MouseLeave, LBxL491.MouseLeave, LBxL492.MouseLeave, LBxL493.MouseLeave, LBxL494.MouseLeave,
    LBxL495.MouseLeave, LBxL496.MouseLeave, LBxL497.MouseLeave, LBxL498.MouseLeave, LBxL499.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' The 400-series copy of the label tooltip.
    ''' </summary>
    Private Sub LBxl4_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL400.MouseEnter, LBxL401.MouseEnter, LBxL402.MouseEnter, LBxL403.MouseEnter, LBxL404.MouseEnter,
    LBxL405.MouseEnter, LBxL406.MouseEnter, LBxL407.MouseEnter, LBxL408.MouseEnter, LBxL409.MouseEnter,
    LBxL410.MouseEnter, LBxL411.MouseEnter, LBxL412.MouseEnter, LBxL413.MouseEnter, LBxL414.MouseEnter,
    LBxL415.MouseEnter, LBxL416.MouseEnter, LBxL417.MouseEnter, LBxL418.MouseEnter, LBxL419.MouseEnter,
    LBxL420.MouseEnter, LBxL421.MouseEnter, LBxL422.MouseEnter, LBxL423.MouseEnter, LBxL424.MouseEnter,
    LBxL425.MouseEnter, LBxL426.MouseEnter, LBxL427.MouseEnter, LBxL428.MouseEnter, LBxL429.MouseEnter,
    LBxL430.MouseEnter, LBxL431.MouseEnter, LBxL432.MouseEnter, LBxL433.MouseEnter, LBxL434.MouseEnter,
    LBxL435.MouseEnter, LBxL436.MouseEnter, LBxL437.MouseEnter, LBxL438.MouseEnter, LBxL439.MouseEnter,
    LBxL440.MouseEnter, LBxL441.MouseEnter, LBxL442.MouseEnter, LBxL443.MouseEnter, LBxL444.MouseEnter,
    LBxL445.MouseEnter, LBxL446.MouseEnter, LBxL447.MouseEnter, LBxL448.MouseEnter, LBxL449.MouseEnter,
    LBxL450.MouseEnter, LBxL451.MouseEnter, LBxL452.MouseEnter, LBxL453.MouseEnter, LBxL454.MouseEnter,
    LBxL455.MouseEnter, LBxL456.MouseEnter, LBxL457.MouseEnter, LBxL458.MouseEnter, LBxL459.MouseEnter,
    LBxL460.MouseEnter, LBxL461.MouseEnter, LBxL462.MouseEnter, LBxL463.MouseEnter, LBxL464.MouseEnter,
    LBxL465.MouseEnter, LBxL466.MouseEnter, LBxL467.MouseEnter, LBxL468.MouseEnter, LBxL469.MouseEnter,
    LBxL470.MouseEnter, LBxL471.MouseEnter, LBxL472.MouseEnter, LBxL473.MouseEnter, LBxL474.MouseEnter,
    LBxL475.MouseEnter, LBxL476.MouseEnter, LBxL477.MouseEnter, LBxL478.MouseEnter, LBxL479.MouseEnter,
    LBxL480.MouseEnter, LBxL481.MouseEnter, LBxL482.MouseEnter, LBxL483.MouseEnter, LBxL484.MouseEnter,
    LBxL485.MouseEnter, LBxL486.MouseEnter, LBxL487.MouseEnter, LBxL488.MouseEnter, LBxL489.MouseEnter,
    LBxL490.MouseEnter, LBxL491.MouseEnter, LBxL492.MouseEnter, LBxL493.MouseEnter, LBxL494.MouseEnter,
    LBxL495.MouseEnter, LBxL496.MouseEnter, LBxL497.MouseEnter, LBxL498.MouseEnter, LBxL499.MouseEnter

        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        ' Example: LBxL400 gets the prefix "0" and LBxL499 the prefix "9".
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for LBxL510 to LBxL569 only; LBxL500 to LBxL509 belong to the LBxlx handlers
    ''' below.
    ''' </summary>
    Private Sub LBxl5_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL510.MouseLeave, LBxL511.MouseLeave, LBxL512.MouseLeave, LBxL513.MouseLeave, LBxL514.MouseLeave,
    LBxL515.MouseLeave, LBxL516.MouseLeave, LBxL517.MouseLeave, LBxL518.MouseLeave, LBxL519.MouseLeave,
    LBxL520.MouseLeave, LBxL521.MouseLeave, LBxL522.MouseLeave, LBxL523.MouseLeave, LBxL524.MouseLeave,
    LBxL525.MouseLeave, LBxL526.MouseLeave, LBxL527.MouseLeave, LBxL528.MouseLeave, LBxL529.MouseLeave,
    LBxL530.MouseLeave, LBxL531.MouseLeave, LBxL532.MouseLeave, LBxL533.MouseLeave, LBxL534.MouseLeave,
    LBxL535.MouseLeave, LBxL536.MouseLeave, LBxL537.MouseLeave, LBxL538.MouseLeave, LBxL539.MouseLeave,
    LBxL540.MouseLeave, LBxL541.MouseLeave, LBxL542.MouseLeave, LBxL543.MouseLeave, LBxL544.MouseLeave,
    LBxL545.MouseLeave, LBxL546.MouseLeave, LBxL547.MouseLeave, LBxL548.MouseLeave, LBxL549.MouseLeave,
    LBxL550.MouseLeave, LBxL551.MouseLeave, LBxL552.MouseLeave, LBxL553.MouseLeave, LBxL554.MouseLeave,
    LBxL555.MouseLeave, LBxL556.MouseLeave, LBxL557.MouseLeave, LBxL558.MouseLeave, LBxL559.MouseLeave,
    LBxL560.MouseLeave, LBxL561.MouseLeave, LBxL562.MouseLeave, LBxL563.MouseLeave, LBxL564.MouseLeave,
    LBxL565.MouseLeave, LBxL566.MouseLeave, LBxL567.MouseLeave, LBxL568.MouseLeave, LBxL569.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' Copy for labels LBxL510 to LBxL569. The body is the same as in the other label groups; only
    ''' the Handles list differs.
    ''' </summary>
    Private Sub LBxl5_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL510.MouseEnter, LBxL511.MouseEnter, LBxL512.MouseEnter, LBxL513.MouseEnter, LBxL514.MouseEnter,
    LBxL515.MouseEnter, LBxL516.MouseEnter, LBxL517.MouseEnter, LBxL518.MouseEnter, LBxL519.MouseEnter,
    LBxL520.MouseEnter, LBxL521.MouseEnter, LBxL522.MouseEnter, LBxL523.MouseEnter, LBxL524.MouseEnter,
    LBxL525.MouseEnter, LBxL526.MouseEnter, LBxL527.MouseEnter, LBxL528.MouseEnter, LBxL529.MouseEnter,
    LBxL530.MouseEnter, LBxL531.MouseEnter, LBxL532.MouseEnter, LBxL533.MouseEnter, LBxL534.MouseEnter,
    LBxL535.MouseEnter, LBxL536.MouseEnter, LBxL537.MouseEnter, LBxL538.MouseEnter, LBxL539.MouseEnter,
    LBxL540.MouseEnter, LBxL541.MouseEnter, LBxL542.MouseEnter, LBxL543.MouseEnter, LBxL544.MouseEnter,
    LBxL545.MouseEnter, LBxL546.MouseEnter, LBxL547.MouseEnter, LBxL548.MouseEnter, LBxL549.MouseEnter,
    LBxL550.MouseEnter, LBxL551.MouseEnter, LBxL552.MouseEnter, LBxL553.MouseEnter, LBxL554.MouseEnter,
    LBxL555.MouseEnter, LBxL556.MouseEnter, LBxL557.MouseEnter, LBxL558.MouseEnter, LBxL559.MouseEnter,
    LBxL560.MouseEnter, LBxL561.MouseEnter, LBxL562.MouseEnter, LBxL563.MouseEnter, LBxL564.MouseEnter,
    LBxL565.MouseEnter, LBxL566.MouseEnter, LBxL567.MouseEnter, LBxL568.MouseEnter, LBxL569.MouseEnter

        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for LBxL500 to LBxL509 together with LBxL570 to LBxL659, one hundred labels in
    ''' all.
    ''' </summary>
    Private Sub LBxlx_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxL500.MouseLeave, LBxL501.MouseLeave, LBxL502.MouseLeave, LBxL503.MouseLeave, LBxL504.MouseLeave,
    LBxL505.MouseLeave, LBxL506.MouseLeave, LBxL507.MouseLeave, LBxL508.MouseLeave, LBxL509.MouseLeave,
    LBxL570.MouseLeave, LBxL571.MouseLeave, LBxL572.MouseLeave, LBxL573.MouseLeave, LBxL574.MouseLeave,
    LBxL575.MouseLeave, LBxL576.MouseLeave, LBxL577.MouseLeave, LBxL578.MouseLeave, LBxL579.MouseLeave,
    LBxL580.MouseLeave, LBxL581.MouseLeave, LBxL582.MouseLeave, LBxL583.MouseLeave, LBxL584.MouseLeave,
    LBxL585.MouseLeave, LBxL586.MouseLeave, LBxL587.MouseLeave, LBxL588.MouseLeave, LBxL589.MouseLeave,
    LBxL590.MouseLeave, LBxL591.MouseLeave, LBxL592.MouseLeave, LBxL593.MouseLeave, LBxL594.MouseLeave,
    LBxL595.MouseLeave, LBxL596.MouseLeave, LBxL597.MouseLeave, LBxL598.MouseLeave, LBxL599.MouseLeave,
    LBxL600.MouseLeave, LBxL601.MouseLeave, LBxL602.MouseLeave, LBxL603.MouseLeave, LBxL604.MouseLeave,
    LBxL605.MouseLeave, LBxL606.MouseLeave, LBxL607.MouseLeave, LBxL608.MouseLeave, LBxL609.MouseLeave,
    LBxL610.MouseLeave, LBxL611.MouseLeave, LBxL612.MouseLeave, LBxL613.MouseLeave, LBxL614.MouseLeave,
    LBxL615.MouseLeave, LBxL616.MouseLeave, LBxL617.MouseLeave, LBxL618.MouseLeave, LBxL619.MouseLeave,
    LBxL620.MouseLeave, LBxL621.MouseLeave, LBxL622.MouseLeave, LBxL623.MouseLeave, LBxL624.MouseLeave,
    LBxL625.MouseLeave, LBxL626.MouseLeave, LBxL627.MouseLeave, LBxL628.MouseLeave, LBxL629.MouseLeave,
    LBxL630.MouseLeave, LBxL631.MouseLeave, LBxL632.MouseLeave, LBxL633.MouseLeave, LBxL634.MouseLeave,
    LBxL635.MouseLeave, LBxL636.MouseLeave, LBxL637.MouseLeave, LBxL638.MouseLeave, LBxL639.MouseLeave,
    LBxL640.MouseLeave, LBxL641.MouseLeave, LBxL642.MouseLeave, LBxL643.MouseLeave, LBxL644.MouseLeave,
    LBxL645.MouseLeave, LBxL646.MouseLeave, LBxL647.MouseLeave, LBxL648.MouseLeave, LBxL649.MouseLeave,
    LBxL650.MouseLeave, LBxL651.MouseLeave, LBxL652.MouseLeave, LBxL653.MouseLeave, LBxL654.MouseLeave,
    LBxL655.MouseLeave, LBxL656.MouseLeave, LBxL657.MouseLeave, LBxL658.MouseLeave, LBxL659.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' The same label tooltip as the other groups. Whether a label is in this list or in LBxl5's
    ''' decides only which method runs, not what the tooltip shows.
    ''' </summary>
    Private Sub LBxlx_MouseEnter(sender As Object, e As EventArgs) Handles _
    LBxL500.MouseEnter, LBxL501.MouseEnter, LBxL502.MouseEnter, LBxL503.MouseEnter, LBxL504.MouseEnter,
    LBxL505.MouseEnter, LBxL506.MouseEnter, LBxL507.MouseEnter, LBxL508.MouseEnter, LBxL509.MouseEnter,
    LBxL570.MouseEnter, LBxL571.MouseEnter, LBxL572.MouseEnter, LBxL573.MouseEnter, LBxL574.MouseEnter,
    LBxL575.MouseEnter, LBxL576.MouseEnter, LBxL577.MouseEnter, LBxL578.MouseEnter, LBxL579.MouseEnter,
    LBxL580.MouseEnter, LBxL581.MouseEnter, LBxL582.MouseEnter, LBxL583.MouseEnter, LBxL584.MouseEnter,
    LBxL585.MouseEnter, LBxL586.MouseEnter, LBxL587.MouseEnter, LBxL588.MouseEnter, LBxL589.MouseEnter,
    LBxL590.MouseEnter, LBxL591.MouseEnter, LBxL592.MouseEnter, LBxL593.MouseEnter, LBxL594.MouseEnter,
    LBxL595.MouseEnter, LBxL596.MouseEnter, LBxL597.MouseEnter, LBxL598.MouseEnter, LBxL599.MouseEnter,
    LBxL600.MouseEnter, LBxL601.MouseEnter, LBxL602.MouseEnter, LBxL603.MouseEnter, LBxL604.MouseEnter,
    LBxL605.MouseEnter, LBxL606.MouseEnter, LBxL607.MouseEnter, LBxL608.MouseEnter, LBxL609.MouseEnter,
    LBxL610.MouseEnter, LBxL611.MouseEnter, LBxL612.MouseEnter, LBxL613.MouseEnter, LBxL614.MouseEnter,
    LBxL615.MouseEnter, LBxL616.MouseEnter, LBxL617.MouseEnter, LBxL618.MouseEnter, LBxL619.MouseEnter,
    LBxL620.MouseEnter, LBxL621.MouseEnter, LBxL622.MouseEnter, LBxL623.MouseEnter, LBxL624.MouseEnter,
    LBxL625.MouseEnter, LBxL626.MouseEnter, LBxL627.MouseEnter, LBxL628.MouseEnter, LBxL629.MouseEnter,
    LBxL630.MouseEnter, LBxL631.MouseEnter, LBxL632.MouseEnter, LBxL633.MouseEnter, LBxL634.MouseEnter,
    LBxL635.MouseEnter, LBxL636.MouseEnter, LBxL637.MouseEnter, LBxL638.MouseEnter, LBxL639.MouseEnter,
    LBxL640.MouseEnter, LBxL641.MouseEnter, LBxL642.MouseEnter, LBxL643.MouseEnter, LBxL644.MouseEnter,
    LBxL645.MouseEnter, LBxL646.MouseEnter, LBxL647.MouseEnter, LBxL648.MouseEnter, LBxL649.MouseEnter,
    LBxL650.MouseEnter, LBxL651.MouseEnter, LBxL652.MouseEnter, LBxL653.MouseEnter, LBxL654.MouseEnter,
    LBxL655.MouseEnter, LBxL656.MouseEnter, LBxL657.MouseEnter, LBxL658.MouseEnter, LBxL659.MouseEnter

        ToolTipFont = DirectCast(sender, Label).Font
        ToolTipCLRB = DirectCast(sender, Label).BackColor
        ToolTipCLRF = DirectCast(sender, Label).ForeColor

        ToolTip1.SetToolTip(sender, DirectCast(sender, Label).Text)
        ' Example: LBxL659 gets the prefix "9" and LBxL570 the prefix "0".
        Dim str2 = DirectCast(sender, Label).Name.Substring(6, 1) + "　" + "( font: " + DirectCast(sender, Label).Font.Name + ")"
        ToolTip2.SetToolTip(sender, str2)
        Panel2.Focus()

        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hide handler for RBxc0 to RBxc7.
    ''' </summary>
    Private Sub RBxc_MouseLeave(sender As Object, e As EventArgs) Handles _
    RBxc0.MouseLeave, RBxc1.MouseLeave, RBxc2.MouseLeave, RBxc3.MouseLeave,
    RBxc4.MouseLeave, RBxc5.MouseLeave, RBxc6.MouseLeave, RBxc7.MouseLeave

        Call DialogToolTipHide()
    End Sub

    ''' <summary>
    ''' For these eight buttons the whole tooltip look and the ToolTip1 text come from the label at
    ''' the same index in LBxc. RBxc and LBxc must therefore stay in matching order.
    ''' </summary>
    Private Sub RBxc_MouseEnter(sender As Object, e As EventArgs) Handles _
    RBxc0.MouseEnter, RBxc1.MouseEnter, RBxc2.MouseEnter, RBxc3.MouseEnter,
    RBxc4.MouseEnter, RBxc5.MouseEnter, RBxc6.MouseEnter, RBxc7.MouseEnter

        ' Falls back to index 0 when the sender is not found, so an unmatched button shows
        ' LBxc(0)'s text and look.
        Dim LBxNo As Integer = 0

        ' Same break-by-assignment search as the RBxL handlers. Example: sender RBxc(5) gives
        ' LBxNo = 5, so the tooltip shows LBxc(5).Text in LBxc(5)'s font and colours.
        For cnt = 0 To RBxc.Length - 1
            If RBxc(cnt).Name = DirectCast(sender, RadioButton).Name Then
                LBxNo = cnt
                cnt = RBxc.Length
            End If
        Next

        ToolTipFont = LBxc(LBxNo).Font
        ToolTipCLRB = LBxc(LBxNo).BackColor
        ToolTipCLRF = LBxc(LBxNo).ForeColor

        ' Only ToolTip1 is registered again; ToolTip2 keeps whatever text it already had for this
        ' button.
        ToolTip1.SetToolTip(DirectCast(sender, RadioButton), LBxc(LBxNo).Text)

        ' Unlike the other mouse-enter handlers, this one moves focus to no panel before showing
        ' the tooltip.
        Call DialogToolTipShow(Me.ToolTip1.GetToolTip(sender), Me.ToolTip2.GetToolTip(sender), sender.tag)
    End Sub
    ''' <summary>
    ''' Hides the tooltip when the pointer leaves one of the eight LBxc labels.
    ''' </summary>
    Private Sub LBxc_MouseLeave(sender As Object, e As EventArgs) Handles _
    LBxc0.MouseLeave, LBxc1.MouseLeave, LBxc2.MouseLeave, LBxc3.MouseLeave,
    LBxc4.MouseLeave, LBxc5.MouseLeave, LBxc6.MouseLeave, LBxc7.MouseLeave

        Call DialogToolTipHide()
    End Sub
End Class
