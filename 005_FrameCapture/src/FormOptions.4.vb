' Handles the runtime options dialog's interactive controls. It warns when more than one
' target-area operation is checked, resets the move-destination coordinates when the anchor radio
' button changes, previews sounds, reopens the picture dialog, and keeps the frame color editors
' in step. Each color channel has two NumericUpDowns (for example R and Rx) and a TrackBar; a
' per-box operation flag is raised on mouse down, key down or focus enter and cleared on the
' matching up or leave event. While a flag is up, that box's value is copied to its partners and
' pushed through nv2RGB or nv2OPA, which apply the color via FrameColorChange or set Form1's
' opacity. FrameColorChange writes the color back only into boxes whose flag is down, so a value
' being edited is not overwritten and the copies do not bounce between handlers.
Option Explicit On

Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form
    'Runtime options dialog

    'NumericUpDown operation control variables
    ' - for the frame color (Alpha & RGB)

    'NumericUpDown operation control variables
    ' - for the frame color (RGB, 2nd)

    'TrackBar operation control variables
    ' - for the frame color (RGB)

    Private Sub CheckBoxPOINT_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxPOINT.CheckedChanged
        ' Warns only when this box is being checked while the size or center box is already
        ' checked. No box is cleared and the new check stays, so the user must narrow the choice
        ' to one before processing. Unchecking never warns.
        If CheckBoxPOINT.Checked AndAlso (CheckBoxSIZE.Checked Or CheckBoxCENTER.Checked) Then
            MessageBox.Show("「対象域」の３つの処理は" & vbCrLf & "他の項目と同時には利用できません。" & vbCrLf & "お手数ですが回数を分けて別々に処理してください。" & vbCrLf & vbCrLf & "只今ご指定のチェック（座標移動）は念のため残しています。" & vbCrLf & "実際の処理をおこなうまでに、ひとつに絞ってください。", "対象域の安全対策", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' Handles both anchor radio buttons, so one click raises it twice: once for the button being
    ''' cleared and once for the one being set. Each button's Tag holds a Point with the current
    ''' coordinate for that anchor; this handler reads the tags but never writes them.
    ''' </summary>
    Private Sub RadioButtonPointS_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonPointCT.CheckedChanged, RadioButtonPointLT.CheckedChanged
        Dim ctPoint, ltPoint As Point
        Dim rb As RadioButton
        Dim selPoint, otherPoint As Point
        Dim otherRb As RadioButton
        Dim result As DialogResult

        ltPoint = New Point(CType(RadioButtonPointLT.Tag, Point))
        ctPoint = New Point(CType(RadioButtonPointCT.Tag, Point))

        ' Select Case True runs the first branch whose test is True, so only the checked button's
        ' coordinate matters, whichever button raised the event. The Minimum is lowered just
        ' enough for a negative coordinate to be assigned further down, where a Value below
        ' Minimum would throw ArgumentOutOfRangeException. It is never raised back here, and a
        ' non-negative coordinate leaves the Minimum as it was.
        Select Case True
            Case RadioButtonPointLT.Checked
                If ltPoint.X < 0 Then
                    NumericUpDownPointX.Minimum = ltPoint.X
                End If
                If ltPoint.Y < 0 Then
                    NumericUpDownPointY.Minimum = ltPoint.Y
                End If
            Case RadioButtonPointCT.Checked
                If ctPoint.X < 0 Then
                    NumericUpDownPointX.Minimum = ctPoint.X
                End If
                If ctPoint.Y < 0 Then
                    NumericUpDownPointY.Minimum = ctPoint.Y
                End If
        End Select

        ' Only the newly checked button goes on; the call for the button being cleared ends after
        ' the Minimum step above.
        rb = CType(sender, RadioButton)
        If rb.Checked Then
            ' The resource texts carry a ●● placeholder that is replaced by the checked button's
            ' caption.
            Label10.Text = My.Resources.PointTXT1.Replace("●●", rb.Text)
            Label11.Text = My.Resources.PointTXT2.Replace("●●", rb.Text)
            ' While the form is being set up only the labels change; the coordinate values are
            ' left as loaded.
            If Not init Then
                Exit Sub
            End If

            ' otherRb starts as the center button, so it holds a button even if the name matches
            ' neither case.
            otherRb = RadioButtonPointCT
            Select Case rb.Name
                Case RadioButtonPointLT.Name
                    otherRb = RadioButtonPointCT
                Case RadioButtonPointCT.Name
                    otherRb = RadioButtonPointLT
            End Select

            selPoint = New Point(CType(rb.Tag, Point))
            otherPoint = New Point(CType(otherRb.Tag, Point))

            ' The values count as user-edited only when they differ from both anchors'
            ' coordinates. Example: LT tag (10,20), CT tag (110,70). If the boxes show (10,20) and
            ' CT is chosen, they match the other anchor, so the Else branch silently loads
            ' (110,70). If they show (50,50), neither matches and the user is asked; the default
            ' No keeps (50,50) for the new anchor.
            If (selPoint.X <> NumericUpDownPointX.Value Or selPoint.Y <> NumericUpDownPointY.Value) And (otherPoint.X <> NumericUpDownPointX.Value Or otherPoint.Y <> NumericUpDownPointY.Value) Then
                result = MessageBox.Show("移動先の［左上／中央］の選択が変更されました。" & vbCrLf & vbCrLf & "すでに移動先座標の数値も変更されていますが、この値は" & vbCr & "選択側（" & rb.Text & "）の初期値（現座標）に戻してよろしいですか？" & vbCrLf & vbCrLf & "（現在の数値を選択側（" & rb.Text & "）に使う場合は「いいえ」を選びます）", "移動先座標・数値の変更確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                ' Only Yes resets; No leaves the typed values as the destination for the newly
                ' selected anchor.
                If result = DialogResult.Yes Then
                    NumericUpDownPointX.Value = selPoint.X
                    NumericUpDownPointY.Value = selPoint.Y
                    ' Repaints the boxes before the modal message box, so the reset values are
                    ' already visible behind it.
                    Me.Refresh()
                    MessageBox.Show("移動先座標の数値を" & vbCrLf & "選択側（" & rb.Text & "）の初期値（現座標）に戻しました。", "移動先座標・数値の初期化", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                End If
            Else
                ' The values still equal one anchor's coordinate, so they are replaced by the
                ' selected anchor's without asking.
                NumericUpDownPointX.Value = selPoint.X
                NumericUpDownPointY.Value = selPoint.Y
                Me.Refresh()
            End If
        End If
    End Sub

    Private Sub CheckBoxCENTER_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxCENTER.CheckedChanged
        ' Same rule as the point check: warns only when this box is being checked with the size or
        ' point box already on, and leaves all checks in place.
        If CheckBoxCENTER.Checked AndAlso (CheckBoxSIZE.Checked Or CheckBoxPOINT.Checked) Then
            MessageBox.Show("「対象域」の３つの処理は" & vbCrLf & "他の項目と同時には利用できません。" & vbCrLf & "お手数ですが回数を分けて別々に処理してください。" & vbCrLf & vbCrLf & "只今ご指定のチェック（画面中央）は念のため残しています。" & vbCrLf & "実際の処理をおこなうまでに、ひとつに絞ってください。", "対象域の安全対策", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub

    Private Sub ComboBoxSound_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxSound.SelectedIndexChanged
        ' Selection changes made while the form is being set up play nothing.
        If Not init Then
            Exit Sub
        End If
        ' The list is redrawn before playback starts so the new choice shows at once.
        ComboBoxSound.Refresh()
        SoundPlay()
    End Sub

    Private Sub ButtonSound_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSound.Click
        ' Plays the current selection, then hands focus to the OK button.
        SoundPlay()
        ButtonOK.Select()
    End Sub

    ''' <summary>
    ''' Each list item is display text, two full-width spaces, then the file name; the name is
    ''' everything after the first such pair. Example: a 10-character item with the pair at index 3
    ''' gives Substring(5, 5). If the pair is absent, IndexOf returns -1 and only the first
    ''' character is dropped.
    ''' </summary>
    Private Sub SoundPlay()
        Dim pos As Integer
        Dim fileName As String = ComboBoxSound.SelectedItem.ToString()
        pos = fileName.IndexOf("　　")
        fileName = fileName.Substring(pos + 2, fileName.Length - pos - 2)
        ' With SoundSW on, the name is joined to soundDIR as a file path; otherwise it is passed
        ' as a sound alias. SND_ASYNC makes PlaySound return at once, so the dialog is not held
        ' while the sound plays.
        If My.Forms.Form1.SoundSW Then
            Form1.PlaySound(My.Forms.Form1.soundDIR & "\" & fileName, IntPtr.Zero, Form1.PlaySoundFlags.SND_ASYNC Or Form1.PlaySoundFlags.SND_FILENAME)
        Else
            Form1.PlaySound(fileName, IntPtr.Zero, Form1.PlaySoundFlags.SND_ASYNC Or Form1.PlaySoundFlags.SND_ALIAS)
        End If
    End Sub

    Private Sub ButtonDialogPicture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDialogPicture.Click
        ' When Form1.ITL is zero and ITsw is False, a message reports that there is no image, and
        ' no dialog is opened.
        If My.Forms.Form1.ITL = 0 And Not My.Forms.Form1.ITsw Then
            MessageBox.Show("現在、確認画面が保有する画像はありません。" & vbCrLf & vbCrLf & "確認画面は表示できませんでした。", "確認画面の再表示エラー", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ElseIf My.Forms.Form1.DiagPicIsDisplayed Then
            My.Forms.DialogPicture.Activate()
        Else
            My.Forms.Form1.DiagPicDisp()
        End If
        ' Focus goes to OK, this form is activated, then the picture dialog, so that dialog ends
        ' up in front of the options dialog. These three steps run in the no-image case too.
        ButtonOK.Select()
        Activate()
        My.Forms.DialogPicture.Activate()
    End Sub

    ''' <summary>
    ''' The flag is up only while the user works this box, so value changes made in code do nothing
    ''' here. nv2OPA turns the percentage into Form1.Opacity, e.g. 75 into 0.75.
    ''' </summary>
    Private Sub NumericUpDown_A_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_A.ValueChanged
        If NumericA_Operation Then
            TrackBar_ColorA.Value = CInt(NumericUpDown_A.Value)
            nv2OPA()
        End If
    End Sub

    ''' <summary>
    ''' Copies R into its twin Rx and the R TrackBar, then rebuilds the color. Rx's own ValueChanged
    ''' does nothing while NumericRx_Operation is False. Inside nv2RGB and FrameColorChange the R
    ''' flag is up, so R and Rx are not rewritten, while G and B are rewritten with their unchanged
    ''' values.
    ''' </summary>
    Private Sub NumericUpDown_R_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_R.ValueChanged
        If NumericR_Operation Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_R.Value)
            nv2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Same chain as R, for the green pair.
    ''' </summary>
    Private Sub NumericUpDown_G_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_G.ValueChanged
        If NumericG_Operation Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_G.Value)
            nv2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Same chain as R, for the blue pair.
    ''' </summary>
    Private Sub NumericUpDown_B_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_B.ValueChanged
        If NumericB_Operation Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_B.Value)
            nv2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Mouse down on the box or its arrows marks the start of user operation so the ValueChanged
    ''' events that follow propagate.
    ''' </summary>
    Private Sub NumericUpDown_A_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_A.MouseDown
        NumericA_Operation = True
    End Sub

    Private Sub NumericUpDown_R_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_R.MouseDown
        NumericR_Operation = True
    End Sub

    Private Sub NumericUpDown_G_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_G.MouseDown
        NumericG_Operation = True
    End Sub

    Private Sub NumericUpDown_B_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_B.MouseDown
        NumericB_Operation = True
    End Sub

    ''' <summary>
    ''' On release the final value is applied once more, then the flag is cleared so later writes
    ''' from FrameColorChange may update this box again.
    ''' </summary>
    Private Sub NumericUpDown_A_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_A.MouseUp
        If NumericA_Operation Then
            TrackBar_ColorA.Value = CInt(NumericUpDown_A.Value)
            nv2OPA()
        End If
        NumericA_Operation = False
    End Sub

    ''' <summary>
    ''' Release on R commits to Rx, the TrackBar and the color before clearing the flag.
    ''' </summary>
    Private Sub NumericUpDown_R_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_R.MouseUp
        If NumericR_Operation Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_R.Value)
            nv2RGB()
        End If
        NumericR_Operation = False
    End Sub

    Private Sub NumericUpDown_G_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_G.MouseUp
        If NumericG_Operation Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_G.Value)
            nv2RGB()
        End If
        NumericG_Operation = False
    End Sub

    Private Sub NumericUpDown_B_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_B.MouseUp
        If NumericB_Operation Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_B.Value)
            nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    ''' <summary>
    ''' Wheel steps apply the value without checking the flag.
    ''' </summary>
    Private Sub NumericUpDown_A_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_A.MouseWheel
        TrackBar_ColorA.Value = CInt(NumericUpDown_A.Value)
        nv2OPA()
    End Sub

    Private Sub NumericUpDown_R_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_R.MouseWheel
        NumericUpDown_Rx.Value = NumericUpDown_R.Value
        NumericUpDown_Rx.Refresh()
        TrackBar_ColorR.Value = CInt(NumericUpDown_R.Value)
        nv2RGB()
    End Sub

    Private Sub NumericUpDown_G_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_G.MouseWheel
        NumericUpDown_Gx.Value = NumericUpDown_G.Value
        NumericUpDown_Gx.Refresh()
        TrackBar_ColorG.Value = CInt(NumericUpDown_G.Value)
        nv2RGB()
    End Sub

    Private Sub NumericUpDown_B_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_B.MouseWheel
        NumericUpDown_Bx.Value = NumericUpDown_B.Value
        NumericUpDown_Bx.Refresh()
        TrackBar_ColorB.Value = CInt(NumericUpDown_B.Value)
        nv2RGB()
    End Sub

    ''' <summary>
    ''' Key down marks user input the same way as mouse down; the matching key up commits and
    ''' clears.
    ''' </summary>
    Private Sub NumericUpDown_A_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_A.KeyDown
        NumericA_Operation = True
    End Sub

    Private Sub NumericUpDown_R_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_R.KeyDown
        NumericR_Operation = True
    End Sub

    Private Sub NumericUpDown_G_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_G.KeyDown
        NumericG_Operation = True
    End Sub

    Private Sub NumericUpDown_B_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_B.KeyDown
        NumericB_Operation = True
    End Sub

    ''' <summary>
    ''' Commits the typed or arrowed value, then clears the flag.
    ''' </summary>
    Private Sub NumericUpDown_A_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_A.KeyUp
        If NumericA_Operation Then
            TrackBar_ColorA.Value = CInt(NumericUpDown_A.Value)
            nv2OPA()
        End If
        NumericA_Operation = False
    End Sub

    Private Sub NumericUpDown_R_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_R.KeyUp
        If NumericR_Operation Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_R.Value)
            nv2RGB()
        End If
        NumericR_Operation = False
    End Sub

    Private Sub NumericUpDown_G_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_G.KeyUp
        If NumericG_Operation Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_G.Value)
            nv2RGB()
        End If
        NumericG_Operation = False
    End Sub

    Private Sub NumericUpDown_B_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_B.KeyUp
        If NumericB_Operation Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_B.Value)
            nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    ''' <summary>
    ''' Entering the box raises the flag for as long as it has focus, and selects all text in its
    ''' inner edit box (child control 1), so typing replaces the whole value.
    ''' </summary>
    Private Sub NumericUpDown_A_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_A.Enter
        NumericA_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    Private Sub NumericUpDown_R_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_R.Enter
        NumericR_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    Private Sub NumericUpDown_G_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_G.Enter
        NumericG_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    Private Sub NumericUpDown_B_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_B.Enter
        NumericB_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Leaving commits the last value and lowers the flag; this also covers focus moving away
    ''' without a key or mouse release on the box.
    ''' </summary>
    Private Sub NumericUpDown_A_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_A.Leave
        If NumericA_Operation Then
            TrackBar_ColorA.Value = CInt(NumericUpDown_A.Value)
            nv2OPA()
        End If
        NumericA_Operation = False
    End Sub

    Private Sub NumericUpDown_R_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_R.Leave
        If NumericR_Operation Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_R.Value)
            nv2RGB()
        End If
        NumericR_Operation = False
    End Sub

    Private Sub NumericUpDown_G_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_G.Leave
        If NumericG_Operation Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_G.Value)
            nv2RGB()
        End If
        NumericG_Operation = False
    End Sub

    Private Sub NumericUpDown_B_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_B.Leave
        If NumericB_Operation Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_B.Value)
            nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    ''' <summary>
    ''' Rx drives R in the other direction: copies Rx back into R and the R TrackBar. R's
    ''' ValueChanged does nothing unless NumericR_Operation is also up.
    ''' </summary>
    Private Sub NumericUpDown_Rx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Rx.ValueChanged
        If NumericRx_Operation Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
    End Sub

    Private Sub NumericUpDown_Gx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Gx.ValueChanged
        If NumericGx_Operation Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
    End Sub

    Private Sub NumericUpDown_Bx_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Bx.ValueChanged
        If NumericBx_Operation Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
    End Sub

    ''' <summary>
    ''' Start-of-operation flag for the second set of boxes, kept apart from the R/G/B flags so the
    ''' two sets don't trigger each other.
    ''' </summary>
    Private Sub NumericUpDown_Rx_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Rx.MouseDown
        NumericRx_Operation = True
    End Sub

    Private Sub NumericUpDown_Gx_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Gx.MouseDown
        NumericGx_Operation = True
    End Sub

    Private Sub NumericUpDown_Bx_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Bx.MouseDown
        NumericBx_Operation = True
    End Sub

    ''' <summary>
    ''' Release commits Rx to R, the TrackBar and the color, then clears the Rx flag.
    ''' </summary>
    Private Sub NumericUpDown_Rx_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Rx.MouseUp
        If NumericRx_Operation Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub

    Private Sub NumericUpDown_Gx_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Gx.MouseUp
        If NumericGx_Operation Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
        NumericGx_Operation = False
    End Sub

    Private Sub NumericUpDown_Bx_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Bx.MouseUp
        If NumericBx_Operation Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
        NumericBx_Operation = False
    End Sub

    ''' <summary>
    ''' As with the primary boxes, wheel steps apply without checking the flag.
    ''' </summary>
    Private Sub NumericUpDown_Rx_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Rx.MouseWheel
        NumericUpDown_R.Value = NumericUpDown_Rx.Value
        NumericUpDown_R.Refresh()
        TrackBar_ColorR.Value = CInt(NumericUpDown_Rx.Value)
        nv2RGB()
    End Sub

    Private Sub NumericUpDown_Gx_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Gx.MouseWheel
        NumericUpDown_G.Value = NumericUpDown_Gx.Value
        NumericUpDown_G.Refresh()
        TrackBar_ColorG.Value = CInt(NumericUpDown_Gx.Value)
        nv2RGB()
    End Sub

    Private Sub NumericUpDown_Bx_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NumericUpDown_Bx.MouseWheel
        NumericUpDown_B.Value = NumericUpDown_Bx.Value
        NumericUpDown_B.Refresh()
        TrackBar_ColorB.Value = CInt(NumericUpDown_Bx.Value)
        nv2RGB()
    End Sub

    ''' <summary>
    ''' Key down on a second-set box raises its own flag.
    ''' </summary>
    Private Sub NumericUpDown_Rx_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_Rx.KeyDown
        NumericRx_Operation = True
    End Sub

    Private Sub NumericUpDown_Gx_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_Gx.KeyDown
        NumericGx_Operation = True
    End Sub

    Private Sub NumericUpDown_Bx_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_Bx.KeyDown
        NumericBx_Operation = True
    End Sub

    ''' <summary>
    ''' Key up commits the second-set value back to R before clearing the flag.
    ''' </summary>
    Private Sub NumericUpDown_Rx_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_Rx.KeyUp
        If NumericRx_Operation Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub

    Private Sub NumericUpDown_Gx_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_Gx.KeyUp
        If NumericGx_Operation Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
        NumericGx_Operation = False
    End Sub

    Private Sub NumericUpDown_Bx_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDown_Bx.KeyUp
        If NumericBx_Operation Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
        NumericBx_Operation = False
    End Sub

    ''' <summary>
    ''' Same focus handling as the primary boxes: flag up and text selected.
    ''' </summary>
    Private Sub NumericUpDown_Rx_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Rx.Enter
        NumericRx_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    Private Sub NumericUpDown_Gx_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Gx.Enter
        NumericGx_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    Private Sub NumericUpDown_Bx_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Bx.Enter
        NumericBx_Operation = True
        Dim nud As NumericUpDown = CType(sender, NumericUpDown)
        CType(nud.Controls(1), TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Leaving a second-set box commits and lowers its flag.
    ''' </summary>
    Private Sub NumericUpDown_Rx_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Rx.Leave
        If NumericRx_Operation Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = CInt(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub

    Private Sub NumericUpDown_Gx_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Gx.Leave
        If NumericGx_Operation Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = CInt(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
        NumericGx_Operation = False
    End Sub

    Private Sub NumericUpDown_Bx_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDown_Bx.Leave
        If NumericBx_Operation Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = CInt(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
        NumericBx_Operation = False
    End Sub

    ''' <summary>
    ''' Builds an opaque color (alpha 255) from the three primary boxes only, never from Rx/Gx/Bx,
    ''' so every handler copies into R, G or B first. Color.FromArgb throws if a channel is outside
    ''' 0 to 255, so the boxes' bounds must stay within that range. The tooltips are then rebuilt to
    ''' show the new values.
    ''' </summary>
    Private Sub nv2RGB()
        Dim col As Color
        Dim r As Integer = 0, g As Integer = 0, b As Integer = 0
        r = CInt(NumericUpDown_R.Value)
        g = CInt(NumericUpDown_G.Value)
        b = CInt(NumericUpDown_B.Value)
        col = Color.FromArgb(r, g, b)
        FrameColorChange(col)
        ToolTip1.SetToolTip(NumericUpDown_R, RGB_ToolTipText())
        ToolTip1.SetToolTip(NumericUpDown_G, RGB_ToolTipText())
        ToolTip1.SetToolTip(NumericUpDown_B, RGB_ToolTipText())
    End Sub

    ''' <summary>
    ''' Same as nv2RGB but reads the three TrackBars, whose Value is already an Integer.
    ''' </summary>
    Private Sub tb2RGB()
        Dim col As Color
        Dim r As Integer = 0, g As Integer = 0, b As Integer = 0
        r = TrackBar_ColorR.Value
        g = TrackBar_ColorG.Value
        b = TrackBar_ColorB.Value
        col = Color.FromArgb(r, g, b)
        FrameColorChange(col)
        ToolTip1.SetToolTip(TrackBar_ColorR, RGB_ToolTipText())
        ToolTip1.SetToolTip(TrackBar_ColorG, RGB_ToolTipText())
        ToolTip1.SetToolTip(TrackBar_ColorB, RGB_ToolTipText())
    End Sub

    Private Sub nv2OPA()
        ' Decimal division keeps the percentage exact before conversion: 75 gives 0.75.
        My.Forms.Form1.Opacity = CDbl(NumericUpDown_A.Value / 100D)
    End Sub

    Private Sub tb2OPA()
        ' In Visual Basic, / on two Integers yields a Double, so 80 gives 0.8 without an explicit
        ' conversion.
        My.Forms.Form1.Opacity = TrackBar_ColorA.Value / 100
    End Sub

    ''' <summary>
    ''' Applies a frame color to the sample label, to Form1 and to every editor not being operated.
    ''' It is Public, so it can be called from outside this form, and it does nothing before init is
    ''' True.
    ''' </summary>
    Public Sub FrameColorChange(ByVal c As Color)
        If Not init Then
            Exit Sub
        End If
        Dim hexText, rgbText As String
        Dim foreColor As Color = Color.Black
        ' GetBrightness is HSL lightness, (max+min)/2 of the channels. White gives 1.0 and black
        ' text; pure red (255,0,0) gives 0.5 and white text.
        If c.GetBrightness() > 0.7F Then
            foreColor = Color.Black
        Else
            foreColor = Color.White
        End If
        LabelColorSample.BackColor = c
        LabelColorSample.ForeColor = foreColor
        ' Example: (255,128,0) shows as [ R=255, G=128, B=0 ] and #FF8000; X2 pads each channel to
        ' two uppercase hex digits, so 5 becomes 05.
        rgbText = "[ R=" & c.R.ToString() & ", G=" & c.G.ToString() & ", B=" & c.B.ToString() & " ]"
        hexText = "#" & c.R.ToString("X2") & c.G.ToString("X2") & c.B.ToString("X2")
        LabelColorSample.Text = "　　" & rgbText & "　　( " & hexText & " )　　"

        ' Paints the frame on Form1: the SplitContainer_B container and the eight radio buttons T1
        ' to R2.
        My.Forms.Form1.SplitContainer_B.BackColor = c
        My.Forms.Form1.RadioButton_T1.BackColor = c
        My.Forms.Form1.RadioButton_T2.BackColor = c
        My.Forms.Form1.RadioButton_B1.BackColor = c
        My.Forms.Form1.RadioButton_B2.BackColor = c
        My.Forms.Form1.RadioButton_L1.BackColor = c
        My.Forms.Form1.RadioButton_L2.BackColor = c
        My.Forms.Form1.RadioButton_R1.BackColor = c
        My.Forms.Form1.RadioButton_R2.BackColor = c

        ' Only channels not being edited are written back. Their flags are down, so the
        ' ValueChanged events these assignments raise do nothing, which stops the update from
        ' looping. Both boxes of a pair get the value, keeping the twins equal.
        If Not NumericR_Operation Then
            NumericUpDown_R.Value = c.R
            NumericUpDown_Rx.Value = c.R
            NumericUpDown_R.Refresh()
            NumericUpDown_Rx.Refresh()
        End If
        If Not NumericG_Operation Then
            NumericUpDown_G.Value = c.G
            NumericUpDown_Gx.Value = c.G
            NumericUpDown_G.Refresh()
            NumericUpDown_Gx.Refresh()
        End If
        If Not NumericB_Operation Then
            NumericUpDown_B.Value = c.B
            NumericUpDown_Bx.Value = c.B
            NumericUpDown_B.Refresh()
            NumericUpDown_Bx.Refresh()
        End If

        ' The TrackBars follow the same rule through OperatingR, OperatingG and OperatingB, which
        ' these handlers never set; a TrackBar under operation keeps its own position.
        If Not OperatingR Then
            TrackBar_ColorR.Value = c.R
        End If
        If Not OperatingG Then
            TrackBar_ColorG.Value = c.G
        End If
        If Not OperatingB Then
            TrackBar_ColorB.Value = c.B
        End If
    End Sub

    ''' <summary>
    ''' The tooltip text is rebuilt on hover, so it shows the current values even when they changed
    ''' without going through nv2RGB or tb2RGB.
    ''' </summary>
    Private Sub TrackBar_ColorS_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_ColorB.MouseEnter, TrackBar_ColorG.MouseEnter, TrackBar_ColorR.MouseEnter
        Dim tb As TrackBar = CType(sender, TrackBar)
        ToolTip1.SetToolTip(tb, RGB_ToolTipText())
    End Sub

End Class
