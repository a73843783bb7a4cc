' Handles mouse, button and check-box input on a dialog that sets the display fonts and complement
' settings for each radix. It keeps two groups of arrays in step with the controls: the four
' fixed-base arrays (index 0 binary, 1 octal, 2 decimal, 3 hexadecimal) and the five
' configurable-radix arrays. A non-left press on any row's label, radio button or spin box follows
' one route: store the row's font button name and current font name in the Tag of
' LabelTagFontIndex and LabelTagFontName, tint DialogFont's panel with the row's back color,
' preselect that font in DialogFont's combo box, and show DialogFont at the cursor. The
' complement-width buttons write into cmkn, cmkt, cmkk and cmki, then recompute through procBina,
' procOcta, procDeci and procHexa. The "all" check boxes copy the selected row's settings to every
' other row before recomputing.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by the four base labels; sender is cast to Label, so only labels may be wired here. A
    ''' left press selects that base's complement radio button. Any other press opens the font
    ''' picker for the base's sample row (LBn020, LBn080, LBn100 or LBn160).
    ''' </summary>
    Private Sub LbsBODHs_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LbsBina.MouseDown, LbsOcta.MouseDown, LbsDeci.MouseDown, LbsHexa.MouseDown
        ' Events raised while the form is still being built are ignored until Initialized becomes
        ' True.
        If Initialized = False Then
            Return
        End If

        Dim ch As Label = DirectCast(sender, Label)
        DialogToolTipHide()

        Dim topLeft As Point
        Dim i As Integer
        ' Control.MouseButtons reads the buttons held right now, not e.Button. Because of the And
        ' test, a press counts as a click whenever the left button is down, even if the right
        ' button is also held. Right, middle and side buttons on their own fall through to the
        ' menu branch.
        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            'Click
            Select Case ch.Name
                ' Matching on the Name string relies on each control name being unique on the
                ' form.
                Case LbsBina.Name
                    rbCmplB.Checked = True
                Case LbsOcta.Name
                    rbCmplO.Checked = True
                Case LbsDeci.Name
                    rbCmplD.Checked = True
                Case LbsHexa.Name
                    rbCmplH.Checked = True
            End Select

        Else
            'Menu
            Select Case ch.Name
                Case LbsBina.Name
                    ' The Tag pair records which font button this row belongs to (BFn020 for
                    ' binary) and the font its sample label uses now. The loop below matches on
                    ' the font name.
                    LabelTagFontIndex.Tag = BFn020.Name
                    LabelTagFontName.Tag = LBn020.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn020.BackColor
                Case LbsOcta.Name
                    LabelTagFontIndex.Tag = BFn080.Name
                    LabelTagFontName.Tag = LBn080.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn080.BackColor
                Case LbsDeci.Name
                    LabelTagFontIndex.Tag = BFn100.Name
                    LabelTagFontName.Tag = LBn100.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn100.BackColor
                Case LbsHexa.Name
                    LabelTagFontIndex.Tag = BFn160.Name
                    LabelTagFontName.Tag = LBn160.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn160.BackColor
            End Select

            ' This is a linear search that compares each item object with the stored name through
            ' late binding. When several items match, the last one wins. When none matches,
            ' SelectedIndex keeps whatever it held the last time the picker was open.
            For i = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LabelTagFontName.Tag.ToString Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            ' MousePosition and Location are both screen coordinates. A press at (500, 300) places
            ' the picker's corner at (480, 280), so the cursor starts 20 pixels inside it.
            topLeft = Control.MousePosition
            topLeft.X = topLeft.X - 20
            topLeft.Y = topLeft.Y - 20
            ' The same DialogFont object is reused on every press. Setting Visible instead of
            ' calling ShowDialog opens it modelessly, so this dialog stays usable, and Activate
            ' brings it to the front if it was already open.
            DialogFont.Location = topLeft
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Handles the four base radio buttons. A left press does nothing here, because checking is
    ''' left to the radio button itself. Any other press opens the picker with the same base-to-row
    ''' mapping as the label handler.
    ''' </summary>
    Private Sub rbCmplS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbCmplB.MouseDown, rbCmplO.MouseDown, rbCmplD.MouseDown, rbCmplH.MouseDown
        If Initialized = False Then
            Return
        End If

        Dim RB As RadioButton = DirectCast(sender, RadioButton)
        DialogToolTipHide()

        ' The empty left branch is what prevents a left click from opening the picker.
        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            'クリック
        Else
            'メニュー
            Dim topLeft As Point
            Dim i As Integer
            'RadioButton＿Clickで利用しているName変数を使って分岐
            Select Case RB.Name
                Case rbCmplB.Name
                    LabelTagFontIndex.Tag = BFn020.Name
                    LabelTagFontName.Tag = LBn020.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn020.BackColor
                Case rbCmplO.Name
                    LabelTagFontIndex.Tag = BFn080.Name
                    LabelTagFontName.Tag = LBn080.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn080.BackColor
                Case rbCmplD.Name
                    LabelTagFontIndex.Tag = BFn100.Name
                    LabelTagFontName.Tag = LBn100.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn100.BackColor
                Case rbCmplH.Name
                    LabelTagFontIndex.Tag = BFn160.Name
                    LabelTagFontName.Tag = LBn160.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBn160.BackColor
            End Select


            ' Works the same as the search in the label handler: the last matching item is
            ' selected, and an unmatched name leaves the old selection in place.
            For i = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LabelTagFontName.Tag.ToString Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            topLeft = Control.MousePosition
            topLeft.X = topLeft.X - 20
            topLeft.Y = topLeft.Y - 20
            DialogFont.Location = topLeft
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    ''' <summary>
    ''' For the radix label, the row is chosen by whichever rbRadix button is checked, not by the
    ''' sender. A left press does nothing.
    ''' </summary>
    Private Sub LbsRdix_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LbsRdix.MouseDown
        If Initialized = False Then
            Return
        End If

        Dim ch As Label = DirectCast(sender, Label)
        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then

        Else

            Dim topLeft As Point
            Dim i As Integer
            ' Select Case True takes the first checked button. If none of the five is checked, no
            ' case runs and both Tags keep the values from the previous opening.
            Select Case True
                Case rbRadix1.Checked
                    LabelTagFontIndex.Tag = BFnN1.Name
                    LabelTagFontName.Tag = LBnN1.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN1.BackColor
                Case rbRadix2.Checked
                    LabelTagFontIndex.Tag = BFnN2.Name
                    LabelTagFontName.Tag = LBnN2.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN2.BackColor
                Case rbRadix3.Checked
                    LabelTagFontIndex.Tag = BFnN3.Name
                    LabelTagFontName.Tag = LBnN3.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN3.BackColor
                Case rbRadix4.Checked
                    LabelTagFontIndex.Tag = BFnN4.Name
                    LabelTagFontName.Tag = LBnN4.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN4.BackColor
                Case rbRadix5.Checked
                    LabelTagFontIndex.Tag = BFnN5.Name
                    LabelTagFontName.Tag = LBnN5.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN5.BackColor
            End Select

            ' Selects the combo item matching the font name stored above, as in the other
            ' handlers.
            For i = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LabelTagFontName.Tag.ToString Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            topLeft = Control.MousePosition
            topLeft.X = topLeft.X - 20
            topLeft.Y = topLeft.Y - 20
            DialogFont.Location = topLeft
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Handles the five small radix labels. A left press checks the matching rbRadix button. Any
    ''' other press opens the picker for row N1 to N5, in the same order.
    ''' </summary>
    Private Sub LbsmlRadixS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LBsmlRadix1.MouseDown, LBsmlRadix2.MouseDown, LBsmlRadix3.MouseDown, LBsmlRadix4.MouseDown, LBsmlRadix5.MouseDown
        If Initialized = False Then
            Return
        End If

        Dim ch As Label = DirectCast(sender, Label)
        DialogToolTipHide()

        Dim topLeft As Point
        Dim i As Integer
        ' Same button test as the base labels: a left press, even with other buttons held, is
        ' treated as a click.
        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            'Click
            Select Case ch.Name
                Case LBsmlRadix1.Name
                    rbRadix1.Checked = True
                Case LBsmlRadix2.Name
                    rbRadix2.Checked = True
                Case LBsmlRadix3.Name
                    rbRadix3.Checked = True
                Case LBsmlRadix4.Name
                    rbRadix4.Checked = True
                Case LBsmlRadix5.Name
                    rbRadix5.Checked = True
            End Select

        Else
            'Menu
            Select Case ch.Name
                ' Label N maps to the font button BFnN and sample label LBnN of the same number,
                ' so the menu always edits the row the label names.
                Case LBsmlRadix1.Name
                    LabelTagFontIndex.Tag = BFnN1.Name
                    LabelTagFontName.Tag = LBnN1.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN1.BackColor
                Case LBsmlRadix2.Name
                    LabelTagFontIndex.Tag = BFnN2.Name
                    LabelTagFontName.Tag = LBnN2.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN2.BackColor
                Case LBsmlRadix3.Name
                    LabelTagFontIndex.Tag = BFnN3.Name
                    LabelTagFontName.Tag = LBnN3.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN3.BackColor
                Case LBsmlRadix4.Name
                    LabelTagFontIndex.Tag = BFnN4.Name
                    LabelTagFontName.Tag = LBnN4.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN4.BackColor
                Case LBsmlRadix5.Name
                    LabelTagFontIndex.Tag = BFnN5.Name
                    LabelTagFontName.Tag = LBnN5.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN5.BackColor
            End Select


            ' Preselects the current font of the row chosen above.
            For i = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LabelTagFontName.Tag.ToString Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            topLeft = Control.MousePosition
            topLeft.X = topLeft.X - 20
            topLeft.Y = topLeft.Y - 20
            DialogFont.Location = topLeft
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub


    ''' <summary>
    ''' Handles the five spin boxes, which map to rows N1 to N5 in the same order as the small
    ''' labels. A left press changes nothing.
    ''' </summary>
    Private Sub NumUpDnRadixS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumUpDnRadix1.MouseDown, NumUpDnRadix2.MouseDown, NumUpDnRadix3.MouseDown, NumUpDnRadix4.MouseDown, NumUpDnRadix5.MouseDown

        If Initialized = False Then
            Return
        End If

        Dim numUD As NumericUpDown = DirectCast(sender, NumericUpDown)
        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
        Else
            ' An empty menu is assigned on the first right press, so the spin box shows no menu of
            ' its own while the font picker opens.
            If numUD.ContextMenu Is Nothing Then
                numUD.ContextMenu = New ContextMenu
            End If

            'メニュー
            Dim topLeft As Point
            Dim i As Integer
            ' The row comes from the spin box that was pressed, not from the checked radix button.
            Select Case numUD.Name
                Case NumUpDnRadix1.Name
                    LabelTagFontIndex.Tag = BFnN1.Name
                    LabelTagFontName.Tag = LBnN1.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN1.BackColor
                Case NumUpDnRadix2.Name
                    LabelTagFontIndex.Tag = BFnN2.Name
                    LabelTagFontName.Tag = LBnN2.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN2.BackColor
                Case NumUpDnRadix3.Name
                    LabelTagFontIndex.Tag = BFnN3.Name
                    LabelTagFontName.Tag = LBnN3.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN3.BackColor
                Case NumUpDnRadix4.Name
                    LabelTagFontIndex.Tag = BFnN4.Name
                    LabelTagFontName.Tag = LBnN4.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN4.BackColor
                Case NumUpDnRadix5.Name
                    LabelTagFontIndex.Tag = BFnN5.Name
                    LabelTagFontName.Tag = LBnN5.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN5.BackColor
            End Select


            ' Preselects the current font of the chosen spin box's row.
            For i = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LabelTagFontName.Tag.ToString Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            topLeft = Control.MousePosition
            topLeft.X = topLeft.X - 20
            topLeft.Y = topLeft.Y - 20
            DialogFont.Location = topLeft
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Handles the five radix radio buttons. As with the base radio buttons, a left press is left
    ''' to the button's own checking, and any other press opens the picker for that button's row.
    ''' </summary>
    Private Sub rbRadixS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rbRadix1.MouseDown, rbRadix2.MouseDown, rbRadix3.MouseDown, rbRadix4.MouseDown, rbRadix5.MouseDown
        If Initialized = False Then
            Return
        End If

        Dim RB As RadioButton = DirectCast(sender, RadioButton)
        DialogToolTipHide()

        If (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left Then
            'クリック
        Else
            'メニュー
            Dim topLeft As Point
            Dim i As Integer
            'RadioButton＿Clickで利用しているName変数を使って分岐
            Select Case RB.Name
                ' rbRadix N maps to BFnN and LBnN, matching the label and spin-box handlers.
                Case rbRadix1.Name
                    LabelTagFontIndex.Tag = BFnN1.Name
                    LabelTagFontName.Tag = LBnN1.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN1.BackColor
                Case rbRadix2.Name
                    LabelTagFontIndex.Tag = BFnN2.Name
                    LabelTagFontName.Tag = LBnN2.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN2.BackColor
                Case rbRadix3.Name
                    LabelTagFontIndex.Tag = BFnN3.Name
                    LabelTagFontName.Tag = LBnN3.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN3.BackColor
                Case rbRadix4.Name
                    LabelTagFontIndex.Tag = BFnN4.Name
                    LabelTagFontName.Tag = LBnN4.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN4.BackColor
                Case rbRadix5.Name
                    LabelTagFontIndex.Tag = BFnN5.Name
                    LabelTagFontName.Tag = LBnN5.Font.Name
                    DialogFont.TableLayoutPanel1.BackColor = LBnN5.BackColor
            End Select


            ' Preselects the row's current font in the picker.
            For i = 0 To DialogFont.ComboBox1.Items.Count - 1
                If DialogFont.ComboBox1.Items(i) = LabelTagFontName.Tag.ToString Then
                    DialogFont.ComboBox1.SelectedIndex = i
                End If
            Next
            topLeft = Control.MousePosition
            topLeft.X = topLeft.X - 20
            topLeft.Y = topLeft.Y - 20
            DialogFont.Location = topLeft
            DialogFont.Visible = True
            DialogFont.Activate()
        End If
    End Sub


    ''' <summary>
    ''' Sets the complement width (Byte, Word, Dword or Qword) for the displayed base, or for all
    ''' four bases when "all" mode is on. This handler has no Initialized guard.
    ''' </summary>
    Private Sub ButtonCmplS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCmplByte.Click, ButtonCmplWord.Click, ButtonCmplDword.Click, ButtonCmplQword.Click
        ' Defaults to rbCmplB, so RB is never Nothing when SelectedCmpl2CTRL is called, even if no
        ' base button is checked.
        Dim RB As RadioButton = rbCmplB
        Dim BT As Button                'Button型変数

        '現在の表示されている基数の計算IDを取得
        Select Case True
            Case rbCmplB.Checked
                RB = rbCmplB
            Case rbCmplO.Checked
                RB = rbCmplO
            Case rbCmplD.Checked
                RB = rbCmplD
            Case rbCmplH.Checked
                RB = rbCmplH
        End Select


        BT = DirectCast(sender, Button)
        ' In "all" mode the box is cleared before any values are written. Clearing it raises
        ' CheckedChanged at once: Form1.CmplALL becomes False and CmplALLorNOT returns early, so
        ' no copying runs with stale values.
        If CheckBoxCmplALL.Checked = True Then
            CheckBoxCmplALL.Checked = False
            Select Case BT.Name
                Case ButtonCmplByte.Name        'BT.Name : ButtonCmplByte.Name
                    ' The four values for each width equal the digit counts of the largest
                    ' unsigned value of that width in each base. For Byte, 255 is 11111111, 377,
                    ' 255 and FF, giving 8, 3, 3 and 2 digits. For Qword, 2^64−1 needs 64, 22, 20
                    ' and 16 digits.
                    cmkn(0) = 8
                    cmkn(1) = 3
                    cmkn(2) = 3
                    cmkn(3) = 2
                Case ButtonCmplWord.Name        'BT.Name : ButtonCmplWord.Name
                    cmkn(0) = 16
                    cmkn(1) = 6
                    cmkn(2) = 5
                    cmkn(3) = 4
                Case ButtonCmplDword.Name       'BT.Name : ButtonCmplDword.Name
                    cmkn(0) = 32
                    cmkn(1) = 11
                    cmkn(2) = 10
                    cmkn(3) = 8
                Case ButtonCmplQword.Name       'BT.Name : ButtonCmplQword.Name
                    cmkn(0) = 64
                    cmkn(1) = 22
                    cmkn(2) = 20
                    cmkn(3) = 16                '18446744073709551616
            End Select
            ' cmkt, cmkk and cmki get the same fixed values whichever width button was pressed.
            cmkt(0) = 4
            cmkt(1) = 3
            cmkt(2) = 3
            cmkt(3) = 4
            cmkk(0) = True
            cmkk(1) = True
            cmkk(2) = True
            cmkk(3) = True
            cmki(0) = True
            cmki(1) = True
            cmki(2) = True
            cmki(3) = True
            ' The recompute calls run only after every array slot has been written.
            Call procBina()
            Call procOcta()
            Call procDeci()
            Call procHexa()
        Else
            ' Outside "all" mode, only the displayed base's slot changes and only that base is
            ' recomputed. The other bases keep their previous widths.
            Select Case RB.Name
                Case rbCmplB.Name
                    Select Case BT.Name
                        Case ButtonCmplByte.Name
                            cmkn(0) = 8
                        Case ButtonCmplWord.Name
                            cmkn(0) = 16
                        Case ButtonCmplDword.Name
                            cmkn(0) = 32
                        Case ButtonCmplQword.Name
                            cmkn(0) = 64
                    End Select
                    ' The cmkt value here is the same one the "all" branch uses for this base: 4
                    ' for binary and hexadecimal, 3 for octal and decimal.
                    cmkt(0) = 4
                    cmkk(0) = True
                    cmki(0) = True
                    Call procBina()
                Case rbCmplO.Name
                    Select Case BT.Name
                        Case ButtonCmplByte.Name
                            cmkn(1) = 3
                        Case ButtonCmplWord.Name
                            cmkn(1) = 6
                        Case ButtonCmplDword.Name
                            cmkn(1) = 11
                        Case ButtonCmplQword.Name
                            cmkn(1) = 22
                    End Select
                    cmkt(1) = 3
                    cmkk(1) = True
                    cmki(1) = True
                    Call procOcta()
                Case rbCmplD.Name
                    Select Case BT.Name
                        Case ButtonCmplByte.Name
                            cmkn(2) = 3
                        Case ButtonCmplWord.Name
                            cmkn(2) = 5
                        Case ButtonCmplDword.Name
                            cmkn(2) = 10
                        Case ButtonCmplQword.Name
                            cmkn(2) = 20
                    End Select
                    cmkt(2) = 3
                    cmkk(2) = True
                    cmki(2) = True
                    Call procDeci()
                Case rbCmplH.Name
                    Select Case BT.Name
                        Case ButtonCmplByte.Name
                            cmkn(3) = 2
                        Case ButtonCmplWord.Name
                            cmkn(3) = 4
                        Case ButtonCmplDword.Name
                            cmkn(3) = 8
                        Case ButtonCmplQword.Name
                            cmkn(3) = 16
                    End Select
                    cmkt(3) = 4
                    cmkk(3) = True
                    cmki(3) = True
                    Call procHexa()
            End Select
        End If
        ' Runs on both paths, with the base that was displayed when the button was pressed.
        Call SelectedCmpl2CTRL(RB)
    End Sub

    Private Sub CheckBoxCmplALL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxCmplALL.CheckedChanged
        If Initialized = False Then
            Return
        End If

        ' Stores the new state on Form1 before applying it, so the setting is kept there as well
        ' as on this check box.
        Form1.CmplALL = CheckBoxCmplALL.Checked
        Call CmplALLorNOT()
    End Sub

    ''' <summary>
    ''' Does nothing when the box is unchecked. Switching "all" off therefore leaves each base's
    ''' current settings as they are.
    ''' </summary>
    Private Sub CmplALLorNOT()
        If CheckBoxCmplALL.Checked = False Then
            Return
        Else
            Dim i As Integer
            Dim rbid As Integer

            ' rbCmplBODH's result is used directly as an index into the four-element arrays, so it
            ' must lie in 0 to 3.
            rbid = rbCmplBODH()
            For i = 0 To 3
                If i <> rbid Then
                    ' Values are copied as they are, not converted per base. For example, with
                    ' hexadecimal selected and cmkn(3) = 4, cmkn(0), cmkn(1) and cmkn(2) all
                    ' become 4.
                    cmkn(i) = cmkn(rbid)
                    cmkt(i) = cmkt(rbid)
                    cmkk(i) = cmkk(rbid)
                    cmki(i) = cmki(rbid)
                End If
            Next
            ' All four bases are recomputed, including the source row.
            Call procBina()
            Call procOcta()
            Call procDeci()
            Call procHexa()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the complement box: store the state on Form1, then apply it.
    ''' </summary>
    Private Sub CheckBoxRdixALL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxRdixALL.CheckedChanged
        If Initialized = False Then
            Return
        End If

        Form1.RdixALL = CheckBoxRdixALL.Checked
        Call RdixALLorNOT()
    End Sub

    ''' <summary>
    ''' Copies all seven radix arrays from the displayed row to the other four, then recomputes
    ''' every row. Does nothing when "all" mode is off.
    ''' </summary>
    Private Sub RdixALLorNOT()
        If CheckBoxRdixALL.Checked = False Then
            Return
        End If

        Dim i As Integer
        Dim rbid As Integer

        ' rbRadix1to5's result is used as an index into the five-element arrays, so it must lie in
        ' 0 to 4.
        rbid = rbRadix1to5()                    '表示中の連番取得

        For i = 0 To 4
            If CheckBoxRdixALL.Checked = True AndAlso i <> rbid Then
                rdkn(i) = rdkn(rbid)
                rdkt(i) = rdkt(rbid)
                rdkk(i) = rdkk(rbid)
                rdki(i) = rdki(rbid)
                rdks(i) = rdks(rbid)
                rdkd(i) = rdkd(rbid)
                rdkc(i) = rdkc(rbid)
            End If

            ' procRdix sits outside the If, so it runs for every index 0 to 4, including the
            ' source row.
            Call procRdix(i)
        Next
    End Sub


    'Event：Mouse_EnterRadioButton
    Private Sub rbCmplB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCmplB.MouseEnter
        ' The tooltip colors and font are taken from the binary sample label, so the tip looks
        ' like that row.
        ToolTipCLRB = LBn020.BackColor
        ToolTipCLRF = LBn020.ForeColor
        ToolTipFont = LBn020.Font
        Dim baseText As String

        Dim rb As RadioButton = DirectCast(sender, RadioButton)
        ' The base sentence tells the user that the binary font can also be changed by
        ' right-clicking here.
        baseText = "２進数のフォントは、ここを右クリックしても変更できます。"
        ' The current ToolTip2 text is read and passed with the base sentence to
        ' FontChangerToolTipMessage. It is then written back with a line naming LBn020's font as
        ' it is at the moment of hovering.
        Dim tipText As String = ToolTip2.GetToolTip(rb)
        FontChangerToolTipMessage(baseText, tipText)
        ToolTip2.SetToolTip(rb, tipText & vbCrLf & "現在の設定フォント：" & LBn020.Font.Name)
        ' Called after ToolTip2 is updated, so DialogToolTipShow receives the text that includes
        ' the current font line. sender.Tag is read through late binding.
        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.Tag)

    End Sub

    ''' <summary>
    ''' Same as the binary handler, but for octal: colors, font and the font-name line come from
    ''' LBn080.
    ''' </summary>
    Private Sub rbCmplO_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbCmplO.MouseEnter
        ToolTipCLRB = LBn080.BackColor
        ToolTipCLRF = LBn080.ForeColor
        ToolTipFont = LBn080.Font
        Dim baseText As String

        Dim rb As RadioButton = DirectCast(sender, RadioButton)

        ' The octal version of the right-click hint.
        baseText = "８進数のフォントは、ここを右クリックしても変更できます。"
        Dim tipText As String = ToolTip2.GetToolTip(rb)
        FontChangerToolTipMessage(baseText, tipText)
        ' Appends the octal row's current font name, read at hover time, to the tooltip text.
        ToolTip2.SetToolTip(rb, tipText & vbCrLf & "現在の設定フォント：" & LBn080.Font.Name)
        DialogToolTipShow(ToolTip1.GetToolTip(DirectCast(sender, Control)), ToolTip2.GetToolTip(DirectCast(sender, Control)), sender.Tag)

    End Sub

End Class
