' Implements the editing behaviour of a dialog with two interchangeable editors, a plain TextBox1
' and a RichTextBox1, of which CheckBoxRTB decides which one is shown. Toggling CheckBoxRTB copies
' colors, font, text and selection from the visible editor into the other and swaps the
' split-container panels. Most handlers end with RTBselect, so keyboard focus returns to whichever
' editor is visible. Each editor keeps its own undo history as an array of snapshots: its
' TextChanged handler fills it, Undo/Redo walk it, and a flag makes the handler skip changes that
' the history itself makes. While CheckBoxFIX is unchecked and the dialog is active, Timer3 hands
' activation to Form1 once the mouse leaves the dialog's window rectangle.
Option Explicit On

Imports System
Imports System.ComponentModel

Partial Public Class DialogStringEditor
    Inherits System.Windows.Forms.Form

#Region "変数"
    '【テキスト】用 ******

    '【RichTextBox】用 **

#End Region


#Region "▼コモンプルーチン"
    '***************************************************
    '*　　カラーボタンクリック時のルーチン　　　　　　　
    '***************************************************

    Private Sub bakColor(ByVal n As Integer)
        ' Opens a color dialog for the target chosen by n, starting at that target's current
        ' color: 0 is TextBox1's back color, 1 is RichTextBox1's back color, and 2 is the back
        ' color of the current RichTextBox1 selection. Any other n leaves the dialog at its
        ' default color and discards the choice. Focus returns to the visible editor whether the
        ' dialog was accepted or cancelled.
        Dim colord As New ColorDialog
        Select Case n
            Case 0 : colord.Color = TextBox1.BackColor
            Case 1 : colord.Color = RichTextBox1.BackColor
            Case 2 : colord.Color = RichTextBox1.SelectionBackColor
        End Select

        colord.AllowFullOpen = True
        colord.FullOpen = True
        colord.SolidColorOnly = False

        ' Blue, green and red are formatted in that order, so that once '#' becomes '&H' the text
        ' parses as 0x00BBGGRR, the layout ColorDialog.CustomColors expects. Example: R=0x12,
        ' G=0x34, B=0x56 gives '#563412', then '&H563412', then 0x563412.
        Dim colorformat As String = "#{0:X2}{1:X2}{2:X2}"
        Dim G1cl, B1cl, X1cl, T1cl As String
        Dim G1n, B1n, X1n, T1n As Integer

        T1cl = String.Format(colorformat, Dialog2.RBdc1.BackColor.B, Dialog2.RBdc1.BackColor.G, Dialog2.RBdc1.BackColor.R)
        B1cl = String.Format(colorformat, Dialog2.RBdc1.ForeColor.B, Dialog2.RBdc1.ForeColor.G, Dialog2.RBdc1.ForeColor.R)
        X1cl = ""
        G1cl = ""

        '現在の設定値をセット
        If Form1.LabelParamWork.Text = "" Then
            ' When Form1.LabelParamWork is empty, the two extra swatches come from Dialog2.RBdcX's
            ' back and fore colors; otherwise they come from Form1.colorEX(3) and colorEX(2).
            X1cl = String.Format(colorformat, Dialog2.RBdcX.BackColor.B, Dialog2.RBdcX.BackColor.G, Dialog2.RBdcX.BackColor.R)
            G1cl = String.Format(colorformat, Dialog2.RBdcX.ForeColor.B, Dialog2.RBdcX.ForeColor.G, Dialog2.RBdcX.ForeColor.R)
        Else
            X1cl = String.Format(colorformat, Form1.colorEX(3).B, Form1.colorEX(3).G, Form1.colorEX(3).R)
            G1cl = String.Format(colorformat, Form1.colorEX(2).B, Form1.colorEX(2).G, Form1.colorEX(2).R)
        End If

        Dim html1 As String = T1cl
        Dim html2 As String = B1cl
        Dim html3 As String = X1cl
        Dim html4 As String = G1cl

        ' The '&H' strings are converted to Integer on assignment. With six hex digits each, the
        ' values stay within 0 to &HFFFFFF.
        G1n = html1.Replace("#", "&H")
        B1n = html2.Replace("#", "&H")
        X1n = html3.Replace("#", "&H")
        T1n = html4.Replace("#", "&H")

        ' Swatch order is: Dialog2.RBdc1 fore color, RBdc1 back color, the fore color chosen above
        ' (RBdcX or colorEX(2)), then the back color chosen above (RBdcX or colorEX(3)).
        colord.CustomColors = {B1n, G1n, T1n, X1n}
        If colord.ShowDialog = Windows.Forms.DialogResult.OK Then
            Select Case n
                Case 0 : TextBox1.BackColor = colord.Color
                Case 1 : RichTextBox1.BackColor = colord.Color
                Case 2 : RichTextBox1.SelectionBackColor = colord.Color
            End Select
        End If
        RTBselect()
    End Sub
