' Lays out the main capture window around a control pane that can sit at the bottom, top, left or
' right (positions 1 to 4), and keeps the four copies of that pane's settings in step. Each
' position has a pair of radio buttons. Checking either one mirrors the state to its partner, runs
' waku to move, resize and re-collapse the split containers, and runs ControlsEnabler to enable
' only that pane's input fields. Cursor, full-screen and image-format choices are copied across
' all four panes under the CBchgbyPG and RBchgbyPG guards, so the copies do not re-enter their own
' handlers. Every CheckedChanged handler here does nothing until Initialized is set.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'オモテ画面

#Region "オモテ画面の表示・レイアウト"

    ''' <summary>
    ''' Switches the control pane to position newRB (1 bottom, 2 top, 3 left, 4 right). It shifts
    ''' the window's location and size so that the selection range is kept, as the button tooltips
    ''' say. The current position comes from nowRB(). Each of the twelve from/to pairs applies the
    ''' fixed shift s. Example: going from left (3) to bottom (1) with the form at (100,100) and
    ''' 600x400 gives (184,100) and 516x484.
    ''' </summary>
    Private Sub waku(ByVal newRB As Integer)

        ' Raises the shared d2_ESCAPE flag before the layout changes; it is not cleared anywhere
        ' in this method.
        d2_ESCAPE = True

        Dim a As Integer = nowRB()
        Dim s As Integer = 84 'ずらす量／ShowBarの2倍
        Dim r As Point = Location
        Dim c As Size = Size

        ' Select Case True runs the first Case whose condition is true. A swap on one axis
        ' (top/bottom or left/right) only moves the form by s. A swap between a horizontal and a
        ' vertical pane also moves s pixels between width and height. Example: top (2) to bottom
        ' (1) only adds 84 to Y, and left (3) to right (4) only subtracts 84 from X.
        Select Case True
            Case newRB = 1 And a = 2
                r.Y += s
            Case newRB = 1 And a = 3
                r.X += s
                c.Width -= s
                c.Height += s
            Case newRB = 1 And a = 4
                c.Width -= s
                c.Height += s
            Case newRB = 2 And a = 1
                r.Y -= s
            Case newRB = 2 And a = 3
                r.X += s
                r.Y -= s
                c.Width -= s
                c.Height += s
            Case newRB = 2 And a = 4
                r.Y -= s
                c.Width -= s
                c.Height += s
            Case newRB = 3 And a = 1
                r.X -= s
                c.Width += s
                c.Height -= s
            Case newRB = 3 And a = 2
                r.X -= s
                r.Y += s
                c.Width += s
                c.Height -= s
            Case newRB = 3 And a = 4
                r.X -= s
            Case newRB = 4 And a = 1
                c.Width += s
                c.Height -= s
            Case newRB = 4 And a = 2
                r.Y += s
                c.Width += s
                c.Height -= s
            Case newRB = 4 And a = 3
                r.X += s
            ' Same position, or a value outside 1 to 4: location and size are kept as they are.
            Case Else
        End Select

        ' Hiding the form first means the pane collapse/expand steps and the new bounds below are
        ' all applied off-screen, and the form is then shown once.
        Me.Visible = False

        ' The four position buttons are cleared by hand here so that only the chosen one stays
        ' checked and exactly one control pane is expanded. Unchecking a button runs its own
        ' CheckedChanged handler, which takes its not-checked branch: it mirrors to its partner,
        ' calls ButtonShutterSelector and resets the opacity.
        Select Case newRB
            Case 1
                RadioButton_T1.Checked = False
                RadioButton_L1.Checked = False
                RadioButton_R1.Checked = False
                SplitContainerBase_B.Panel2Collapsed = False
                SplitContainerBase_T.Panel1Collapsed = True
                SplitContainerBase_L.Panel1Collapsed = True
                SplitContainerBase_R.Panel2Collapsed = True
            Case 2
                RadioButton_B1.Checked = False
                RadioButton_L1.Checked = False
                RadioButton_R1.Checked = False
                SplitContainerBase_B.Panel2Collapsed = True
                SplitContainerBase_T.Panel1Collapsed = False
                SplitContainerBase_L.Panel1Collapsed = True
                SplitContainerBase_R.Panel2Collapsed = True
            Case 3
                RadioButton_B1.Checked = False
                RadioButton_T1.Checked = False
                RadioButton_R1.Checked = False
                SplitContainerBase_B.Panel2Collapsed = True
                SplitContainerBase_T.Panel1Collapsed = True
                SplitContainerBase_L.Panel1Collapsed = False
                SplitContainerBase_R.Panel2Collapsed = True
            Case 4
                RadioButton_B1.Checked = False
                RadioButton_T1.Checked = False
                RadioButton_L1.Checked = False
                SplitContainerBase_B.Panel2Collapsed = True
                SplitContainerBase_T.Panel1Collapsed = True
                SplitContainerBase_L.Panel1Collapsed = True
                SplitContainerBase_R.Panel2Collapsed = False
        End Select

        ' The bounds computed above are applied only while the form is still hidden, and then the
        ' form is shown again. For a newRB outside 1 to 4 this re-applies the unchanged bounds.
        If Me.Visible = False Then
            Me.Location = r
            Me.Size = c
            Me.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Bottom position button. Opacity drops to 0 for the whole switch and returns to optOPACITY at
    ''' the end, whether the button became checked or unchecked. SPD_Saver is called while the old
    ''' layout is still in place. ControlsEnabler, Frame and Scope_reSHOW run only after waku has
    ''' rebuilt the layout for position 1.
    ''' </summary>
    Private Sub RadioButton_B1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B1.CheckedChanged
        If Not Initialized Then Return
        Me.Opacity = 0
        ' Mirrors into the partner button. The partner's handler copies the value back, but
        ' Checked raises CheckedChanged only when the value actually changes, so the pair settles
        ' after one round.
        RadioButton_B2.Checked = RadioButton_B1.Checked
        If RadioButton_B1.Checked Then
            SPD_Saver()
            waku(1)

            '↓追加 v1.4.0
            ControlsEnabler(1)

            Frame()
            Scope_reSHOW()
        End If
        ButtonShutterSelector()
        Me.Opacity = optOPACITY
    End Sub
    ''' <summary>
    ''' Partner of RadioButton_B1. It only forwards its state, and all the layout work happens in
    ''' the B1 handler.
    ''' </summary>
    Private Sub RadioButton_B2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B2.CheckedChanged
        If Not Initialized Then Return
        RadioButton_B1.Checked = RadioButton_B2.Checked
    End Sub

    ''' <summary>
    ''' Same sequence as the bottom button, for position 2 (top), with RadioButton_T2 as the
    ''' mirrored partner.
    ''' </summary>
    Private Sub RadioButton_T1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T1.CheckedChanged
        If Not Initialized Then Return
        Me.Opacity = 0
        RadioButton_T2.Checked = RadioButton_T1.Checked
        If RadioButton_T1.Checked Then
            SPD_Saver()
            waku(2)

            '↓追加 v1.4.0
            ControlsEnabler(2)

            Frame()
            Scope_reSHOW()
        End If
        ButtonShutterSelector()
        Me.Opacity = optOPACITY
    End Sub
    ''' <summary>
    ''' Forwards to RadioButton_T1, whose handler does the layout switch.
    ''' </summary>
    Private Sub RadioButton_T2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T2.CheckedChanged
        If Not Initialized Then Return
        RadioButton_T1.Checked = RadioButton_T2.Checked
    End Sub

    ''' <summary>
    ''' Same sequence as the bottom button, for position 3 (left), with RadioButton_L2 as the
    ''' mirrored partner.
    ''' </summary>
    Private Sub RadioButton_L1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L1.CheckedChanged
        If Not Initialized Then Return
        Me.Opacity = 0
        RadioButton_L2.Checked = RadioButton_L1.Checked
        If RadioButton_L1.Checked Then
            SPD_Saver()
            waku(3)

            '↓追加 v1.4.0
            ControlsEnabler(3)

            Frame()
            Scope_reSHOW()
        End If
        ButtonShutterSelector()
        Me.Opacity = optOPACITY
    End Sub
    ''' <summary>
    ''' Forwards to RadioButton_L1, whose handler does the layout switch.
    ''' </summary>
    Private Sub RadioButton_L2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L2.CheckedChanged
        If Not Initialized Then Return
        RadioButton_L1.Checked = RadioButton_L2.Checked
    End Sub

    ''' <summary>
    ''' Same sequence as the bottom button, for position 4 (right), with RadioButton_R2 as the
    ''' mirrored partner.
    ''' </summary>
    Private Sub RadioButton_R1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_R1.CheckedChanged
        If Not Initialized Then Return
        Me.Opacity = 0
        RadioButton_R2.Checked = RadioButton_R1.Checked
        If RadioButton_R1.Checked Then
            SPD_Saver()
            waku(4)

            '↓追加 v1.4.0
            ControlsEnabler(4)

            Frame()
            Scope_reSHOW()
        End If
        ButtonShutterSelector()
        Me.Opacity = optOPACITY
    End Sub
    ''' <summary>
    ''' Forwards to RadioButton_R1, whose handler does the layout switch.
    ''' </summary>
    Private Sub RadioButton_R2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_R2.CheckedChanged
        If Not Initialized Then Return
        RadioButton_R1.Checked = RadioButton_R2.Checked
    End Sub

    '追加 v1.4.0
    Private Sub ControlsEnabler(ByVal n As Integer)

        ' First disables the TextBoxFileName, TextBoxNumbering, NumericUpDownKeta and
        ' NumericUpDownSec controls of all four panes, then re-enables only the set numbered n.
        ' Only the visible pane's fields can then be edited. For n outside 1 to 4, every set stays
        ' disabled.
        TextBoxFileName1.Enabled = False
        TextBoxFileName2.Enabled = False
        TextBoxFileName3.Enabled = False
        TextBoxFileName4.Enabled = False
        TextBoxNumbering1.Enabled = False
        TextBoxNumbering2.Enabled = False
        TextBoxNumbering3.Enabled = False
        TextBoxNumbering4.Enabled = False
        NumericUpDownKeta1.Enabled = False
        NumericUpDownKeta2.Enabled = False
        NumericUpDownKeta3.Enabled = False
        NumericUpDownKeta4.Enabled = False
        NumericUpDownSec1.Enabled = False
        NumericUpDownSec2.Enabled = False
        NumericUpDownSec3.Enabled = False
        NumericUpDownSec4.Enabled = False

        Select Case n
            Case 1
                TextBoxFileName1.Enabled = True
                TextBoxNumbering1.Enabled = True
                NumericUpDownKeta1.Enabled = True
                NumericUpDownSec1.Enabled = True
            Case 2
                TextBoxFileName2.Enabled = True
                TextBoxNumbering2.Enabled = True
                NumericUpDownKeta2.Enabled = True
                NumericUpDownSec2.Enabled = True
            Case 3
                TextBoxFileName3.Enabled = True
                TextBoxNumbering3.Enabled = True
                NumericUpDownKeta3.Enabled = True
                NumericUpDownSec3.Enabled = True
            Case 4
                TextBoxFileName4.Enabled = True
                TextBoxNumbering4.Enabled = True
                NumericUpDownKeta4.Enabled = True
                NumericUpDownSec4.Enabled = True
        End Select

    End Sub

