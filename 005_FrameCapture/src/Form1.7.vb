' Handles the frame window's controls: it pads and syncs the numbering digit count and interval
' across four sets of duplicate controls, nudges the window's position, edges and inner splitters
' by single pixels, and shows or hides the FormTarget overlay over the window. It also runs the
' options dialog and applies its results, and moves or resizes the window so that PictureBox1
' lands where the options ask. The d2EXIST flag records whether the overlay should be visible, and
' Scope_reSHOW rebuilds the overlay after dialogs and moves. Many handlers end with
' ButtonShutterSelector, and option and centering work ends with ShutterResetter, so the shutter
' controls are refreshed after each change.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '新しいスティールイメージを取得するためのプロパティ

    'オプション設定結果を記憶するための変数

    '　上記optRBTctD,optRBTctX,optRBTctWは、niceScope()用にPublicのままとする

    '上記optCHKsz,optCHKpt,optCHKctは、このフォーム内での扱い専用

    '内容が同一で後に参照という属性のコントロール配列にしておくため

    Private Function NumbersCheck(ByRef txt As String) As Boolean
        ' Every character must be a digit, or the function returns False and leaves txt as it is.
        ' An empty string passes this check and is then padded, so "" with a digit count of 3
        ' becomes "000".
        Dim chrs As Char = Nothing
        For Each chrs In txt
            If Char.IsDigit(chrs) Then Continue For Else Return False
        Next

        ' Because txt is ByRef, the padding reaches the caller's variable: "7" with
        ' NumericUpDownKeta1 at 3 becomes "007".
        If txt.Length < NumericUpDownKeta1.Value Then
            Do
                txt = "0" & txt
            Loop Until txt.Length = NumericUpDownKeta1.Value
        End If

        ' If the text is longer than the digit count, Substring(1, n) drops the first character
        ' and keeps the next n characters. For example, "1234" with n = 3 becomes "234".
        If txt.Length > NumericUpDownKeta1.Value Then
            txt = txt.Substring(1, CInt(NumericUpDownKeta1.Value))
        End If
        ' True is returned only after padding or trimming, so on success the caller always holds
        ' text of the digit count's length.
        Return True
    End Function

    ''' <summary>
    ''' Shared handler for the four digit-count spinners. It refits the matching numbering text box
    ''' to the new length and then copies the value to the other three spinners, so every set shows
    ''' the same count.
    ''' </summary>
    Private Sub NumericUpDownKeta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownKeta1.ValueChanged, NumericUpDownKeta2.ValueChanged, NumericUpDownKeta3.ValueChanged, NumericUpDownKeta4.ValueChanged
        Dim cnt As Integer

        ' Before initialization is done, the arrays are not used, so value changes made while the
        ' form is being built are ignored.
        If Not Initialized Then
            Return
        End If

        ' If the sender's name matches no array entry, current stays 0, the first spinner is
        ' skipped in the copy loop, and no text box is refit.
        Dim nmud As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim current As Integer = Nothing
        For cnt = 0 To NMUDKs.Length - 1
            If nmud.Name = NMUDKs(cnt).Name Then
                current = cnt
                ' The Text and SelectionStart properties are passed ByRef, so VB writes the padded
                ' or trimmed text and any new caret position back into the text box when the call
                ' returns.
                NumbersLengthChange(TBNBs(current).Text, NMUDKs(current).Value, TBNBs(current).SelectionStart)
                Exit For
            End If
        Next cnt

        ' Setting a sibling's Value raises that sibling's ValueChanged, which runs this handler
        ' again. The nesting stops because NumericUpDown raises the event only when the value
        ' actually changes, and each sibling already holds the new value.
        For cnt = 0 To NMUDKs.Length - 1
            If cnt <> current Then
                NMUDKs(cnt).Value = nmud.Value
            End If
        Next cnt
    End Sub

    ''' <summary>
    ''' Pads txt with leading zeros up to L characters, or trims it to L characters. P is changed
    ''' only when trimming, and is then set to L so the caret sits at the end of the shortened text.
    ''' </summary>
    Private Sub NumbersLengthChange(ByRef txt As String, ByVal L As Integer, ByRef P As Integer)
        ' The Do loop runs at least once, which is why it sits inside the length test. Without the
        ' test, text that already has length L would gain a zero.
        If txt.Length < L Then
            Do
                txt = "0" & txt
            Loop Until txt.Length = L
        End If

        ' Trimming skips the first character, so "01234" with L = 4 becomes "1234".
        If txt.Length > L Then
            txt = txt.Substring(1, L)
            P = L
        End If
        Return
    End Sub

    ''' <summary>
    ''' Does the same as the digit-count handler for the four interval spinners, but only copies the
    ''' value across, because no text depends on it.
    ''' </summary>
    Private Sub NumericUpDownSec_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSec1.ValueChanged, NumericUpDownSec2.ValueChanged, NumericUpDownSec3.ValueChanged, NumericUpDownSec4.ValueChanged
        Dim cnt As Integer

        If Not Initialized Then
            Return
        End If

        ' If the sender's name is not found, current stays 0 and the first spinner is left out of
        ' the copy.
        Dim nmud As NumericUpDown = DirectCast(sender, NumericUpDown)
        Dim current As Integer = 0
        For cnt = 0 To NMUDSs.Length - 1
            If nmud.Name = NMUDSs(cnt).Name Then
                current = cnt
                Exit For
            End If
        Next
        ' Setting the same Value on the siblings ends the re-entry, because the event does not
        ' fire again for an unchanged value.
        For cnt = 0 To NMUDSs.Length - 1
            If cnt <> current Then
                NMUDSs(cnt).Value = nmud.Value
            End If
        Next cnt
        Return
    End Sub

    ''' <summary>
    ''' Toggles the FormTarget overlay. Whether it is open is decided by searching
    ''' Application.OpenForms for its name, not by trusting the d2EXIST flag, and the flag is then
    ''' set to match the new state.
    ''' </summary>
    Private Sub ButtonTargetScope_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonTargetScope1.Click, ButtonTargetScope2.Click, ButtonTargetScope3.Click, ButtonTargetScope4.Click
        Dim d2 As Form
        Dim d2HIDE As Boolean = False

        ' Accessing My.Forms.FormTarget here creates the default instance if none exists. The name
        ' comparison only tells whether a form with that name is currently open.
        For Each d2 In My.Application.OpenForms
            If d2.Name = My.Forms.FormTarget.Name Then
                d2HIDE = True
            End If
        Next d2

        ' The overlay is open, so this branch closes it and labels all four buttons to show it
        ' next time. Disposing lets My.Forms create a fresh instance on the next access.
        If d2HIDE = True Then
            ButtonTargetScope1.Text = "照準を" & vbNewLine & "表示"
            ButtonTargetScope2.Text = "照準を" & vbNewLine & "表示"
            ButtonTargetScope3.Text = "照準を" & vbNewLine & "表示"
            ButtonTargetScope4.Text = "照準を" & vbNewLine & "表示"
            My.Forms.FormTarget.Close()
            My.Forms.FormTarget.Dispose()
            d2EXIST = False
        Else
            ' The overlay is closed, so this branch places it exactly over this window, with the
            ' same location and size, before showing it, and labels all four buttons to hide it
            ' next time.
            ButtonTargetScope1.Text = "照準を" & vbNewLine & "消去"
            ButtonTargetScope2.Text = "照準を" & vbNewLine & "消去"
            ButtonTargetScope3.Text = "照準を" & vbNewLine & "消去"
            ButtonTargetScope4.Text = "照準を" & vbNewLine & "消去"
            My.Forms.FormTarget.Location = Me.Location
            My.Forms.FormTarget.Size = Me.Size
            My.Forms.FormTarget.Show()
            d2EXIST = True
        End If

        ButtonTargetScope1.Refresh()
        ButtonTargetScope2.Refresh()
        ButtonTargetScope3.Refresh()
        ButtonTargetScope4.Refresh()

        ' Showing the overlay can take activation, so this window is reactivated afterwards and
        ' keeps keyboard input for the nudge keys.
        Me.Activate()
        ButtonShutterSelector()
    End Sub

    ''' <summary>
    ''' Realigns an open overlay with this window after a move or resize. Nothing happens to the
    ''' overlay when it is not open, but this window is still reactivated.
    ''' </summary>
    Private Sub Scope_reDraw()
        Dim d2 As Form
        Dim d2EXISTS As Boolean = False
        Dim d2PBSZ As System.Drawing.Size

        For Each d2 In My.Application.OpenForms
            If d2.Name = My.Forms.FormTarget.Name Then
                d2EXISTS = True
            End If
        Next d2

        If d2EXISTS = True Then
            My.Forms.FormTarget.Location = Me.Location
            My.Forms.FormTarget.Size = Me.Size
            My.Forms.FormTarget.Refresh()
            ' The overlay's picture box is made 2 pixels larger than PictureBox1 in each
            ' dimension, so 640×480 becomes 642×482.
            d2PBSZ.Width = Me.PictureBox1.Size.Width + 2
            d2PBSZ.Height = Me.PictureBox1.Size.Height + 2
            My.Forms.FormTarget.PictureBox1.Size = d2PBSZ
            My.Forms.FormTarget.Opacity = optTargetOpacity
            My.Forms.FormTarget.Refresh()
        End If
        Me.Activate()
    End Sub


    ''' <summary>
    ''' Rebuilds the overlay only when d2EXIST says it should be visible. Any open instance is
    ''' closed and disposed, and a new one is shown at this window's location and size, with the
    ''' same picture box sizing and opacity as Scope_reDraw.
    ''' </summary>
    Public Sub Scope_reSHOW()  '再開する
        If d2EXIST = True Then
            Dim d2 As Form
            Dim d2EXISTS As Boolean = False
            Dim d2PBSZ As System.Drawing.Size
            For Each d2 In My.Application.OpenForms
                If d2.Name = My.Forms.FormTarget.Name Then
                    d2EXISTS = True
                End If
            Next d2
            ' Closing and disposing first makes the following My.Forms access produce a new
            ' instance, so the overlay is recreated instead of reused.
            If d2EXISTS Then
                My.Forms.FormTarget.Close()
                My.Forms.FormTarget.Dispose()

            End If
            My.Forms.FormTarget.Location = Me.Location
            My.Forms.FormTarget.Size = Me.Size
            ' d2_ESCAPE is set before Show, so it is already true while Show raises the new form's
            ' load events, and it is set again afterwards.
            d2_ESCAPE = True
            My.Forms.FormTarget.Show()
            d2_ESCAPE = True
            d2PBSZ.Width = Me.PictureBox1.Size.Width + 2
            d2PBSZ.Height = Me.PictureBox1.Size.Height + 2
            My.Forms.FormTarget.PictureBox1.Size = d2PBSZ
            My.Forms.FormTarget.Opacity = optTargetOpacity
            My.Forms.FormTarget.Refresh()
            Me.Activate()
        End If
    End Sub

    ''' <summary>
    ''' Closes the overlay if it is open and always resets d2EXIST and the four button labels, even
    ''' when no overlay was found.
    ''' </summary>
    Private Sub Scope_Dispo()

        'ターゲット(formTarget)が存在するか探る
        Dim d2 As Form
        Dim d2EXISTS As Boolean = False
        For Each d2 In My.Application.OpenForms
            If d2.Name = My.Forms.FormTarget.Name Then
                d2EXISTS = True
            End If
        Next d2

        If d2EXISTS = True Then
            My.Forms.FormTarget.Close()
            My.Forms.FormTarget.Dispose()
        End If

        ' d2EXIST is cleared here, so a later Scope_reSHOW will not bring the overlay back.
        d2EXIST = False
        ButtonTargetScope1.Text = "照準を" & vbNewLine & "表示"
        ButtonTargetScope2.Text = "照準を" & vbNewLine & "表示"
        ButtonTargetScope3.Text = "照準を" & vbNewLine & "表示"
        ButtonTargetScope4.Text = "照準を" & vbNewLine & "表示"
        ButtonTargetScope1.Refresh()
        ButtonTargetScope2.Refresh()
        ButtonTargetScope3.Refresh()
        ButtonTargetScope4.Refresh()
    End Sub

    ''' <summary>
    ''' While Alt, Shift or Ctrl is held, an arrow key pressed on any of these buttons or check
    ''' boxes moves the window by one pixel. Other keys, and arrows pressed without a modifier, are
    ''' left alone.
    ''' </summary>
    Private Sub ButtonS_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) _
    Handles ButtonTargetScope1.PreviewKeyDown, ButtonSaveFolder1.PreviewKeyDown, ButtonOTD.PreviewKeyDown, ButtonOTU.PreviewKeyDown _
    , ButtonITU.PreviewKeyDown, ButtonITD.PreviewKeyDown, ButtonOLL.PreviewKeyDown, ButtonOLR.PreviewKeyDown _
    , ButtonILL.PreviewKeyDown, ButtonILR.PreviewKeyDown, ButtonORR.PreviewKeyDown, ButtonORL.PreviewKeyDown _
    , ButtonIRL.PreviewKeyDown, ButtonIRR.PreviewKeyDown, ButtonOBU.PreviewKeyDown, ButtonOBD.PreviewKeyDown _
    , ButtonIBU.PreviewKeyDown, ButtonIBD.PreviewKeyDown, ButtonOpenFolder1.PreviewKeyDown, ButtonTargetScope2.PreviewKeyDown _
    , ButtonOpenFolder2.PreviewKeyDown, ButtonSaveFolder2.PreviewKeyDown, ButtonTargetScope3.PreviewKeyDown, ButtonOpenFolder3.PreviewKeyDown _
    , ButtonSaveFolder3.PreviewKeyDown, ButtonTargetScope4.PreviewKeyDown, ButtonOpenFolder4.PreviewKeyDown, ButtonSaveFolder4.PreviewKeyDown _
    , ButtonExTimer1.PreviewKeyDown, ButtonExTimer2.PreviewKeyDown, ButtonExTimer3.PreviewKeyDown, ButtonExTimer4.PreviewKeyDown _
    , CheckBoxCursor1.PreviewKeyDown, CheckBoxCursor2.PreviewKeyDown, CheckBoxCursor3.PreviewKeyDown, CheckBoxCursor4.PreviewKeyDown _
    , CheckBoxFullScreen1.PreviewKeyDown, CheckBoxFullScreen2.PreviewKeyDown, CheckBoxFullScreen3.PreviewKeyDown, CheckBoxFullScreen4.PreviewKeyDown _
    , ButtonShutter1.PreviewKeyDown, ButtonShutter2.PreviewKeyDown, ButtonShutter3.PreviewKeyDown, ButtonShutter4.PreviewKeyDown _
    , ButtonOption1.PreviewKeyDown, ButtonOption2.PreviewKeyDown, ButtonOption3.PreviewKeyDown, ButtonOption4.PreviewKeyDown _
    , ButtonDiagPic1.PreviewKeyDown, ButtonDiagPic2.PreviewKeyDown, ButtonDiagPic3.PreviewKeyDown, ButtonDiagPic4.PreviewKeyDown


        ' Control.ModifierKeys reads the current keyboard state, not the event's own flags. Each
        ' modifier is tested separately, so combinations such as Ctrl+Shift also count.
        If (Control.ModifierKeys And Keys.Alt) = Keys.Alt _
        Or (Control.ModifierKeys And Keys.Shift) = Keys.Shift _
        Or (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            ' Screen Y grows downward, so Up subtracts 1 from Y. Point is a structure, so the copy
            ' is changed and then assigned back to Location.
            Dim cP As Point = Me.Location  'System.Drawing.Point
            Select Case e.KeyCode
                Case Keys.Up
                    cP.Y -= 1
                    Me.Location = cP
                Case Keys.Down
                    cP.Y += 1
                    Me.Location = cP
                Case Keys.Right
                    cP.X += 1
                    Me.Location = cP
                Case Keys.Left
                    cP.X -= 1
                    Me.Location = cP
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same one-pixel nudge for the format and side radio buttons. Only Alt or Ctrl trigger it
    ''' here, so Shift with an arrow keeps its normal behavior on these controls.
    ''' </summary>
    Private Sub RadioButtonS_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) _
    Handles RB_tif1.PreviewKeyDown, RB_png1.PreviewKeyDown, RB_jpg1.PreviewKeyDown, RB_gif1.PreviewKeyDown, RB_bmp1.PreviewKeyDown _
    , RadioButton_R1.PreviewKeyDown, RadioButton_T1.PreviewKeyDown, RadioButton_L1.PreviewKeyDown, RadioButton_B1.PreviewKeyDown _
    , RB_tif2.PreviewKeyDown, RB_png2.PreviewKeyDown, RB_jpg2.PreviewKeyDown, RB_gif2.PreviewKeyDown, RB_bmp2.PreviewKeyDown _
    , RB_tif3.PreviewKeyDown, RB_png3.PreviewKeyDown, RB_jpg3.PreviewKeyDown, RB_gif3.PreviewKeyDown, RB_bmp3.PreviewKeyDown _
    , RB_tif4.PreviewKeyDown, RB_png4.PreviewKeyDown, RB_jpg4.PreviewKeyDown, RB_gif4.PreviewKeyDown, RB_bmp4.PreviewKeyDown _
    , RadioButton_L2.PreviewKeyDown, RadioButton_T2.PreviewKeyDown, RadioButton_B2.PreviewKeyDown, RadioButton_R2.PreviewKeyDown
        ' With neither Alt nor Ctrl held, the arrow key is left to the radio button group.
        If (Control.ModifierKeys And Keys.Alt) = Keys.Alt Or (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Dim cP As System.Drawing.Point = Me.Location
            Select Case e.KeyCode
                Case Keys.Up
                    cP.Y -= 1
                    Me.Location = cP
                Case Keys.Down
                    cP.Y += 1
                    Me.Location = cP
                Case Keys.Right
                    cP.X += 1
                    Me.Location = cP
                Case Keys.Left
                    cP.X -= 1
                    Me.Location = cP
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same nudge for the file name and numbering text boxes, again without Shift, so Shift+arrow
    ''' text selection is not affected.
    ''' </summary>
    Private Sub TextBoxS_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles TextBoxFileName1.PreviewKeyDown, TextBoxNumbering1.PreviewKeyDown, TextBoxFileName2.PreviewKeyDown, TextBoxNumbering2.PreviewKeyDown, TextBoxFileName3.PreviewKeyDown, TextBoxNumbering3.PreviewKeyDown, TextBoxFileName4.PreviewKeyDown, TextBoxNumbering4.PreviewKeyDown
        If (Control.ModifierKeys And Keys.Alt) = Keys.Alt Or (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Dim cP As System.Drawing.Point = Me.Location
            Select Case e.KeyCode
                Case Keys.Up
                    cP.Y -= 1
                    Me.Location = cP
                Case Keys.Down
                    cP.Y += 1
                    Me.Location = cP
                Case Keys.Right
                    cP.X += 1
                    Me.Location = cP
                Case Keys.Left
                    cP.X -= 1
                    Me.Location = cP
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The spinners use KeyDown rather than PreviewKeyDown. Alt or Ctrl with an arrow moves the
    ''' window, but the event is not marked handled, so the spinner may still react to the key.
    ''' </summary>
    Private Sub NumericUpDownS_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDownKeta1.KeyDown, NumericUpDownKeta2.KeyDown, NumericUpDownKeta3.KeyDown, NumericUpDownKeta4.KeyDown, NumericUpDownSec1.KeyDown, NumericUpDownSec2.KeyDown, NumericUpDownSec3.KeyDown, NumericUpDownSec4.KeyDown
        If (Control.ModifierKeys And Keys.Alt) = Keys.Alt Or (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            Dim cP As System.Drawing.Point = Me.Location
            Select Case e.KeyCode
                Case Keys.Up
                    cP.Y -= 1
                    Me.Location = cP
                Case Keys.Down
                    cP.Y += 1
                    Me.Location = cP
                Case Keys.Right
                    cP.X += 1
                    Me.Location = cP
                Case Keys.Left
                    cP.X -= 1
                    Me.Location = cP
            End Select
        End If
    End Sub

    ''' <summary>
    ''' After any edge or splitter adjustment button is released, the shutter controls are
    ''' reselected, because clicking the button moved focus onto it.
    ''' </summary>
    Private Sub ButtonWAKUs_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles ButtonOTD.MouseUp, ButtonOTU.MouseUp, ButtonITU.MouseUp, ButtonITD.MouseUp _
    , ButtonOLL.MouseUp, ButtonOLR.MouseUp, ButtonILL.MouseUp, ButtonILR.MouseUp, ButtonORR.MouseUp, ButtonORL.MouseUp _
    , ButtonIRL.MouseUp, ButtonIRR.MouseUp, ButtonOBU.MouseUp, ButtonOBD.MouseUp, ButtonIBU.MouseUp, ButtonIBD.MouseUp
        ButtonShutterSelector()
    End Sub

    ''' <summary>
    ''' The inner buttons shift one splitter by a single pixel. SplitContainer throws if the
    ''' distance leaves its allowed range, so holding one button against a limit can fail.
    ''' </summary>
    Private Sub ButtonIBU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIBU.Click
        SplitContainer_B.SplitterDistance -= 1
    End Sub
    Private Sub ButtonIBD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIBD.Click
        SplitContainer_B.SplitterDistance += 1
    End Sub
    Private Sub ButtonITU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonITU.Click
        SplitContainer_T.SplitterDistance -= 1
    End Sub
    Private Sub ButtonITD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonITD.Click
        SplitContainer_T.SplitterDistance += 1
    End Sub
    Private Sub ButtonILL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonILL.Click
        SplitContainer_L.SplitterDistance -= 1
    End Sub
    Private Sub ButtonILR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonILR.Click
        SplitContainer_L.SplitterDistance += 1
    End Sub
    Private Sub ButtonIRL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIRL.Click
        SplitContainer_R.SplitterDistance -= 1
    End Sub
    Private Sub ButtonIRR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonIRR.Click
        SplitContainer_R.SplitterDistance += 1
    End Sub

    ''' <summary>
    ''' The outer buttons move one window edge by a single pixel while keeping the opposite edge
    ''' still. ChgByPG is set first to mark the coming size change as one made by the program.
    ''' </summary>
    Private Sub ButtonOTD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOTD.Click
        ChgByPG = True
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.Y += 1
        Me.Location = cP
        ' Moving the top edge down means adding 1 to Y and removing 1 from Height, so the bottom
        ' edge stays where it was.
        Me.Height -= 1

    End Sub
    Private Sub ButtonOTU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOTU.Click
        ChgByPG = True
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.Y -= 1
        Me.Location = cP
        Me.Height += 1
    End Sub
    ''' <summary>
    ''' Bottom and right edge changes only need the size to change, because the top-left corner does
    ''' not move.
    ''' </summary>
    Private Sub ButtonOBD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOBD.Click
        ChgByPG = True
        Me.Height += 1
    End Sub
    Private Sub ButtonOBU_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOBU.Click
        ChgByPG = True
        Me.Height -= 1
    End Sub
    ''' <summary>
    ''' Moving the left edge left is the mirror of the top edge: X goes down by 1 and Width goes up
    ''' by 1.
    ''' </summary>
    Private Sub ButtonOLL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOLL.Click
        ChgByPG = True
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X -= 1
        Me.Location = cP
        Me.Width += 1
    End Sub
    Private Sub ButtonOLR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOLR.Click
        ChgByPG = True
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X += 1
        Me.Location = cP
        Me.Width -= 1
    End Sub
    Private Sub ButtonORL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonORL.Click
        ChgByPG = True
        Me.Width -= 1
    End Sub
    Private Sub ButtonORR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonORR.Click
        ChgByPG = True
        Me.Width += 1
    End Sub

    ''' <summary>
    ''' These move buttons, duplicated on each of the four sets, shift the whole window by one pixel
    ''' without changing its size, and ChgByPG is not set.
    ''' </summary>
    Private Sub ButtonMTP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMTP1.Click, ButtonMTP2.Click, ButtonMTP3.Click, ButtonMTP4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.Y -= 1
        Me.Location = cP
    End Sub
    Private Sub ButtonMBT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBT1.Click, ButtonMBT2.Click, ButtonMBT3.Click, ButtonMBT4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.Y += 1
        Me.Location = cP
    End Sub
    Private Sub ButtonMLF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMLF1.Click, ButtonMLF2.Click, ButtonMLF3.Click, ButtonMLF4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X -= 1
        Me.Location = cP

    End Sub
    Private Sub ButtonMRT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMRT1.Click, ButtonMRT2.Click, ButtonMRT3.Click, ButtonMRT4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X += 1
        Me.Location = cP
    End Sub
    ''' <summary>
    ''' The diagonal buttons change both coordinates at once, for example up-left is X−1 and Y−1.
    ''' </summary>
    Private Sub ButtonMTL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMTL1.Click, ButtonMTL2.Click, ButtonMTL3.Click, ButtonMTL4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X -= 1
        cP.Y -= 1
        Me.Location = cP
    End Sub
    Private Sub ButtonMTR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMTR1.Click, ButtonMTR2.Click, ButtonMTR3.Click, ButtonMTR4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X += 1
        cP.Y -= 1
        Me.Location = cP
    End Sub
    Private Sub ButtonMBL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBL1.Click, ButtonMBL2.Click, ButtonMBL3.Click, ButtonMBL4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X -= 1
        cP.Y += 1
        Me.Location = cP
    End Sub
    Private Sub ButtonMBR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMBR1.Click, ButtonMBR2.Click, ButtonMBR3.Click, ButtonMBR4.Click
        Dim cP As Point = Me.Location  'Form1のある座標を書き換え
        cP.X += 1
        cP.Y += 1
        Me.Location = cP
    End Sub

    ''' <summary>
    ''' Asks whether to center the capture area on the screen (Yes), hand off to window target
    ''' selection in FormOptions (No), or abandon (Cancel). Only Yes goes on to the confirmation and
    ''' the move.
    ''' </summary>
    Private Sub ButtonCTR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCTR1.Click, ButtonCTR2.Click, ButtonCTR3.Click, ButtonCTR4.Click

        Dim result As DialogResult = MessageBox.Show("画面の中央へ移動するか、" & vbNewLine & _
        "選択するウインドウを対象にするかが選べます。" & vbNewLine & vbNewLine & _
        "はい……………中央へ移動" & vbNewLine & _
        "いいえ…………対象を選択" & vbNewLine & _
        "キャンセル……処理を撤回", _
       "移動先の確認", _
       MessageBoxButtons.YesNoCancel, _
       MessageBoxIcon.Information, _
       MessageBoxDefaultButton.Button1)

        ' Closing the dialog with its close box returns Cancel for a Yes/No/Cancel box, so that
        ' ends here too.
        Select Case result
            Case DialogResult.Yes
            Case DialogResult.No
                My.Forms.FormOptions.TaisyouSentaku()
                Return
            Case DialogResult.Cancel
                Return
        End Select

        '中央化の対象はオプションの設定内容に従う
        Dim kta As String = ""
        ' Select Case True takes the first option flag that is true, checked in the order display,
        ' maximum work area, work area. If none is set, kta stays empty and the message shows no
        ' area name.
        Select Case True
            Case CBool(optRBTctD)
                kta = "ディスプレイの中央"
            Case CBool(optRBTctX)
                kta = "最大作業域の中央"
            Case CBool(optRBTctW)
                kta = "作業領域の中央"

        End Select

        ' A second confirmation names the chosen area. A No here only shows a cancellation notice,
        ' but the shutter reset and overlay rebuild below still run.
        Dim result1 As DialogResult = MessageBox.Show("撮影対象域が、画面の中央" & vbNewLine & "（" & kta & "）になるよう、全体を移動します。" & vbNewLine & vbNewLine & _
      "中央の位置の詳細は、オプション画面で選択できます。" & vbNewLine & "このまま移動してよろしいですか？", _
       "中央へ移動", _
       MessageBoxButtons.YesNo, _
       MessageBoxIcon.Question, _
       MessageBoxDefaultButton.Button1)

        If result1 = DialogResult.Yes Then
            move2centerScreen()
        Else
            MessageBox.Show("移動はキャンセルされました。", _
                "中央へ移動", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
        End If
        ' After this point the window may have moved, so the shutter state, activation and overlay
        ' are refreshed in that order, and the overlay is rebuilt at the new location.
        ShutterResetter()

        Me.Refresh()
        Me.Activate()
        ButtonShutterSelector()

        d2_ESCAPE = True
        Scope_reSHOW()
        Return
    End Sub

    ''' <summary>
    ''' Resizes the window so that PictureBox1's client area reaches the size set in the options, by
    ''' adding the difference to the window's size. For example, with a 400×300 picture, a 640×480
    ''' request and a 500×420 window, the difference is 240×180 and the window becomes 740×600.
    ''' </summary>
    Public Sub sizeResize()

        'オプションの数値を単独で設定
        Dim optSZ As New System.Drawing.Size(optNUMszW, optNUMszH)
        'フォームの現在のサイズを設定（繰り返し処理のため再設定）（Form1の場合）
        Dim newMe As System.Drawing.Size = Me.Size
        'PictureBox1の現在のサイズを設定（繰り返し処理のため再設定）（Form1の場合）
        Dim pbRect As System.Drawing.Rectangle = PictureBox1.ClientRectangle
        ' The client rectangle is used so that borders are left out, and a negative difference
        ' shrinks the window.
        Dim LenedPBSZ As System.Drawing.Size = pbRect.Size
        'PictureBox1のサイズからオプションの数値を差し引き、Form1からの差を設定
        Dim diffSZ As New System.Drawing.Size(optSZ.Width - LenedPBSZ.Width, optSZ.Height - LenedPBSZ.Height)
        'Form1のサイズに差を加算（減じる場合は差がマイナスになっている）
        newMe.Width += diffSZ.Width
        newMe.Height += diffSZ.Height
        ' If the result is wider or taller than PMSZ, the window is left unchanged and
        ' swResizeAndMove is cleared to record that the resize did not happen.
        If newMe.Width > PMSZ.Width Or newMe.Height > PMSZ.Height Then
            swResizeAndMove = False
        Else
            Me.Size = newMe
        End If
    End Sub

    ''' <summary>
    ''' Moves the window so that a point of PictureBox1 lands on the screen point set in the
    ''' options. With optRBTpLT that point is the client area's top-left corner, and otherwise it is
    ''' the client area's center.
    ''' </summary>
    Public Sub move2orderedPoint()
        'オプションの数値を単独で設定
        Dim optPT As New System.Drawing.Point(optNUMptX, optNUMptY)
        'フォームの現在の座標を設定（繰り返し処理のため再設定）
        Dim newMe As Point = Me.Location
        'PictureBox1の現在のサイズを設定（繰り返し処理のため再設定）（Form1の場合）
        Dim pbRect As System.Drawing.Rectangle = PictureBox1.ClientRectangle
        Dim LenedPBSZ As Size = pbRect.Size
        'PictureBox1の中心座標を求める
        Dim pbCpointH As Point = PictureBox1.PointToScreen(PictureBox1.ClientRectangle.Location)
        Dim pbCpointQ As Point
        Dim CpointDF As Point
        Dim dist As Point
        ' Top-left case: with the window at (100,100), the client origin at screen (120,150) and a
        ' target of (300,200), the offset is (180,50) and the window moves to (280,150).
        If optRBTpLT = True Then
            pbCpointQ = pbCpointH
            CpointDF = New Point(optPT.X - pbCpointQ.X, optPT.Y - pbCpointQ.Y)
            dist.X = newMe.X + CpointDF.X
            dist.Y = newMe.Y + CpointDF.Y
        Else
            ' Center case: a 400×300 client area at (120,150) has its center at (320,300), so a
            ' target of (300,200) gives an offset of (−20,−100). CInt rounds halves to even.
            Dim pbCptH As New System.Drawing.Point(CInt(pbCpointH.X + (LenedPBSZ.Width / 2)), CInt(pbCpointH.Y + (LenedPBSZ.Height / 2)))
            Dim dF As New System.Drawing.Point(optPT.X - pbCptH.X, optPT.Y - pbCptH.Y)
            dist.X = newMe.X + dF.X
            dist.Y = newMe.Y + dF.Y
        End If
        ' The move is refused if it would leave less than 20 pixels of the window within WASZ on
        ' the right or bottom, or less than 20 pixels on screen on the left or top. In that case
        ' only the warning is shown.
        If dist.X > WASZ.Width - 20 Or dist.Y > WASZ.Height - 20 _
            Or dist.X + Me.Width < 20 Or dist.Y + Me.Height < 20 Then
            MessageBox.Show("「座標を指定して移動」により、当アプリ本体画面が" & vbNewLine & _
            "ディスプレイの表示範囲から消えてしまわないよう" & vbNewLine & _
            "移動はキャンセルされました。" & vbNewLine & vbNewLine & _
            "本体画面は画面外へ移動すると操作不能に陥る場合があります。" & vbNewLine & _
            "極端な座標は指定しないようにしてください。", _
   "オプション・画面外移動の回避", _
   MessageBoxButtons.OK, _
   MessageBoxIcon.Exclamation)
        Else
            Me.Location = dist
        End If
    End Sub

    ''' <summary>
    ''' Centers PictureBox1's client area within the size chosen by the options (PMSZ, MXSZ or
    ''' WASZ), measured from screen coordinate (0,0). The window is then offset by the gap between
    ''' its own origin and the client area's origin.
    ''' </summary>
    Private Sub move2centerScreen()
        Dim cP As Point = Me.Location
        Dim draft As Point
        Dim FormPS As System.Drawing.Size
        Dim Kta As System.Drawing.Size
        Dim draftRec As Rectangle = PictureBox1.ClientRectangle()
        FormPS = draftRec.Size
        ' diff is how far the client area's screen origin sits from the window's top-left corner,
        ' usually the border and the controls above and to the left.
        draft = PictureBox1.PointToScreen(PictureBox1.ClientRectangle.Location)
        Dim diff As New System.Drawing.Point(draft.X - cP.X, draft.Y - cP.Y)
        ' PMSZ is the default for when no option flag is true, and the first true flag decides the
        ' size in the Select Case.
        Kta = PMSZ
        Select Case True
            Case CBool(optRBTctD)
                Kta = PMSZ
            Case CBool(optRBTctX)
                Kta = MXSZ
            Case CBool(optRBTctW)
                Kta = WASZ
        End Select

        ' Example: an area of 1920×1080 with a 640×480 client area puts the client origin at
        ' (640,300), and a diff of (8,31) puts the window at (632,269).
        cP.X = CInt((Kta.Width / 2) - (FormPS.Width / 2))
        cP.Y = CInt((Kta.Height / 2) - (FormPS.Height / 2))
        cP.X = cP.X - diff.X
        cP.Y = cP.Y - diff.Y

        Me.Location = cP
    End Sub

    ''' <summary>
    ''' All four buttons open Explorer on the path shown in LabelFolderPath1, whichever set was
    ''' clicked.
    ''' </summary>
    Private Sub ButtonOpenFolder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOpenFolder1.Click, ButtonOpenFolder2.Click, ButtonOpenFolder3.Click, ButtonOpenFolder4.Click
        ' The "/e," switch comes before the path in Explorer's argument string.
        Dim aPath As String = "/e, " & LabelFolderPath1.Text
        System.Diagnostics.Process.Start("EXPLORER.EXE", aPath)
        ButtonShutterSelector()
    End Sub

    Private Sub ButtonOptionS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOption1.Click, ButtonOption2.Click, ButtonOption3.Click, ButtonOption4.Click
        ShowOPTION()
    End Sub

    ''' <summary>
    ''' Opens the options dialog modally and, on OK, applies each change it asked for. On Cancel,
    ''' the color and opacity are put back from the snapshot taken before the dialog opened. Either
    ''' way the shutter state, activation and overlay are refreshed afterwards.
    ''' </summary>
    Public Sub ShowOPTION()
        d2_ESCAPE = True

        ' The request flags are cleared before the dialog opens, so only requests made during this
        ' session are acted on after OK.
        optCHKsz = False   '表示領域サイズの変更
        optCHKpt = False   '相対座標点への移動
        optCHKct = False   '中央点への移動
        ' Snapshot for the cancel branch. Opacity runs from 0 to 1 and is kept as a percentage, so
        ' 0.8 is stored as 80.
        optCOLOR = SplitContainer_B.BackColor
        optOPACITY = Me.Opacity * 100
        'オプション初期画面に輪郭の寸法を渡す（現在の寸法が「センター」で返されるため）
        My.Forms.FormOptions.Tag = optionSZ.Width.ToString & ", " & optionSZ.Height.ToString
        ' The current outline size reaches FormOptions through its Tag as "width, height" text.
        d2_ESCAPE = True
        Dim optionRESULT As DialogResult = My.Forms.FormOptions.ShowDialog()
        Dim exchange As Boolean = False

        ' Size is applied before the point and center moves, because both moves measure
        ' PictureBox1's position, which a resize can change.
        If optionRESULT = Windows.Forms.DialogResult.OK Then

            ' Each request flag is cleared after it is carried out, so a later OK without new
            ' requests does not repeat it.
            If optCHKsz = True Then
                sizeResize()  '表示領域サイズの変更（処理後前項目 optCHKsz を False)
                Refresh()
                optCHKsz = False
                exchange = True
            End If

            If optCHKpt = True Then
                move2orderedPoint()  '相対座標点への移動（処理後前項目 optCHKpt を False)
                optCHKpt = False
                exchange = True
            End If

            If optCHKct = True Then
                move2centerScreen()  '中央点への移動（処理後前項目 optCHKct を False)
                optCHKct = False
                exchange = True
            End If

            ' CChar keeps only the first character of vbCrLf, so the resource text is split at
            ' carriage returns, and entry optCMBsdI is the one picked.
            If optCHKsd = True Then
                Dim play As String = ""
                Dim Items() As String = New String() {}
                If SoundSW = True Then
                    Items = My.Resources.SoundFiles.Split(CChar(vbCrLf))
                Else
                    Items = My.Resources.SoundFiles.Split(CChar(vbCrLf))
                End If

                play = Items(optCMBsdI)   'シャッターサウンドOn時、使用するサウンドファイル 
                ' The entry is split at its first pair of full-width spaces. If there is none,
                ' IndexOf returns −1 and the Substring call keeps everything except the first
                ' character.
                Dim indexPoint As Integer = play.IndexOf("　　")   '全角スペース2つを区切り文字にする indexPoint は半角区切りが１文字目の左となる配列番号
                SoundItem = play.Substring(indexPoint + 2, play.Length - indexPoint - 2)
            End If
            '・（シャッターサウンドOn/Off を除いて）サウンドファイル選択中に項目名 optCMBsdI を 本体画面でも利用していない

            If optCHKbs = True Then BurstTimer.Interval = CInt(CSng(optNUMbsI * 1000))

            ' Tooltips are switched on or off to match optFrameHINT. The same is done for
            ' DialogPicture, but only while that window is displayed.
            If optFrameHINT = True Then
                ToolTip1.Active = True
                Me.Visible = False 'これすると逆の属性もとに戻る
                Me.Visible = True
            Else : ToolTip1.Active = False

            End If

            If DiagPicIsDisplayed = True Then
                If optDiagPicHINT = True Then
                    My.Forms.DialogPicture.ToolTip1.Active = True
                    My.Forms.DialogPicture.Visible = False
                    My.Forms.DialogPicture.Visible = True
                Else
                    My.Forms.DialogPicture.ToolTip1.Active = False
                End If
            End If

        Else  'それ以外（ｷｬﾝｾﾙ）は、Focus操作だけして抜けるように
            '項目Color Opacity drawingNumの 値 optCOLOR optOPACITY は元の値へ
            SplitContainer_B.BackColor = optCOLOR
            ' The side radio buttons share the bottom splitter's color, so all eight are restored
            ' along with it to undo any color change made while the dialog was open.
            RadioButton_T1.BackColor = optCOLOR
            RadioButton_T2.BackColor = optCOLOR
            RadioButton_B1.BackColor = optCOLOR
            RadioButton_B2.BackColor = optCOLOR
            RadioButton_L1.BackColor = optCOLOR
            RadioButton_L2.BackColor = optCOLOR
            RadioButton_R1.BackColor = optCOLOR
            RadioButton_R2.BackColor = optCOLOR
            Me.Opacity = optOPACITY / 100

        End If
        ' Reached on both OK and Cancel, so the window ends up active with its overlay rebuilt,
        ' whatever the dialog result.
        ShutterResetter()

        Me.Refresh()
        Me.Activate()
        ButtonShutterSelector()

        d2_ESCAPE = True
        Scope_reSHOW()

    End Sub

    ''' <summary>
    ''' Shows the picture confirmation window. Nothing is opened when ITL is 0 and ITsw is false; an
    ''' open window is brought to the front instead of being created again.
    ''' </summary>
    Private Sub ButtonDiagPicS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonDiagPic1.Click, ButtonDiagPic2.Click, ButtonDiagPic3.Click, ButtonDiagPic4.Click
        d2_ESCAPE = True
        ' Both conditions must hold for the "no image" message, so either a nonzero ITL or a true
        ' ITsw allows the window to be shown.
        If ITL = 0 And ITsw = False Then
            MessageBox.Show("現在、確認画面が保有する画像はありません。" & vbNewLine & vbNewLine & _
            "確認画面は表示できませんでした。", _
   "確認画面の再表示エラー", _
   MessageBoxButtons.OK, _
   MessageBoxIcon.Information)
        ElseIf DiagPicIsDisplayed = True Then
            My.Forms.DialogPicture.Activate()

        Else
            DiagPicDisp()

        End If

        ButtonShutterSelector()
    End Sub

    ''' <summary>
    ''' Returns 1 to 4 for the first base splitter whose outer panel is not collapsed, checked in
    ''' the order bottom, top, left, right, or 0 when all four are collapsed.
    ''' </summary>
    Private Function nowRB() As Integer
        Dim nowISPR As Integer = 0
        ' Select Case False matches the first property that is False, so the order of the Case
        ' lines gives bottom the highest priority.
        Select Case False
            Case SplitContainerBase_B.Panel2Collapsed
                nowISPR = 1
            Case SplitContainerBase_T.Panel1Collapsed
                nowISPR = 2
            Case SplitContainerBase_L.Panel1Collapsed
                nowISPR = 3
            Case SplitContainerBase_R.Panel2Collapsed
                nowISPR = 4
        End Select

        Return nowISPR
    End Function


End Class