#End Region
#Region "▼左→右、水平方向整列、背景色"

    '************************************
    '* 　フォーマット設定
    '* 　文字列は左から右へ
    '************************************
    Private Sub CheckBoxLR_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxLR.CheckedChanged
        ' Alignment is read before RightToLeft is switched and written back afterwards. Whatever
        ' the switch does to alignment, both editors keep the alignment they had.
        Dim Alingment1 As HorizontalAlignment
        Dim Alingment2 As HorizontalAlignment

        Alingment1 = RichTextBox1.SelectionAlignment
        Alingment2 = TextBox1.TextAlign

        ' Unchecked means left-to-right and checked means right-to-left. Both editors are switched
        ' together, so they already match when the user swaps editors.
        If Not CheckBoxLR.Checked = True Then
            CheckBoxLR.Text = "左 → 右"
            RichTextBox1.RightToLeft = RightToLeft.No
            TextBox1.RightToLeft = RightToLeft.No
        Else
            CheckBoxLR.Text = "左 ← 右"
            RichTextBox1.RightToLeft = RightToLeft.Yes
            TextBox1.RightToLeft = RightToLeft.Yes
        End If

        RichTextBox1.SelectionAlignment = Alingment1
        TextBox1.TextAlign = Alingment2

        RTBselect()
        Form1.Select()                          'フォーカス本体に戻す
    End Sub

    '************************************
    '*  画面閉じる
    '************************************
    Private Sub Dialog10_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The three timers are disposed before the form itself. Form1 is selected last so the main
        ' window gets focus back.
        Timer1.Dispose()
        Timer2.Dispose()
        Timer3.Dispose()
        Me.Dispose()

        Form1.Select()                          'フォーカス本体に戻す

    End Sub

    '***************************************************
    '*　ＲＩＣＨＴＥＸＴＢＯＸ　とテキストボックスの内容を交換
    '*　まずパネル位置の切り替え←同じだったら何もしない。
    '*　パネル１をtrue→コントロール２を透明化
    '*　パネル２をtrue←コントロール１を透明化
    '***************************************************
    Private Sub CheckBoxRTB_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxRTB.CheckedChanged

        ' Checked switches to RichTextBox1 and unchecked switches to TextBox1. Each direction
        ' copies colors and font first, then text, then selection from the editor being left, and
        ' only then swaps the panels, so the newly shown editor already holds the same content.
        ' Assigning Text raises that editor's TextChanged, which records a new undo snapshot in
        ' its history.
        If CheckBoxRTB.Checked = True Then           'メモ帳

            'RIDHTTEXTBOXの初期化
            CheckBoxRTB.Text = "ワードパッド"
            RichTextBox1.BackColor = TextBox1.BackColor
            RichTextBox1.ForeColor = TextBox1.ForeColor
            ' A new Font is built from TextBox1's name, size and style, so the two controls do not
            ' share one Font object.
            RichTextBox1.Font = New System.Drawing.Font(TextBox1.Font.Name, TextBox1.Font.Size, TextBox1.Font.Style)

            '今のテキストボックスの内容をRIDHTTEXTBOXに反映
            RichTextBox1.Text = TextBox1.Text

            'RIDHTTEXTBOXの全選択、色と書式をRIDHTTEXTBOXに反映
            RichTextBox1.SelectionStart = 0
            ' The whole text is selected so the selection-based color and font properties reach
            ' every character; TextBox1 has one color and font for all of its text.
            RichTextBox1.SelectionLength = RichTextBox1.TextLength
            RichTextBox1.SelectionBackColor = TextBox1.BackColor
            RichTextBox1.SelectionColor = TextBox1.ForeColor
            RichTextBox1.SelectionFont = New System.Drawing.Font(TextBox1.Font.Name, TextBox1.Font.Size, TextBox1.Font.Style)

            '選択している状況をRIDHTTEXTBOXに反映
            RichTextBox1.SelectionStart = TextBox1.SelectionStart
            ' The selection is then narrowed to TextBox1's start and length, so the caret and
            ' highlight carry over.
            RichTextBox1.SelectionLength = TextBox1.SelectionLength

            'タブを切り替える（Mono は両方のパネルを畳めるので、もう一方を先に開く）
            SplitContainer1.Panel1Collapsed = False : SplitContainer2.Panel2Collapsed = False
            SplitContainer1.Panel2Collapsed = True
            SplitContainer2.Panel1Collapsed = True
        Else                                        'ワードパッド
            'テキストボックスの初期化
            CheckBoxRTB.Text = "メモ帳"
            TextBox1.BackColor = RichTextBox1.BackColor
            TextBox1.ForeColor = RichTextBox1.ForeColor
            ' Going back copies only the plain text and RichTextBox1's control-level colors and
            ' font. Formatting applied to parts of the rich text is not carried into TextBox1.
            TextBox1.Font = New System.Drawing.Font(RichTextBox1.Font.Name, RichTextBox1.Font.Size, RichTextBox1.Font.Style)

            '今のRIDHTTEXTBOXの内容をテキストボックスに反映
            TextBox1.Text = RichTextBox1.Text

            '選択している状況をテキストボックスに反映
            TextBox1.SelectionStart = RichTextBox1.SelectionStart
            TextBox1.SelectionLength = RichTextBox1.SelectionLength

            'タブを切り替える（もう一方のパネルを先に開く）
            SplitContainer1.Panel2Collapsed = False : SplitContainer2.Panel1Collapsed = False
            SplitContainer1.Panel1Collapsed = True
            SplitContainer2.Panel2Collapsed = True
        End If

        'マウスポインタがコントロールに入った状態にする
        RTBselect()

    End Sub

    '************************************
    '*　　選択時文字反転をセットしていても
    '*　　マウスポインタ（矢印）が会話文字列入力画面のコントロール上にあるときも反転するよに
    '************************************
    Private Sub Dialog10_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
        'マウスポインタがコントロールに入った状態にする
        RTBselect()
    End Sub
    ''' <summary>
    ''' Hovering over the dialog also refocuses the visible editor, so its selection stays
    ''' highlighted while the pointer is on the dialog.
    ''' </summary>
    Private Sub Dialog10_MouseHover(sender As Object, e As EventArgs) Handles Me.MouseHover
        'マウスポインタがコントロールに入った状態にする
        RTBselect()
    End Sub