#End Region

#Region "オモテ画面操作：連動"

    ' カーソル／フルスクリーン CheckBox の連動

    Private Sub CheckBoxCursor1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCursor1.CheckedChanged
        ' Copies CheckBoxCursor1 into the other three cursor check boxes. CBchgbyPG is set during
        ' the copy, so their handlers return at once instead of copying back; the same flag also
        ' guards the full-screen check boxes. The inner Initialized test always passes because of
        ' the early return above.
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxCursor2.Checked = CB0.Checked
            CheckBoxCursor3.Checked = CB0.Checked
            CheckBoxCursor4.Checked = CB0.Checked
        End If
        ' The flag is cleared before the follow-up calls, so later user clicks on any box
        ' propagate again. Refreshing the four labels repaints them through LabelCursorS_Paint,
        ' whose background colour follows the check state.
        CBchgbyPG = False
        ButtonShutterSelector()
        LabelCursor1.Refresh()
        LabelCursor2.Refresh()
        LabelCursor3.Refresh()
        LabelCursor4.Refresh()
    End Sub
    ''' <summary>
    ''' Same as CheckBoxCursor1_CheckedChanged, but the source is box 2 and it copies into boxes 1,
    ''' 3 and 4.
    ''' </summary>
    Private Sub CheckBoxCursor2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCursor2.CheckedChanged
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxCursor1.Checked = CB0.Checked
            CheckBoxCursor3.Checked = CB0.Checked
            CheckBoxCursor4.Checked = CB0.Checked
        End If
        CBchgbyPG = False
        ButtonShutterSelector()
        LabelCursor1.Refresh()
        LabelCursor2.Refresh()
        LabelCursor3.Refresh()
        LabelCursor4.Refresh()
    End Sub
    ''' <summary>
    ''' Same as CheckBoxCursor1_CheckedChanged, but the source is box 3 and it copies into boxes 1,
    ''' 2 and 4.
    ''' </summary>
    Private Sub CheckBoxCursor3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCursor3.CheckedChanged
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxCursor1.Checked = CB0.Checked
            CheckBoxCursor2.Checked = CB0.Checked
            CheckBoxCursor4.Checked = CB0.Checked
        End If
        CBchgbyPG = False
        ButtonShutterSelector()
        LabelCursor1.Refresh()
        LabelCursor2.Refresh()
        LabelCursor3.Refresh()
        LabelCursor4.Refresh()
    End Sub
    ''' <summary>
    ''' Same as CheckBoxCursor1_CheckedChanged, but the source is box 4 and it copies into boxes 1,
    ''' 2 and 3.
    ''' </summary>
    Private Sub CheckBoxCursor4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCursor4.CheckedChanged
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxCursor1.Checked = CB0.Checked
            CheckBoxCursor2.Checked = CB0.Checked
            CheckBoxCursor3.Checked = CB0.Checked
        End If
        CBchgbyPG = False
        ButtonShutterSelector()
        LabelCursor1.Refresh()
        LabelCursor2.Refresh()
        LabelCursor3.Refresh()
        LabelCursor4.Refresh()
    End Sub