#Region "▼文字列作成　マウスポインタ（矢印）が会話文字列入力画面のコントロール上にあるときも反転するよに"
    '************************************
    '*　　選択時文字反転をセットしていても
    '*　　マウスポインタ（矢印）が会話文字列入力画面のコントロール上にあるときも反転するよに
    '* 　　＃にマウスポインタ置くと選択時文字反転が継続するよに
    '************************************

    Private Sub CheckBoxS_Mouseenter(sender As Object, e As EventArgs) Handles CheckBoxLR.MouseEnter, CheckBoxRTB.MouseEnter
        ' Casting sender lets one handler serve both check boxes. After the editor is focused,
        ' focus moves to the check box under the pointer, so the check box ends up holding it.
        Dim w1 As CheckBox
        w1 = sender

        'マウスポインタがコントロールに入った状態にする
        RTBselect()
        w1.Select()

    End Sub

    ''' <summary>
    ''' The dialog is activated before the editor is focused, so that any of these buttons under the
    ''' pointer brings the dialog forward with its editor ready.
    ''' </summary>
    Private Sub ButtonExS_Mouseenter(sender As Object, e As EventArgs) _
        Handles ButtonEx_Paste.MouseEnter, ButtonEx_toRight.MouseEnter, ButtonEx_toLeft.MouseEnter, ButtonEx_BoundCenter.MouseEnter, ButtonEx_BoundRight.MouseEnter,
                ButtonEx_BoundLeft.MouseEnter, ButtonEx_AllClear.MouseEnter, ButtonEx_DeleteR.MouseEnter, ButtonEx_DeleteL.MouseEnter, ButtonEx_Copy.MouseEnter,
                ButtonEx_Space.MouseEnter, ButtonEx_TbxUndo.MouseEnter, ButtonEx_tbxAFont.MouseEnter, ButtonEx_tbxAFColor.MouseEnter, ButtonEx_TbxRedo.MouseEnter
        Me.Activate()
        'マウスポインタがコントロールに入った状態にする
        RTBselect()
    End Sub

    ''' <summary>
    ''' Same activate-then-focus step as the buttons, for the plain editor.
    ''' </summary>
    Private Sub TextBox1_MouseEnter(sender As Object, e As EventArgs) Handles TextBox1.MouseEnter
        Me.Activate()
        'マウスポインタがコントロールに入った状態にする
        RTBselect()
    End Sub
    ''' <summary>
    ''' Same activate-then-focus step, for the rich editor.
    ''' </summary>
    Private Sub RichTextBox1_MouseEnter(sender As Object, e As EventArgs) Handles RichTextBox1.MouseEnter
        Me.Activate()
        'マウスポインタがコントロールに入った状態にする
        RTBselect()
    End Sub

    ''' <summary>
    ''' Chooses the editor the same way CheckBoxRTB chooses the shown panel: RichTextBox1 when
    ''' checked, TextBox1 otherwise. The form is repainted afterwards so the selection highlight is
    ''' drawn.
    ''' </summary>
    Private Sub RTBselect()
        '選択時文字反転をセットしていても
        'マウスポインタ（矢印）が会話文字列入力画面のコントロール上にあるときも反転するよに
        If CheckBoxRTB.Checked = True _
                        Then RichTextBox1.Select() Else TextBox1.Select()
        Me.Refresh()

    End Sub

#End Region


#End Region
#Region "▼Undo（元に戻す）"

#Region "▼Undo（取り消し）"

    ''' <summary>
    ''' Steps one snapshot back in TextBox1's history; at position 0 nothing changes. The flag is
    ''' set before Text is assigned because that assignment raises TextChanged at once, and the
    ''' handler must skip the restored text instead of recording it as a new edit.
    ''' </summary>
    Private Sub TbxUndo()

        If tbxTextPossition <> 0 Then
            tbxTextchangeFlag = True         ' テキストの書き換えが発生
            tbxTextPossition = tbxTextPossition - 1
            ' The restored selection is the one captured right after the edit that produced this
            ' snapshot.
            TextBox1.Text = tbxUndoTable(tbxTextPossition).uText
            TextBox1.SelectionStart = tbxUndoTable(tbxTextPossition).uSelstart
            TextBox1.SelectionLength = tbxUndoTable(tbxTextPossition).uSellength
            ' Scrolling to the caret keeps the restored position visible after the whole text is
            ' replaced.
            TextBox1.ScrollToCaret()
        End If

        ' Undoできるかどうかチェック
        TbxCando()

    End Sub

    ''' <summary>
    ''' Steps forward only while snapshots remain past the current position; tbxUndoPossition marks
    ''' the last valid one.
    ''' </summary>
    Private Sub TbxRedo()
        If tbxTextPossition < tbxUndoPossition Then
            tbxTextchangeFlag = True    ' テキストの書き換えが発生
            tbxTextPossition = tbxTextPossition + 1
            TextBox1.Text = tbxUndoTable(tbxTextPossition).uText
            TextBox1.SelectionStart = tbxUndoTable(tbxTextPossition).uSelstart
            TextBox1.SelectionLength = tbxUndoTable(tbxTextPossition).uSellength
            TextBox1.ScrollToCaret()
        End If

        ' Undoできるかどうかチェック
        TbxCando()
    End Sub

    ''' <summary>
    ''' Records each user edit as a new snapshot. The position advances, the array is resized to end
    ''' exactly there, and tbxUndoPossition is pulled back to match, so a new edit after undos drops
    ''' the redo branch. Example: with snapshots 0 to 3, two undos leave position 1. A new edit then
    ''' writes snapshot 2, the array shrinks to 0..2, and Redo becomes disabled.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If (tbxTextchangeFlag = False) Then
            tbxTextPossition = tbxTextPossition + 1
            ReDim Preserve tbxUndoTable(tbxTextPossition)
            tbxUndoPossition = tbxTextPossition
            tbxUndoTable(tbxTextPossition).uSellength = TextBox1.SelectionLength()
            tbxUndoTable(tbxTextPossition).uSelstart = TextBox1.SelectionStart()
            tbxUndoTable(tbxTextPossition).uText = TextBox1.Text
        Else
            ' The change came from TbxUndo or TbxRedo. Clearing the flag here lets the next change
            ' be recorded again.
            tbxTextchangeFlag = False
        End If

        ' Undoできるかどうかチェック
        TbxCando()

    End Sub
    Private Sub ButtonEx_TbxUndo_Click(sender As Object, e As EventArgs) Handles ButtonEx_TbxUndo.Click
        TbxUndo()
    End Sub

    Private Sub ButtonEx_TbxRedo_Click(sender As Object, e As EventArgs) Handles ButtonEx_TbxRedo.Click
        TbxRedo()
    End Sub

    ''' <summary>
    ''' Enables the buttons from the two positions alone. It runs after every Undo, Redo and
    ''' TextChanged, so the buttons only offer steps within 0..tbxUndoPossition.
    ''' </summary>
    Private Sub TbxCando()
        '   ================
        ' (1) Undoデータstack関連
        '   ================

        ' [0]が開始時のテキストなので、
        ' それよりも前の時点に戻ることはできない

        If (tbxTextPossition <> 0) Then
            ButtonEx_TbxUndo.Enabled = True           ' Undo可
        Else
            ButtonEx_TbxUndo.Enabled = False         ' Undo不可
        End If

        ' 最後の[tbxUndoPossition]まで進んでいる場合は
        If (tbxTextPossition < tbxUndoPossition) Then
            ButtonEx_TbxRedo.Enabled = True           ' 先にできる
        Else
            ButtonEx_TbxRedo.Enabled = False         ' 先にできない
        End If

    End Sub

#End Region
#Region "▼RichUndo（元に戻す）"
    ''' <summary>
    ''' Same scheme as TbxUndo, with RichTextBox1's own position, limit and flag. Snapshots hold
    ''' only plain text and selection, so formatting is not restored by stepping back.
    ''' </summary>
    Private Sub rtbUndo()
        If (rtbTextPossition <> 0) Then
            rtbTextchangeFlag = True         ' テキストの書き換えが発生

            rtbTextPossition = rtbTextPossition - 1
            RichTextBox1.Text = rtbUndoTable(rtbTextPossition).uText
            RichTextBox1.SelectionStart = rtbUndoTable(rtbTextPossition).uSelstart
            RichTextBox1.SelectionLength = rtbUndoTable(rtbTextPossition).uSellength
            RichTextBox1.ScrollToCaret()
        End If

        ' Undoできるかどうかチェック
        RtbCanDo()

    End Sub

    Private Sub rtbRedo()
        ' Forward only while snapshots exist beyond rtbTextPossition.
        If rtbTextPossition < rtbUndoPossition Then
            rtbTextchangeFlag = True    ' テキストの書き換えが発生

            rtbTextPossition = rtbTextPossition + 1
            RichTextBox1.Text = rtbUndoTable(rtbTextPossition).uText
            RichTextBox1.SelectionStart = rtbUndoTable(rtbTextPossition).uSelstart
            RichTextBox1.SelectionLength = rtbUndoTable(rtbTextPossition).uSellength
            RichTextBox1.ScrollToCaret()
        End If

        ' Undoできるかどうかチェック
        RtbCanDo()
    End Sub

    ''' <summary>
    ''' Mirrors TextBox1_TextChanged: user edits truncate any redo entries and append a snapshot,
    ''' while changes made by rtbUndo or rtbRedo are skipped once.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged
        If (rtbTextchangeFlag = False) Then
            rtbTextPossition = rtbTextPossition + 1
            ReDim Preserve rtbUndoTable(rtbTextPossition)
            rtbUndoPossition = rtbTextPossition
            rtbUndoTable(rtbTextPossition).uSellength = RichTextBox1.SelectionLength()
            rtbUndoTable(rtbTextPossition).uSelstart = RichTextBox1.SelectionStart()
            rtbUndoTable(rtbTextPossition).uText = RichTextBox1.Text
        Else
            rtbTextchangeFlag = False
        End If

        ' Undoできるかどうかチェック
        RtbCanDo()

    End Sub

    Private Sub ButtonEx_RtbUndo_Click(sender As Object, e As EventArgs) Handles ButtonEx_RtbUnDo.Click
        rtbUndo()
    End Sub

    Private Sub ButtonEx_RtbRedo_Click(sender As Object, e As EventArgs) Handles ButtonEx_RtbReDo.Click
        rtbRedo()
    End Sub

    ''' <summary>
    ''' Same enabling rule as TbxCando, applied to the rich editor's buttons and positions.
    ''' </summary>
    Private Sub RtbCanDo()
        '   ================
        ' (1) Undoデータstack関連
        '   ================

        ' [0]が開始時のテキストなので、
        ' それよりも前の時点に戻ることはできない

        If (rtbTextPossition <> 0) Then
            ButtonEx_RtbUnDo.Enabled = True           ' Undo可
        Else
            ButtonEx_RtbUnDo.Enabled = False         ' Undo不可
        End If

        ' 最後の[rtbUndoPossition]まで進んでいる場合は
        If (rtbTextPossition < rtbUndoPossition) Then
            ButtonEx_RtbReDo.Enabled = True           ' 先にできる
        Else
            ButtonEx_RtbReDo.Enabled = False         ' 先にできない
        End If

    End Sub


#End Region
    'タブ間の処理を入れる
    Private Sub Dialog10_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation repaints and reapplies the CheckBoxFIX mode, which restarts Timer3
        ' unless edit priority is on.
        Me.Refresh()
        MeInputFixCheck()
    End Sub

    Private Sub Dialog10_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Stopping here means Timer3 only polls while the dialog is active; MeInputFixCheck starts
        ' it again on the next activation.
        Timer3.Stop()
    End Sub

    ''' <summary>
    ''' Polls the cursor. The state text contains '外部' when the cursor lies outside the dialog's
    ''' whole window rectangle, and Form1 is then activated, which deactivates this dialog and stops
    ''' the timer.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        'コントロールの領域内にマウスカーソルがあるかどうかを調べる
        If Me.GetWindowContainState(Me).Contains("外部") Then
            'マウスカーソルがコントロール上にない時
            Form1.Activate()
        End If
    End Sub

    ''' <summary>
    ''' コントロールの外枠を、クライアント座標系の
    ''' System.Drawing.Rectangleとして返す。
    ''' </summary>
    Private Function GetWindowRectangle(ctrl As Control) _
        As Rectangle

        'コントロールがフォームの場合
        If TypeOf ctrl Is Form Then
            ' For a form, Bounds.Location is in screen coordinates, so PointToClient turns it into
            ' an offset from the client origin, and the rectangle covers the whole window
            ' including title bar and borders. Example: a window at screen (100,100) with its
            ' client origin at (108,131) gives a rectangle starting at (-8,-31) with the full
            ' window size.
            Dim rect As New Rectangle(
                ctrl.PointToClient(ctrl.Bounds.Location),
                ctrl.Bounds.Size)
            Return rect
        End If

        'スクリーン座標をクライアント座標に変換
        Dim pnt As Point = ctrl.Parent.PointToScreen(
                                        ctrl.Bounds.Location)
        ' For a child control, Bounds.Location is relative to its parent, so it goes to screen
        ' coordinates through the parent and then into the control's own client coordinates.
        Dim rect2 As New Rectangle(
                        ctrl.PointToClient(pnt),
                        ctrl.Bounds.Size)

        Return rect2
    End Function

    ''' <summary>
    ''' コントロールのクライアント領域内にあるかしらべる。
    ''' </summary>
    Private Function GetClientContainState(ctrl As Control) As String
        ' Tests against ClientRectangle, whose origin is (0,0), so borders are not counted as
        ' inside.
        Return GetContainState(ctrl, ctrl.ClientRectangle)
    End Function

    ''' <summary>
    ''' コントロールの外枠の領域内にあるかしらべる。
    ''' </summary>
    Private Function GetWindowContainState(ctrl As Control) As String
        ' Tests against the outer window rectangle, so borders and the title bar count as inside.
        Return GetContainState(ctrl, GetWindowRectangle(ctrl))
    End Function

    ''' <summary>
    ''' Moves the screen cursor position into the control's client coordinates, the same space as
    ''' rect. The result is reported as text holding the rectangle, '内部' or '外部', and the point, and
    ''' callers search that text for the word.
    ''' </summary>
    Private Function GetContainState(ctrl As Control, rect As Rectangle) As String
        'クライアント座標のマウスカーソル位置を取得する
        Dim pnt As Point = ctrl.PointToClient(MousePosition)

        'マウスカーソルがコントロール上にあるか調べる
        Dim s As Boolean = rect.Contains(pnt)
        Dim s2 As String = String.Format("{0}" & vbLf & "{1} － {2}", rect, IIf(s, "内部", "外部"), pnt)
        Return s2
    End Function
#End Region
#Region "▼マウスクリックでフォーカス奪う"
#Region "▼一部のコントロールにフォーカス遷移させたくないとき"

    'マウスクリックでフォーカス奪うを無効に
    'してもーどを切り替える
    Private Sub CheckBoxFIX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFIX.CheckedChanged
        'テキスト編集モード中しか効かない
        MeInputFixCheck()
    End Sub

    ''' <summary>
    ''' When unchecked, Timer3 runs and a mouse leaving the dialog hands activation to Form1. When
    ''' checked, the timer stops and the dialog stays active. The label text follows the mode.
    ''' </summary>
    Private Sub MeInputFixCheck()
        'テキスト編集モード
        'キーボードフォーカス固定中か？
        If CheckBoxFIX.Checked <> True Then
            'マウスクリックでフォーカス奪う
            CheckBoxFIX.Text = "電卓優先"

            Timer3.Start()

        ElseIf CheckBoxFIX.Checked = True Then 'キーボードフォーカス固定中です。
            'マウスクリックでフォーカス奪わない
            CheckBoxFIX.Text = "編集優先"
            Timer3.Stop()
        End If
    End Sub
#End Region
#Region "▼クリップボードアクセス"
    'Cut操作
    Private Sub ToolStripMenuItemCut_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemTbxCut.Click,
        ToolStripMenuItemRtbCut.Click
        ' The menu items of both editors share this handler; Proc_TxtCut picks the editor from
        ' CheckBoxRTB.
        Proc_TxtCut()
    End Sub

    'Copy操作
    Private Sub ToolStripMenuItemCopy_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemTbxCopyText.Click,
        ToolStripMenuItemRtbCopyText.Click
        Proc_TxtCopy()
    End Sub
    'Paste操作
    Private Sub ToolStripMenuItemPaste_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemTbxPaste.Click,
        ToolStripMenuItemRtbPaste.Click
        Proc_TxtPaste()
    End Sub