#End Region

#Region "オモテ画面操作：保存ダイアログ"

    ' 保存ダイアログ／画像拡張子
    '  オモテ画面各ピクチャボックス > 裏画面 > 保存ダイアログ
    '　の順に伝播する。
    '　ただし、保存ダイアログ表示時、裏画面側の動作は止める。
    '  （←しないと各々再帰的に動く。）

    Private Sub RB1s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_bmp1.CheckedChanged, RB_gif1.CheckedChanged, RB_jpg1.CheckedChanged, RB_png1.CheckedChanged, RB_tif1.CheckedChanged
        ' Image-format buttons of pane 1 (array RB1s). When the sender became checked, the
        ' position of the checked button in RB1s is passed to DialogPicture.ComboBoxKAKUCHO with
        ' CBXKchgbyF1 raised, so the dialog side can tell the change came from this form and does
        ' not push it back. index stays 0 if no button in RB1s is checked.
        If Not Initialized Then Return
        If RBchgbyPG Then Return
        Dim RB0 As RadioButton = CType(sender, RadioButton)
        Dim index As Integer = 0
        If RB0.Checked Then
            For i As Integer = 0 To RB1s.Length - 1
                If RB1s(i).Checked Then
                    index = i
                    Exit For
                End If
            Next i
            DialogPicture.CBXKchgbyF1 = True
            DialogPicture.ComboBoxKAKUCHO.SelectedIndex = index
            DialogPicture.CBXKchgbyF1 = False
        End If
        If Initialized Then
            RBchgbyPG = True
            ' The same index is checked in the other three panes while RBchgbyPG is set, so their
            ' handlers return immediately. This requires RB1s to RB4s and the combo box items to
            ' list the formats in the same order.
            RB2s(index).Checked = True
            RB3s(index).Checked = True
            RB4s(index).Checked = True
        End If
        ' Cleared unconditionally so the next user click in any pane propagates again.
        RBchgbyPG = False
    End Sub
    ''' <summary>
    ''' Same as RB1s_CheckedChanged, but the index is searched in RB2s and copied into panes 1, 3
    ''' and 4.
    ''' </summary>
    Private Sub RB2s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_bmp2.CheckedChanged, RB_gif2.CheckedChanged, RB_jpg2.CheckedChanged, RB_png2.CheckedChanged, RB_tif2.CheckedChanged
        If Not Initialized Then Return
        If RBchgbyPG Then Return
        Dim RB0 As RadioButton = CType(sender, RadioButton)
        Dim index As Integer = 0
        If RB0.Checked Then
            For i As Integer = 0 To RB2s.Length - 1
                If RB2s(i).Checked Then
                    index = i
                    Exit For
                End If
            Next i
            DialogPicture.CBXKchgbyF1 = True
            DialogPicture.ComboBoxKAKUCHO.SelectedIndex = index
            DialogPicture.CBXKchgbyF1 = False
        End If
        If Initialized Then
            RBchgbyPG = True
            RB1s(index).Checked = True
            RB3s(index).Checked = True
            RB4s(index).Checked = True
        End If
        RBchgbyPG = False
    End Sub
    ''' <summary>
    ''' Same as RB1s_CheckedChanged, but the index is searched in RB3s and copied into panes 1, 2
    ''' and 4.
    ''' </summary>
    Private Sub RB3s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_bmp3.CheckedChanged, RB_gif3.CheckedChanged, RB_jpg3.CheckedChanged, RB_png3.CheckedChanged, RB_tif3.CheckedChanged
        If Not Initialized Then Return
        If RBchgbyPG Then Return
        Dim RB0 As RadioButton = CType(sender, RadioButton)
        Dim index As Integer = 0
        If RB0.Checked Then
            For i As Integer = 0 To RB3s.Length - 1
                If RB3s(i).Checked Then
                    index = i
                    Exit For
                End If
            Next i
            DialogPicture.CBXKchgbyF1 = True
            DialogPicture.ComboBoxKAKUCHO.SelectedIndex = index
            DialogPicture.CBXKchgbyF1 = False
        End If
        If Initialized Then
            RBchgbyPG = True
            RB1s(index).Checked = True
            RB2s(index).Checked = True
            RB4s(index).Checked = True
        End If
        RBchgbyPG = False
    End Sub
    ''' <summary>
    ''' Same as RB1s_CheckedChanged, but the index is searched in RB4s and copied into panes 1, 2
    ''' and 3.
    ''' </summary>
    Private Sub RB4s_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_bmp4.CheckedChanged, RB_gif4.CheckedChanged, RB_jpg4.CheckedChanged, RB_png4.CheckedChanged, RB_tif4.CheckedChanged
        If Not Initialized Then Return
        If RBchgbyPG Then Return
        Dim RB0 As RadioButton = CType(sender, RadioButton)
        Dim index As Integer = 0
        If RB0.Checked Then
            For i As Integer = 0 To RB4s.Length - 1
                If RB4s(i).Checked Then
                    index = i
                    Exit For
                End If
            Next i
            DialogPicture.CBXKchgbyF1 = True
            DialogPicture.ComboBoxKAKUCHO.SelectedIndex = index
            DialogPicture.CBXKchgbyF1 = False
        End If
        If Initialized Then
            RBchgbyPG = True
            RB1s(index).Checked = True
            RB2s(index).Checked = True
            RB3s(index).Checked = True
        End If
        RBchgbyPG = False
    End Sub