#Region "▼プロシージャ"
    'Cut
    Private Sub Proc_TxtCut()

        ' With no selection, Cut takes the whole text and empties the editor; with a selection, it
        ' takes the selected substring and removes only that. Either way the editor's TextChanged
        ' records the removal as an undo step. Clipboard.SetText rejects an empty string, so
        ' nothing is written when the result is empty.
        Dim str1 As String
        str1 = ""

        If CheckBoxRTB.Checked = True Then                'RIDH TEXT BOX
            If RichTextBox1.SelectionLength = 0 Then            '選択が無い時
                str1 = RichTextBox1.Text
                RichTextBox1.Text = ""

            Else                                    'テキスト選択が確定している場合（何かが選択されている場合）
                str1 = RichTextBox1.Text.Substring _
                    (RichTextBox1.SelectionStart, RichTextBox1.SelectionLength)
                RichTextBox1.SelectedText = ""

            End If
        Else                                                'TEXT BOX
            If TextBox1.SelectionLength = 0 Then            '選択が無い時
                str1 = TextBox1.Text
                TextBox1.Text = ""

            Else                                    'テキスト選択が確定している場合（何かが選択されている場合）
                str1 = TextBox1.Text.Substring _
                    (TextBox1.SelectionStart, TextBox1.SelectionLength)
                TextBox1.SelectedText = ""

            End If
        End If

        If str1 <> "" Then
            Clipboard.SetText(str1)
        End If

        RTBselect()

    End Sub

    'Copy
    Private Sub Proc_TxtCopy()

        ' Same choice as Proc_TxtCut, but the text is left unchanged: the whole content when
        ' nothing is selected, otherwise the selected part.
        Dim str1 As String
        str1 = ""

        If CheckBoxRTB.Checked = True Then                'RIDH TEXT BOX
            If RichTextBox1.SelectionLength = 0 Then            '選択が無い時
                str1 = RichTextBox1.Text

            Else                                    'テキスト選択が確定している場合（何かが選択されている場合）
                str1 = RichTextBox1.Text.Substring _
                    (RichTextBox1.SelectionStart, RichTextBox1.SelectionLength)

            End If
        Else                                                'TEXT BOX
            If TextBox1.SelectionLength = 0 Then            '選択が無い時
                str1 = TextBox1.Text

            Else                                    'テキスト選択が確定している場合（何かが選択されている場合）
                str1 = TextBox1.Text.Substring _
                    (TextBox1.SelectionStart, TextBox1.SelectionLength)

            End If
        End If

        If str1 <> "" Then
            Clipboard.SetText(str1)
        End If

        RTBselect()

    End Sub
    'Paste
    Private Sub Proc_TxtPaste()

        ' Reading the clipboard can throw, for example while another process holds it. A failure
        ' shows a message and abandons the paste.
        Dim str1 As String = ""             'clipborad text 保持
        Dim n1, m1, m2 As String            '入れ替え用
        Dim n0 As Integer

        Try

            str1 = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show(
            "クリップボードの異常を検出しました。" & vbCrLf &
            "貼り付け機能は利用できません。",
            "RosettaCalc",
            MessageBoxButtons.OK,
             MessageBoxIcon.Error)
            Exit Sub
        End Try

        '自動で改行とタブを除去、WORD対応互換性scale
        str1 = str1.Replace(vbCrLf, "")
        str1 = str1.Replace(vbCr, "")
        str1 = str1.Replace(vbLf, "")
        str1 = str1.Replace(vbTab, "")


        '個別PASTE
        If str1 = "" Then Exit Sub

        n1 = ""                         '編集途中のText.Text 保持
        m1 = ""                         '入れ替え用
        m2 = ""                         '入れ替え用
        n0 = 0                          'selectionstart

        ' Without a selection, the text is spliced at the caret by hand and the caret is placed
        ' just after the inserted part. With a selection, SelectedText replaces it.
        If CheckBoxRTB.Checked = True Then
            If RichTextBox1.SelectionLength = 0 Then
                n0 = RichTextBox1.SelectionStart()
                n1 = RichTextBox1.Text

                ' Cases are tested in order, so in an empty editor caret 0 matches the first case;
                ' prepending and appending give the same result there. Middle example: text
                ' 'abcd', caret 2, paste 'XY' gives 'ab' + 'XY' + 'cd' = 'abXYcd' with the caret
                ' at 4.
                Select Case n0
                    Case Is = 0
                        '先頭のとき
                        n1 = str1 & n1
                        n0 = str1.Length
                    Case Is = n1.Length
                        '末尾
                        n1 = n1 & str1
                        n0 = n1.Length
                    Case Else
                        '中部
                        m1 = n1.Substring(0, n0)
                        m2 = n1.Substring(n0, n1.Length - n0)
                        n1 = m1 & str1 & m2
                        n0 = n0 + str1.Length
                End Select

                ' A single Text assignment raises one TextChanged, so the whole paste becomes one
                ' undo step.
                RichTextBox1.Text = n1
                RichTextBox1.SelectionStart = n0
            Else                                    'テキスト選択が確定している場合（何かが選択されている場合）
                RichTextBox1.SelectedText = str1
            End If

        Else

            If TextBox1.SelectionLength = 0 Then
                n0 = TextBox1.SelectionStart()
                n1 = TextBox1.Text

                Select Case n0
                    Case Is = 0
                        '先頭のとき
                        n1 = str1 & n1
                        n0 = str1.Length
                    Case Is = n1.Length
                        '末尾
                        n1 = n1 & str1
                        n0 = n1.Length
                    Case Else
                        '中部
                        m1 = n1.Substring(0, n0)
                        m2 = n1.Substring(n0, n1.Length - n0)
                        n1 = m1 & str1 & m2
                        n0 = n0 + str1.Length
                End Select

                TextBox1.Text = n1
                TextBox1.SelectionStart = n0
            Else                                    'テキスト選択が確定している場合（何かが選択されている場合）
                TextBox1.SelectedText = str1
            End If

        End If
    End Sub