#End Region

#Region "オモテ画面操作：移動ボタン"

    ''' <summary>
    ''' Hover handling for the bottom button pair. If bottom is not the current position, the pair
    ''' gets the Info colour and a tooltip saying a click moves the control section below. If it is
    ''' current, the pair gets ControlDarkDark and a tooltip saying the section is already there.
    ''' The tooltip is set again on every entry so it matches the current state.
    ''' </summary>
    Private Sub RadioButton_Bs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B1.MouseEnter, RadioButton_B2.MouseEnter
        Dim a_ToolTip As String
        a_ToolTip = ""
        If Not RadioButton_B1.Checked Then
            RadioButton_B1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_B2.BackColor = Color.FromKnownColor(KnownColor.Info)
            a_ToolTip = "【↓】　ここをクリックすると、撮影ボタン等のコントロール部は" & vbCrLf & "この下側に配置されます。（選択範囲は基本的に保持されます）"
        Else
            RadioButton_B1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_B2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            a_ToolTip = "【↓】　コントロール部は現在この下側に配置されています。"
        End If
        Me.ToolTip1.SetToolTip(Me.RadioButton_B1, a_ToolTip)
        Me.ToolTip1.SetToolTip(Me.RadioButton_B2, a_ToolTip)
    End Sub
    ''' <summary>
    ''' Same hover handling for the top pair, checked against RadioButton_T1.
    ''' </summary>
    Private Sub RadioButton_Ts_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T1.MouseEnter, RadioButton_T2.MouseEnter
        Dim a_ToolTip As String
        a_ToolTip = ""
        If Not RadioButton_T1.Checked Then
            RadioButton_T1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_T2.BackColor = Color.FromKnownColor(KnownColor.Info)
            a_ToolTip = "【↑】　ここをクリックすると、撮影ボタン等のコントロール部は" & vbCrLf & "この上側に配置されます。（選択範囲は基本的に保持されます）"
        Else
            RadioButton_T1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_T2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            a_ToolTip = "【↑】　コントロール部は現在この上側に配置されています。"
        End If
        Me.ToolTip1.SetToolTip(Me.RadioButton_T1, a_ToolTip)
        Me.ToolTip1.SetToolTip(Me.RadioButton_T2, a_ToolTip)
    End Sub
    ''' <summary>
    ''' Same hover handling for the left pair, checked against RadioButton_L1.
    ''' </summary>
    Private Sub RadioButton_Ls_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L1.MouseEnter, RadioButton_L2.MouseEnter
        Dim a_ToolTip As String
        a_ToolTip = ""
        If Not RadioButton_L1.Checked Then
            RadioButton_L1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_L2.BackColor = Color.FromKnownColor(KnownColor.Info)
            a_ToolTip = "【←】　ここをクリックすると、撮影ボタン等のコントロール部は" & vbCrLf & "この左側に配置されます。（選択範囲は基本的に保持されます）"
        Else
            RadioButton_L1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_L2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            a_ToolTip = "【←】　コントロール部は現在この左側に配置されています。"
        End If
        Me.ToolTip1.SetToolTip(Me.RadioButton_L1, a_ToolTip)
        Me.ToolTip1.SetToolTip(Me.RadioButton_L2, a_ToolTip)
    End Sub
    ''' <summary>
    ''' Same hover handling for the right pair, checked against RadioButton_R1.
    ''' </summary>
    Private Sub RadioButton_Rs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_R1.MouseEnter, RadioButton_R2.MouseEnter
        Dim a_ToolTip As String
        a_ToolTip = ""
        If Not RadioButton_R1.Checked Then
            RadioButton_R1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_R2.BackColor = Color.FromKnownColor(KnownColor.Info)
            a_ToolTip = "【→】　ここをクリックすると、撮影ボタン等のコントロール部は" & vbCrLf & "この右側に配置されます。（選択範囲は基本的に保持されます）"
        Else
            RadioButton_R1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_R2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            a_ToolTip = "【→】　コントロール部は現在この右側に配置されています。"
        End If
        Me.ToolTip1.SetToolTip(Me.RadioButton_R1, a_ToolTip)
        Me.ToolTip1.SetToolTip(Me.RadioButton_R2, a_ToolTip)
    End Sub
    ''' <summary>
    ''' Undoes the hover tint by copying the surrounding panel's colour to both buttons, then calls
    ''' ButtonShutterSelector.
    ''' </summary>
    Private Sub RadioButton_Bs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B1.MouseLeave, RadioButton_B2.MouseLeave
        RadioButton_B1.BackColor = TableLayoutPanel_B.BackColor
        RadioButton_B2.BackColor = TableLayoutPanel_B.BackColor
        ButtonShutterSelector()
    End Sub
    ''' <summary>
    ''' Same as the bottom pair, using TableLayoutPanel_T's colour.
    ''' </summary>
    Private Sub RadioButton_Ts_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T1.MouseLeave, RadioButton_T2.MouseLeave
        RadioButton_T1.BackColor = TableLayoutPanel_T.BackColor
        RadioButton_T2.BackColor = TableLayoutPanel_T.BackColor
        ButtonShutterSelector()
    End Sub
    ''' <summary>
    ''' Same as the bottom pair, using TableLayoutPanel_L's colour.
    ''' </summary>
    Private Sub RadioButton_Ls_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L1.MouseLeave, RadioButton_L2.MouseLeave
        RadioButton_L1.BackColor = TableLayoutPanel_L.BackColor
        RadioButton_L2.BackColor = TableLayoutPanel_L.BackColor
        ButtonShutterSelector()
    End Sub
    ''' <summary>
    ''' Same as the bottom pair, using TableLayoutPanel_R's colour.
    ''' </summary>
    Private Sub RadioButton_Rs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_R1.MouseLeave, RadioButton_R2.MouseLeave
        RadioButton_R1.BackColor = TableLayoutPanel_R.BackColor
        RadioButton_R2.BackColor = TableLayoutPanel_R.BackColor
        ButtonShutterSelector()
    End Sub
    ''' <summary>
    ''' Keyboard-focus version of the hover tint, with the same colour rule but no tooltip; the
    ''' Leave handlers below restore the panel colour.
    ''' </summary>
    Private Sub RadioButton_Bs_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B1.Enter, RadioButton_B2.Enter
        If Not RadioButton_B1.Checked Then
            RadioButton_B1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_B2.BackColor = Color.FromKnownColor(KnownColor.Info)
        Else
            RadioButton_B1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_B2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
        End If
    End Sub
    Private Sub RadioButton_Ts_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T1.Enter, RadioButton_T2.Enter
        If Not RadioButton_T1.Checked Then
            RadioButton_T1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_T2.BackColor = Color.FromKnownColor(KnownColor.Info)
        Else
            RadioButton_T1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_T2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
        End If
    End Sub
    Private Sub RadioButton_Ls_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L1.Enter, RadioButton_L2.Enter
        If Not RadioButton_L1.Checked Then
            RadioButton_L1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_L2.BackColor = Color.FromKnownColor(KnownColor.Info)
        Else
            RadioButton_L1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_L2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
        End If
    End Sub
    Private Sub RadioButton_Rs_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_R1.Enter, RadioButton_R2.Enter
        If Not RadioButton_R1.Checked Then
            RadioButton_R1.BackColor = Color.FromKnownColor(KnownColor.Info)
            RadioButton_R2.BackColor = Color.FromKnownColor(KnownColor.Info)
        Else
            RadioButton_R1.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
            RadioButton_R2.BackColor = Color.FromKnownColor(KnownColor.ControlDarkDark)
        End If
    End Sub
    ''' <summary>
    ''' Restores the pair's panel colour when focus leaves. Unlike MouseLeave, this does not call
    ''' ButtonShutterSelector.
    ''' </summary>
    Private Sub RadioButton_Bs_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_B1.Leave, RadioButton_B2.Leave
        RadioButton_B1.BackColor = TableLayoutPanel_B.BackColor
        RadioButton_B2.BackColor = TableLayoutPanel_B.BackColor
    End Sub
    Private Sub RadioButton_Ts_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_T1.Leave, RadioButton_T2.Leave
        RadioButton_T1.BackColor = TableLayoutPanel_T.BackColor
        RadioButton_T2.BackColor = TableLayoutPanel_T.BackColor
    End Sub
    Private Sub RadioButton_Ls_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L1.Leave, RadioButton_L2.Leave
        RadioButton_L1.BackColor = TableLayoutPanel_L.BackColor
        RadioButton_L2.BackColor = TableLayoutPanel_L.BackColor
    End Sub
    Private Sub RadioButton_Rs_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_R1.Leave, RadioButton_R2.Leave
        RadioButton_R1.BackColor = TableLayoutPanel_R.BackColor
        RadioButton_R2.BackColor = TableLayoutPanel_R.BackColor
    End Sub

    '移動用ペイン用部品のクリック部分でフレーム移動

    Private Sub TableLayoutPanel_S_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel_T.MouseMove, PanelSub2R.MouseMove, PanelSub2L.MouseMove, PanelSub1R.MouseMove, PanelSub1L.MouseMove, TableLayoutPanel_RT.MouseMove, TableLayoutPanel_RB.MouseMove, TableLayoutPanel_RB2.MouseMove, TableLayoutPanel_R.MouseMove, TableLayoutPanel_LT.MouseMove, TableLayoutPanel_LB.MouseMove, TableLayoutPanel_LB2.MouseMove, TableLayoutPanel_L.MouseMove, TableLayoutPanel_TR.MouseMove, TableLayoutPanel_TR2.MouseMove, TableLayoutPanel_TL.MouseMove, TableLayoutPanel_BR.MouseMove, TableLayoutPanel_BR2.MouseMove, TableLayoutPanel_BL.MouseMove, TableLayoutPanel_B.MouseMove, TableLayoutPanel_Control.MouseMove, Panel_TC.MouseMove, Panel_RC.MouseMove, Panel_LC.MouseMove, Panel_BC.MouseMove, LabelSize4.MouseMove, LabelSize3.MouseMove, LabelSize2.MouseMove, LabelSize1.MouseMove, TableLayoutPanel_4.MouseMove, TableLayoutPanel_3.MouseMove, TableLayoutPanel_2.MouseMove, TableLayoutPanel_1.MouseMove, Label_ControlTitlebar.MouseMove, Label_ControlIcon.MouseMove, Label6.MouseMove, Label5.MouseMove, Label4.MouseMove, Label1.MouseMove
        ' Lets the user drag the whole window from the background parts of the control panes
        ' listed in Handles. The window moves only while the left button is down and both
        ' mousePoint coordinates are 0 or more. A maximized window is never moved.
        If Me.WindowState = FormWindowState.Maximized Then Return
        If mousePoint.X >= 0 And mousePoint.Y >= 0 AndAlso (e.Button And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then
            ' Adds the difference between the current pointer position and mousePoint to Location.
            ' Example: mousePoint (20,10) and e at (25,12) move the form 5 right and 2 down.
            Me.Location = New Point(Me.Location.X + e.X - mousePoint.X, Me.Location.Y + e.Y - mousePoint.Y)
        End If
    End Sub
    Private Sub TableLayoutPanel_S_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel_T.MouseUp, PanelSub2R.MouseUp, PanelSub2L.MouseUp, PanelSub1R.MouseUp, PanelSub1L.MouseUp, TableLayoutPanel_RT.MouseUp, TableLayoutPanel_RB.MouseUp, TableLayoutPanel_RB2.MouseUp, TableLayoutPanel_R.MouseUp, TableLayoutPanel_LT.MouseUp, TableLayoutPanel_LB.MouseUp, TableLayoutPanel_LB2.MouseUp, TableLayoutPanel_L.MouseUp, TableLayoutPanel_TR.MouseUp, TableLayoutPanel_TR2.MouseUp, TableLayoutPanel_TL.MouseUp, TableLayoutPanel_BR.MouseUp, TableLayoutPanel_BR2.MouseUp, TableLayoutPanel_BL.MouseUp, TableLayoutPanel_B.MouseUp, TableLayoutPanel_Control.MouseUp, Panel_TC.MouseUp, Panel_RC.MouseUp, Panel_LC.MouseUp, Panel_BC.MouseUp, LabelSize4.MouseUp, LabelSize3.MouseUp, LabelSize2.MouseUp, LabelSize1.MouseUp, TableLayoutPanel_4.MouseUp, TableLayoutPanel_3.MouseUp, TableLayoutPanel_2.MouseUp, TableLayoutPanel_1.MouseUp, Label_ControlTitlebar.MouseUp, Label_ControlIcon.MouseUp, Label6.MouseUp, Label5.MouseUp, Label4.MouseUp, Label1.MouseUp
        ' Ends any drag. The -1 values below make the MouseMove test fail until mousePoint is set
        ' to a non-negative point again.
        ButtonShutterSelector()
        mousePoint.X = -1   'この値ではフレーム移動できない
        mousePoint.Y = -1
    End Sub
    ''' <summary>
    ''' Opens DialogCursors as a modal dialog at the clicked label's top-left corner in screen
    ''' coordinates. The position is clamped so the whole dialog lies inside the primary screen's
    ''' bounds. sender is used late-bound for PointToScreen and Tag.
    ''' </summary>
    Private Sub LabelCursorS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelCursor4.Click, LabelCursor3.Click, LabelCursor2.Click, LabelCursor1.Click
        ButtonShutterSelector()
        Dim dialogSize As Size
        Dim dialogLocate As New Point(0, 0)
        dialogLocate = CType(sender.PointToScreen(dialogLocate), Point)
        ' Negative coordinates can occur when the label is partly off the left or top edge, so
        ' they are raised to 0.
        If dialogLocate.X < 0 Then dialogLocate.X = 0
        If dialogLocate.Y < 0 Then dialogLocate.Y = 0
        dialogSize = DialogCursors.Size
        ' Pushes the dialog back inside the right edge. Example: label at X 1900, dialog 300 wide,
        ' screen 1920 wide gives X 1620.
        If dialogLocate.X + dialogSize.Width > Screen.PrimaryScreen.Bounds.Width Then
            dialogLocate.X = Screen.PrimaryScreen.Bounds.Width - dialogSize.Width
        End If
        If dialogLocate.Y + dialogSize.Height > Screen.PrimaryScreen.Bounds.Height Then
            dialogLocate.Y = Screen.PrimaryScreen.Bounds.Height - dialogSize.Height
        End If
        DialogCursors.Location = dialogLocate
        DialogCursors.ShowDialog()
        DialogCursors.Tag = sender.tag.ToString
    End Sub
    ''' <summary>
    ''' Draws a cursor shape centred on the label. The label's Tag is parsed as an integer and used
    ''' as an index into the public static properties of Cursors, read by reflection, so Tag must be
    ''' a valid integer within that array's range. Example: a 40x30 label and a 32x32 cursor give p
    ''' = (4, -1), so the cursor may overhang small labels.
    ''' </summary>
    Private Sub LabelCursorS_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelCursor4.Paint, LabelCursor3.Paint, LabelCursor2.Paint, LabelCursor1.Paint
        Dim curType As Type = GetType(Cursors)
        Dim properties As Reflection.PropertyInfo() = curType.GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
        Dim lb As Label = CType(sender, Label)
        Dim i As Integer = CInt(lb.Tag.ToString)
        Dim p As Point = New Point(10, 5)
        Dim bmp As Bitmap = New Bitmap(lb.Width, lb.Height)
        Dim curs As Cursor = CType(properties(i).GetValue(Nothing, Nothing), Cursor)
        p.X = CInt((lb.Width / 2) - (curs.Size.Width / 2))
        p.Y = CInt((lb.Height / 2) - (curs.Size.Height / 2))
        ' Only CheckBoxCursor1 is read. That is enough because the cursor check box handlers keep
        ' all four boxes equal. The result is Lime when checked and DarkGray when not.
        If CheckBoxCursor1.Checked Then
            e.Graphics.FillRectangle(Brushes.Lime, New Rectangle(p, curs.Size))
        Else
            e.Graphics.FillRectangle(Brushes.DarkGray, New Rectangle(p, curs.Size))
        End If
        curs.Draw(e.Graphics, New Rectangle(p, curs.Size))
        If Not (bmp Is Nothing) Then e.Graphics.DrawImage(bmp, p)
        bmp.Dispose()
    End Sub
#End Region

#Region "画面サイズ"

    ''' <summary>
    ''' Same copy pattern as the cursor check boxes, under the shared CBchgbyPG guard, for
    ''' full-screen boxes 2 to 4. After that it calls SizeDisp and then ButtonShutterSelector.
    ''' </summary>
    Private Sub CheckBoxFullScreen1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFullScreen1.CheckedChanged
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxFullScreen2.Checked = CB0.Checked
            CheckBoxFullScreen3.Checked = CB0.Checked
            CheckBoxFullScreen4.Checked = CB0.Checked
        End If
        CBchgbyPG = False
        SizeDisp()
        ButtonShutterSelector()
    End Sub
    ''' <summary>
    ''' Same as CheckBoxFullScreen1_CheckedChanged, but the source is box 2 and it copies into boxes
    ''' 1, 3 and 4.
    ''' </summary>
    Private Sub CheckBoxFullScreen2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFullScreen2.CheckedChanged
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxFullScreen1.Checked = CB0.Checked
            CheckBoxFullScreen3.Checked = CB0.Checked
            CheckBoxFullScreen4.Checked = CB0.Checked
        End If
        CBchgbyPG = False
        SizeDisp()
        ButtonShutterSelector()
    End Sub
    ''' <summary>
    ''' Same as CheckBoxFullScreen1_CheckedChanged, but the source is box 3 and it copies into boxes
    ''' 1, 2 and 4.
    ''' </summary>
    Private Sub CheckBoxFullScreen3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFullScreen3.CheckedChanged
        If Not Initialized Then Return
        If CBchgbyPG Then Return
        Dim CB0 As CheckBox = CType(sender, CheckBox)
        If Initialized Then
            CBchgbyPG = True
            CheckBoxFullScreen1.Checked = CB0.Checked
            CheckBoxFullScreen2.Checked = CB0.Checked
            CheckBoxFullScreen4.Checked = CB0.Checked
        End If
        CBchgbyPG = False
        SizeDisp()
        ButtonShutterSelector()
    End Sub

#End Region

End Class