#End Region
    ''' <summary>
    ''' Sets only ToolStripMenuItemTbxPaste, enabling it when the clipboard holds text. A read
    ''' failure shows the same message as Proc_TxtPaste and disables the item, and the menu still
    ''' opens.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        'paste操作のみControl

        Dim str1 As String = ""
        Try
            str1 = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show(
                "クリップボードの異常を検出しました。" & vbCrLf &
                "貼り付け機能は利用できません。",
                "RosettaCalc",
                MessageBoxButtons.OK,
                MessageBoxIcon.Error)

            ToolStripMenuItemTbxPaste.Enabled = False
            Exit Sub
        End Try

        If str1 = "" Then
            ToolStripMenuItemTbxPaste.Enabled = False
        Else
            ToolStripMenuItemTbxPaste.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Changing tabs refocuses the visible editor so typing continues there.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        'マウスポインタがコントロールに入った状態にする
        RTBselect()

    End Sub

#End Region
#End Region
#Region "文字列作成　制御文字　筆記体操作"
    '***************************************************
    '*　クリックされたコントロール名からキーコード取得
    '***************************************************


    Private Sub ButtonEx_NQSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_NQSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' CInt turns the '&H' literal into a code point and ChrW makes it one character. The
        ' character is written into both editors, each at its own selection and replacing any
        ' selected text. The hidden editor changes too, and each editor's TextChanged records an
        ' undo step.
        n1 = ChrW(CInt("&H2000"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1

    End Sub
    Private Sub ButtonEx_MQSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_MQSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' Same two-editor insertion with code point U+2001.
        n1 = ChrW(CInt("&H2001"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_ENSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_ENSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' U+2002, inserted into both editors like the other space buttons.
        n1 = ChrW(CInt("&H2002"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub

    Private Sub ButtonEx_EMSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_EMSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' U+2003, same pattern.
        n1 = ChrW(CInt("&H2003"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub


    Private Sub ButtonEx_3MSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_3MSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' U+2004 through U+200B follow in this and the next buttons, one code point per button.
        n1 = ChrW(CInt("&H2004"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_4MSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_4MSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H2005"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_6MSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_6MSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H2006"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_FSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_FSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H2007"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub

    Private Sub ButtonEx_PSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_PSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H2008"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub

    Private Sub ButtonEx_THSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_THSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H2009"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_HSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_HSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H200A"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub

    Private Sub ButtonEx_ZWSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_ZWSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H200B"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_NBSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_NBSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' U+00A0 lies outside the U+2000 block used by the buttons above, but it is inserted the
        ' same way.
        n1 = ChrW(CInt("&H00A0"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_NNBSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_NNBSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H202F"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_MMSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_MMSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        n1 = ChrW(CInt("&H205F"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_IDSP_Click(sender As Object, e As EventArgs) Handles ButtonEx_IDSP.Click
        'n1     :SPACE CODE
        Dim n1 As String
        ' U+3000, the last of the space buttons.
        n1 = ChrW(CInt("&H3000"))    'SPACE CODE
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub

    ''' <summary>
    ''' From here the buttons insert hyphen and dash characters, using the same both-editor
    ''' insertion as the space buttons.
    ''' </summary>
    Private Sub ButtonEx_002D_Click(sender As Object, e As EventArgs) Handles ButtonEx_002D.Click
        Dim n1 As String
        n1 = ChrW(CInt("&H002D"))    ' "-"
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_00AD_Click(sender As Object, e As EventArgs) Handles ButtonEx_00AD.Click
        Dim n1 As String
        ' U+00AD, inserted into both editors at their current selections.
        n1 = ChrW(CInt("&H00AD"))
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_2010_Click(sender As Object, e As EventArgs) Handles ButtonEx_2010.Click
        Dim n1 As String
        n1 = ChrW(CInt("&H2010"))    '   - 
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_2011_Click(sender As Object, e As EventArgs) Handles ButtonEx_2011.Click
        Dim n1 As String
        n1 = ChrW(CInt("&H2011"))    '  ‑ 
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub

    Private Sub ButtonEx_2012_Click(sender As Object, e As EventArgs) Handles ButtonEx_2012.Click
        Dim n1 As String
        n1 = ChrW(CInt("&H2012"))
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
    Private Sub ButtonEx_2013_Click(sender As Object, e As EventArgs) Handles ButtonEx_2013.Click
        Dim n1 As String
        ' U+2013 closes the dash series; each insertion adds one snapshot to both undo histories.
        n1 = ChrW(CInt("&H2013"))    '  – 
        RichTextBox1.SelectedText = n1
        TextBox1.SelectedText = n1
    End Sub
#End Region

End Class
