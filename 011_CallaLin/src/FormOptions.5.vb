' Draws small style glyphs for the option radio buttons, two larger previews, and a cursor
' preview, and keeps several linked colour controls in step. draw_RadioButtons turns each index of
' rbs into a picture and copies the checked style into PictureBox1 and GroupBox4. The check box
' handlers show a warning when exclusive options are combined, and the origin radio buttons reset
' the move-to spinners from Point values stored in their Tags. The colour spinners A, R, G and B,
' the mirrors Rx, Gx and Bx, and the track bars share per-control *_Operation flags. Mouse down,
' key down or focus entry sets a flag, ValueChanged copies the value only while that flag is set,
' and mouse up, key up or leave does a final copy and clears it, so a value copied into the twin
' control does not bounce back.
Option Explicit On
Option Infer Off

Imports System
Imports System.Xml.Serialization
Imports System.Reflection

Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

#Region "表示関連"
    ''' <summary>
    ''' Builds a new bitmap for every radio button in rbs, where the array index is also the style
    ''' number. It records the last checked index in flag, then draws an enlarged fill into
    ''' PictureBox1 and a line or bar pattern into GroupBox4 for that style. Each control's old
    ''' BackgroundImage is disposed only after the new one is assigned, so repeated calls do not
    ''' pile up bitmaps and no control is left holding a disposed image.
    ''' </summary>
    Private Sub draw_RadioButtons()

        ' While init is False the method returns at once, so a call made before the controls are
        ' ready leaves every image untouched.
        If init = False Then Exit Sub

        'ラジオボタンに画像を組み込む

        Dim sb_on As Brush = SystemBrushes.ControlText
        ' These are shared objects from SystemBrushes and SystemPens, so they are used without
        ' being disposed here; only the 2-pixel pen made further down is disposed.
        Dim sp_on As Pen = SystemPens.ControlText

        ' flag starts at 0 and stays 0 if no button is checked. In that case PictureBox1 gets a
        ' filled ellipse and GroupBox4 stays blank, exactly as if style 0 were selected.
        Dim flag As Integer = 0

        ' The order of rbs must match the Case numbers below, because y selects both the button
        ' and the shape drawn on it.
        For y As Integer = 0 To UBound(rbs)
            Dim w As Integer = (rbs(y).Width)
            Dim h As Integer = (rbs(y).Height)

            'コントロールのフラット外観の境界線は、コントロール領域の境界線の内側に描かれるように
            '除く幅を引いている
            Const border As Integer = 2 '除く幅(両端)
            ' Example: a 24×24 button gives a 22×22 bitmap. The button must be larger than border
            ' in both directions, because Bitmap rejects a zero or negative size.
            w -= border
            h -= border

            '中心指定は、3分割や縮小 も 引き延ばしも なし（太さが均一でなくなる）
            Dim two_w As Single = CSng(w / 2)
            ' With w = 22, two_w is 11 and three_w is about 7.33. rect_ct then spans 7.33 to 14.67
            ' on each axis, which is the middle ninth of the bitmap.
            Dim three_w As Single = CSng(w / 3)
            Dim two_h As Single = CSng(h / 2)
            Dim three_h As Single = CSng(h / 3)

            Dim rect_ct As New RectangleF(three_w, three_h, three_w, three_h)
            ' rect_w is the full-width middle third as a horizontal band, and rect_h is the
            ' full-height middle third as a vertical band. The bar styles 8 to 12 use them.
            Dim rect_w As New RectangleF(0, three_h, w, three_h)
            Dim rect_h As New RectangleF(three_w, 0, three_w, h)

            ' A new bitmap is made on every call; the old one is disposed only after the swap
            ' below.
            Dim bm As New Bitmap(w, h)
            Dim g As Graphics = Graphics.FromImage(bm)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

            ' Styles 0–3 are a centre dot and styles 4–7 a centre square. Within each group the
            ' order is: no line, a vertical line, a horizontal line, then both lines. Styles 8–10
            ' are a horizontal bar, a vertical bar and both bars. Style 11 is a horizontal bar
            ' with a vertical line, and style 12 a vertical bar with a horizontal line.
            Select Case y
                Case 0 'a
                    g.FillEllipse(sb_on, rect_ct)
                Case 1 'b
                    g.FillEllipse(sb_on, rect_ct)
                    g.DrawLine(sp_on, two_w, 0, two_w, h)
                Case 2 'c
                    g.FillEllipse(sb_on, rect_ct)
                    g.DrawLine(sp_on, 0, two_h, w, two_h)
                Case 3 'd
                    g.FillEllipse(sb_on, rect_ct)
                    g.DrawLine(sp_on, two_w, 0, two_w, h)
                    g.DrawLine(sp_on, 0, two_h, w, two_h)

                Case 4 'e
                    g.FillRectangle(sb_on, rect_ct)
                Case 5 'f
                    g.FillRectangle(sb_on, rect_ct)
                    g.DrawLine(sp_on, two_w, 0, two_w, h)
                Case 6 'g
                    g.FillRectangle(sb_on, rect_ct)
                    g.DrawLine(sp_on, 0, two_h, w, two_h)
                Case 7 'h
                    g.FillRectangle(sb_on, rect_ct)
                    g.DrawLine(sp_on, two_w, 0, two_w, h)
                    g.DrawLine(sp_on, 0, two_h, w, two_h)

                Case 8 'i
                    g.FillRectangle(sb_on, rect_w)
                Case 9 'j
                    g.FillRectangle(sb_on, rect_h)
                Case 10 'k
                    g.FillRectangle(sb_on, rect_w)
                    g.FillRectangle(sb_on, rect_h)

                Case 11 'l
                    g.FillRectangle(sb_on, rect_w)
                    g.DrawLine(sp_on, two_w, 0, two_w, h)
                Case 12 'm
                    g.FillRectangle(sb_on, rect_h)
                    g.DrawLine(sp_on, 0, two_h, w, two_h)

                ' Style 13 draws nothing, so its button gets an empty bitmap.
                Case 13 'n

            End Select
            ' The Graphics object is released before the bitmap is handed to the control.
            g.Dispose()
            ' The old image is read before the assignment and disposed after it, so the button
            ' never displays a disposed bitmap.
            Dim oldImage As Image = rbs(y).BackgroundImage
            rbs(y).BackgroundImage = bm
            If oldImage IsNot Nothing Then oldImage.Dispose()
            ' If more than one button in rbs is checked, the highest index wins, because later
            ' passes overwrite flag.
            If rbs(y).Checked Then
                flag = y
            End If
        Next

        ' The preview area is the box size minus its left and top margins.
        With PictureBox1
            Dim h As Integer = .Width - .Margin.Left
            Dim v As Integer = .Height - .Margin.Top
            Dim rec2 As New Rectangle(0, 0, h, v)
            Dim bm As New Bitmap(h, v)
            Dim g As Graphics = Graphics.FromImage(bm)
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            ' For style 13 the preview stays blank. Styles 0–3 fill the whole area with an
            ' ellipse, and all of 4–12 fill it with a rectangle, so the bar styles 8–12 also show
            ' a full square here. Example: flag = 9 gives a filled rectangle.
            If flag < 13 Then '基本以外 の塗り
                If flag < 4 Then
                    g.FillEllipse(sb_on, rec2)
                Else
                    g.FillRectangle(sb_on, rec2)
                End If
            End If
            g.Dispose()
            Dim oldImage As Image = .BackgroundImage
            .BackgroundImage = bm
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End With

        ' This 2-pixel pen is created here and disposed after the group box drawing.
        Dim p2 As New Pen(sb_on, 2)

        ' Unlike the buttons, GroupBox4 uses its full size with no border deducted.
        Dim w2 As Integer = GroupBox4.Width '使用不能領域
        Dim h2 As Integer = GroupBox4.Height

        Dim two_w2 As Single = CSng(w2 / 2)
        Dim three_w2 As Single = CSng(w2 / 3)
        Dim two_h2 As Single = CSng(h2 / 2)
        Dim three_h2 As Single = CSng(h2 / 3)

        Dim rec As New Rectangle(0, 0, w2, h2)
        Dim rect_w2 As New RectangleF(0, three_h2, w2, three_h2)
        Dim rect_h2 As New RectangleF(three_w2, 0, three_w2, h2)
        Dim bm2 As New Bitmap(w2, h2)
        Dim g2 As Graphics = Graphics.FromImage(bm2)
        g2.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Same numbering as the buttons, but without the centre dot or square. Styles 0 and 4
        ' leave the box blank, lines are 2 pixels wide, and bars span the whole group box.
        ' Example: flag = 10 fills both the middle row band and the middle column band.
        Select Case flag
            Case 0, 4 'a, e
            Case 1, 5 'b, f
                g2.DrawLine(p2, two_w2, 0, two_w2, h2)
            Case 2, 6 'c, g
                g2.DrawLine(p2, 0, two_h2, w2, two_h2)
            Case 3, 7 'd, h
                g2.DrawLine(p2, two_w2, 0, two_w2, h2)
                g2.DrawLine(p2, 0, two_h2, w2, two_h2)

            Case 8 'i
                g2.FillRectangle(sb_on, rect_w2)
            Case 9 'j
                g2.FillRectangle(sb_on, rect_h2)
            Case 10 'k
                g2.FillRectangle(sb_on, rect_w2)
                g2.FillRectangle(sb_on, rect_h2)

            Case 11 'l
                g2.FillRectangle(sb_on, rect_w2)
                g2.DrawLine(p2, two_w2, 0, two_w2, h2)
            Case 12 'm
                g2.FillRectangle(sb_on, rect_h2)
                g2.DrawLine(p2, 0, two_h2, w2, two_h2)
            ' Style 13 leaves GroupBox4 with an empty bitmap.
            Case 13 'n

        End Select
        ' Both drawing objects are disposed before the swap. Then GroupBox4's image is replaced
        ' and the old one disposed, in the same order as for the buttons.
        g2.Dispose()
        p2.Dispose()
        Dim oldImage2 As Image = GroupBox4.BackgroundImage
        GroupBox4.BackgroundImage = bm2
        If oldImage2 IsNot Nothing Then oldImage2.Dispose()

    End Sub

    ''' <summary>
    ''' Paints a standard cursor near the middle of the picture box, but only while
    ''' RadioButton_Follow is checked; otherwise this handler adds nothing on top of the background
    ''' image.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        'ポインタのプレビュー

        Dim picBox As PictureBox = CType(sender, PictureBox)

        ' Here the right and bottom margins are subtracted, whereas draw_RadioButtons subtracts
        ' the left and top margins.
        Dim h As Integer = (picBox.Width - picBox.Margin.Right)
        Dim v As Integer = (picBox.Height - picBox.Margin.Bottom)
        ' The public static properties of Cursors are listed through reflection, and each one
        ' returns a Cursor object.
        Dim cursorType As Type = GetType(System.Windows.Forms.Cursors)
        '列挙された標準のマウス ポインタをプロパティの一覧として取得
        Dim props As System.Reflection.PropertyInfo() = _
            cursorType.GetProperties _
            (System.Reflection.BindingFlags.Static _
            Or System.Reflection.BindingFlags.Public)
        'マウスポインタを選択
        Dim c As Integer = 1
        ' c selects the property at index 1 of that list. Cur_Pos is the top-left corner of the
        ' cursor image. Example: a 64×64 box with right margin 3 gives h = 61, and CInt(61 / 2 −
        ' 1) = CInt(29.5), which rounds to even, giving 30.
        Dim Cur_Pos As New Point(CInt(h / 2 - 1), CInt(v / 2 - 1))

        ' This bitmap is created on every paint, drawn at Cur_Pos after the cursor, and disposed
        ' at the end even when Follow is unchecked.
        Dim image As New Bitmap(picBox.Width, picBox.Height)

        ' GetValue(Nothing, Nothing) reads a static property, so no instance is needed.
        Dim cur As Cursor = CType(props(c).GetValue(Nothing, Nothing), Cursor)
        'マウスポインタを描画
        If RadioButton_Follow.Checked Then
            cur.Draw(e.Graphics, New Rectangle(Cur_Pos, cur.Size))

            If image IsNot Nothing Then
                e.Graphics.DrawImage(image, Cur_Pos)
            End If
        End If
        image.Dispose()
    End Sub

    ''' <summary>
    ''' The three size, point and centre options cannot be combined. When this box becomes checked
    ''' while either of the others is checked, a notice is shown. Nothing is unchecked: the user
    ''' must reduce the choice to one before processing.
    ''' </summary>
    Private Sub CheckBoxSIZE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSIZE.CheckedChanged
        If CheckBoxSIZE.Checked = True Then
            '移動・拡大に無関係（常に共存不能）
            If CheckBoxPOINT.Checked = True Or CheckBoxCENTER.Checked = True Then
                ' The message says the three normal-size operations cannot be combined with other
                ' items, and that the check just made is left in place.
                Const massage As String =
                "「通常の大きさ」の３つの処理は" & ControlChars.CrLf &
                "他の項目と同時には利用できません。" & ControlChars.CrLf &
                "お手数ですが回数を分けて別々に処理してください。" & ControlChars.CrLf &
                ControlChars.CrLf &
                "只今ご指定のチェック（サイズ）は念のため残しています。" & ControlChars.CrLf &
                "実際の処理をおこなうまでに、ひとつに絞ってください。"
                MessageBox.Show(massage, "変更時の安全対策",
                               MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same rule as the size check box; only the check named in the message differs.
    ''' </summary>
    Private Sub CheckBoxPOINT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPOINT.CheckedChanged
        If CheckBoxPOINT.Checked = True Then
            '移動・拡大に無関係（常に共存不能）
            If CheckBoxSIZE.Checked = True Or CheckBoxCENTER.Checked = True Then
                Const massage As String =
                "「通常の大きさ」の３つの処理は" & ControlChars.CrLf &
                "他の項目と同時には利用できません。" & ControlChars.CrLf &
                "お手数ですが回数を分けて別々に処理してください。" & ControlChars.CrLf &
                ControlChars.CrLf &
                "只今ご指定のチェック（座標移動）は念のため残しています。" & ControlChars.CrLf &
                "実際の処理をおこなうまでに、ひとつに絞ってください。"
                MessageBox.Show(massage, "変更時の安全対策",
                               MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both origin radio buttons keep their starting coordinate as a Point in Tag. The handler
    ''' first lowers the spinner Minimum for any negative tag coordinate, so assigning that value
    ''' below stays in range. A Minimum is only ever lowered here, never raised.
    ''' </summary>
    Private Sub RadioButtonPointS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPointCT.CheckedChanged, RadioButtonPointLT.CheckedChanged
        '移動先座標（起点）の設定値を変更した場合、座標数値を初期化します。
        Dim LTPoint As New Point(CType(RadioButtonPointLT.Tag, Point))
        ' Each Tag must hold a Point, or the CType conversion fails.
        Dim CTPoint As New Point(CType(RadioButtonPointCT.Tag, Point))
        'マイナスでもう少し動かしたいときのため機能を残しておきます
        Select Case True
            Case RadioButtonPointLT.Checked
                If LTPoint.X < 0 Then NumericUpDownPointX.Minimum = LTPoint.X
                If LTPoint.Y < 0 Then NumericUpDownPointY.Minimum = LTPoint.Y
            Case RadioButtonPointCT.Checked
                If CTPoint.X < 0 Then NumericUpDownPointX.Minimum = CTPoint.X
                If CTPoint.Y < 0 Then NumericUpDownPointY.Minimum = CTPoint.Y
        End Select
        '初期設定中は行わない
        Dim r As RadioButton = CType(sender, RadioButton)
        ' One switch raises CheckedChanged on both buttons; only the newly checked sender
        ' continues. The minimum adjustment above runs before the init gate, so it also applies
        ' during setup.
        If r.Checked = True Then

            If init = False Then Exit Sub

            ' tRadioButton ends up as the other origin button, whose tag is needed for the
            ' comparison below.
            Dim tRadioButton As RadioButton = RadioButtonPointCT
            Select Case r.Name
                Case RadioButtonPointLT.Name
                    tRadioButton = RadioButtonPointCT
                Case RadioButtonPointCT.Name
                    tRadioButton = RadioButtonPointLT
            End Select

            ' p0 is the starting coordinate of the newly chosen origin, and p1 that of the origin
            ' being left.
            Dim p0 As New Point(CType(r.Tag, Point))
            Dim p1 As New Point(CType(tRadioButton.Tag, Point))
            ' The user is asked only when the spinners match neither tag, meaning they were edited
            ' by hand. Example: LT tag (100,50), CT tag (400,300) and spinners at (120,50) prompt
            ' before switching. Spinners still at (100,50) are overwritten with (400,300) without
            ' asking.
            If (p0.X <> NumericUpDownPointX.Value Or p0.Y <> NumericUpDownPointY.Value) And
                (p1.X <> NumericUpDownPointX.Value Or p1.Y <> NumericUpDownPointY.Value) Then
                ' The default button is No, so pressing Enter keeps the typed numbers for the
                ' newly chosen origin.
                Dim dresult As DialogResult = MessageBox.Show(
                    "移動先の［左上／中央］の選択が変更されました。" & ControlChars.CrLf &
                    ControlChars.CrLf &
                    "すでに" &
                    "移動先座標の数値も変更されていますが、この値は" & ControlChars.Cr &
                    "選択側（" & r.Text & "）の初期値（現座標）に戻してよろしいですか？" & ControlChars.CrLf &
                    ControlChars.CrLf &
                    "（現在の数値を選択側（" & r.Text & "）に使う場合は「いいえ」を選びます）",
                          "移動先座標・数値の変更確認",
                             MessageBoxButtons.YesNo,
                                MessageBoxIcon.Question,
                                   MessageBoxDefaultButton.Button2)
                ' On Yes the spinners take p0. Refresh repaints before the confirmation box
                ' appears.
                If dresult = DialogResult.Yes Then
                    NumericUpDownPointX.Value = p0.X
                    NumericUpDownPointY.Value = p0.Y
                    Refresh()
                    MessageBox.Show("移動先座標の数値を" & ControlChars.CrLf &
                                    "選択側（" & r.Text & "）の初期値（現座標）に戻しました。",
                                    "移動先座標・数値の初期化",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Information)
                End If
            Else
                ' The spinners still held an untouched tag value, so they are reset to the new
                ' origin without a prompt.
                NumericUpDownPointX.Value = p0.X
                NumericUpDownPointY.Value = p0.Y
                Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the size and point check boxes, applied when the centre box becomes checked.
    ''' </summary>
    Private Sub CheckBoxCENTER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCENTER.CheckedChanged
        If CheckBoxCENTER.Checked = True Then
            '移動・拡大に無関係（常に共存不能）
            If CheckBoxSIZE.Checked = True Or CheckBoxPOINT.Checked = True Then
                Const massage As String =
                "「通常の大きさ」の３つの処理は" & ControlChars.CrLf &
                "他の項目と同時には利用できません。" & ControlChars.CrLf &
                "お手数ですが回数を分けて別々に処理してください。" & ControlChars.CrLf &
                ControlChars.CrLf &
                "只今ご指定のチェック（画面中央）は念のため残しています。" & ControlChars.CrLf &
                "実際の処理をおこなうまでに、ひとつに絞ってください。"
                MessageBox.Show(massage, "変更時の安全対策",
                               MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies A to TrackBar_ColorA and calls nv2OPA only during a user operation. A change made by
    ''' other code, while the flag is clear, is not forwarded. The track bar's range must cover the
    ''' spinner's range, or the Value assignment fails.
    ''' </summary>
    Private Sub NumericUpDown_A_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_A.ValueChanged
        If NumericA_Operation = True Then
            TrackBar_ColorA.Value = Convert.ToInt32(NumericUpDown_A.Value)
            nv2OPA()
        End If

    End Sub
    ''' <summary>
    ''' R is copied to its mirror Rx, then to TrackBar_ColorR, then nv2RGB runs. Setting Rx raises
    ''' Rx's ValueChanged, which does nothing unless NumericRx_Operation is set, so the copy does
    ''' not loop back.
    ''' </summary>
    Private Sub NumericUpDown_R_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_R.ValueChanged
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            ' Refresh redraws Rx at once, so the mirrored number shows while the user is still
            ' clicking.
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
            nv2RGB()
        End If

    End Sub
    Private Sub NumericUpDown_G_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_G.ValueChanged
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            ' Convert.ToInt32 on a Decimal rounds half to even, so a fractional spinner value such
            ' as 12.5 puts 12 on the track bar.
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
            nv2RGB()
        End If

    End Sub
    Private Sub NumericUpDown_B_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_B.ValueChanged
        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
            nv2RGB()
        End If

    End Sub

    ''' <summary>
    ''' Pressing the mouse on a spinner marks a user operation, so the ValueChanged events raised by
    ''' its spin buttons are forwarded.
    ''' </summary>
    Private Sub NumericUpDown_A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_A.MouseDown
        NumericA_Operation = True
    End Sub
    Private Sub NumericUpDown_R_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_R.MouseDown
        NumericR_Operation = True
    End Sub
    Private Sub NumericUpDown_G_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_G.MouseDown
        NumericG_Operation = True
    End Sub
    Private Sub NumericUpDown_B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_B.MouseDown
        NumericB_Operation = True
    End Sub

    ''' <summary>
    ''' On release, a final copy covers any value not yet forwarded. The flag is then cleared so
    ''' later changes made by other code stay local.
    ''' </summary>
    Private Sub NumericUpDown_A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_A.MouseUp
        If NumericA_Operation = True Then
            TrackBar_ColorA.Value = Convert.ToInt32(NumericUpDown_A.Value)
            nv2OPA()
        End If
        NumericA_Operation = False
    End Sub
    ''' <summary>
    ''' Same release sequence for R: mirror to Rx, move the track bar, recompute, then clear the
    ''' flag.
    ''' </summary>
    Private Sub NumericUpDown_R_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_R.MouseUp
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
            nv2RGB()
        End If
        NumericR_Operation = False
    End Sub
    Private Sub NumericUpDown_G_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_G.MouseUp
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
            nv2RGB()
        End If
        NumericG_Operation = False
    End Sub
    Private Sub NumericUpDown_B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_B.MouseUp
        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
            nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    ''' <summary>
    ''' Wheel changes are forwarded without looking at the flag and without changing it.
    ''' </summary>
    Private Sub NumericUpDown_A_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_A.MouseWheel
        TrackBar_ColorA.Value = Convert.ToInt32(NumericUpDown_A.Value)
        nv2OPA()
    End Sub
    ''' <summary>
    ''' The wheel handlers copy to the mirror and the track bar directly, because no mouse down
    ''' precedes a wheel turn to set the flag.
    ''' </summary>
    Private Sub NumericUpDown_R_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_R.MouseWheel
        NumericUpDown_Rx.Value = NumericUpDown_R.Value
        NumericUpDown_Rx.Refresh()
        TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
        nv2RGB()
    End Sub
    Private Sub NumericUpDown_G_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_G.MouseWheel
        NumericUpDown_Gx.Value = NumericUpDown_G.Value
        NumericUpDown_Gx.Refresh()
        TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
        nv2RGB()
    End Sub
    Private Sub NumericUpDown_B_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_B.MouseWheel
        NumericUpDown_Bx.Value = NumericUpDown_B.Value
        NumericUpDown_Bx.Refresh()
        TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
        nv2RGB()
    End Sub

    ''' <summary>
    ''' A key press, such as an arrow key or typing, marks a user operation in the same way as a
    ''' mouse press.
    ''' </summary>
    Private Sub NumericUpDown_A_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_A.KeyDown
        NumericA_Operation = True
    End Sub
    Private Sub NumericUpDown_R_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_R.KeyDown
        NumericR_Operation = True
    End Sub
    Private Sub NumericUpDown_G_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_G.KeyDown
        NumericG_Operation = True
    End Sub
    Private Sub NumericUpDown_B_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_B.KeyDown
        NumericB_Operation = True
    End Sub

    Private Sub NumericUpDown_A_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_A.KeyUp
        If NumericA_Operation = True Then
            TrackBar_ColorA.Value = Convert.ToInt32(NumericUpDown_A.Value)
            nv2RGB()
        End If
        NumericA_Operation = False
    End Sub
    ''' <summary>
    ''' When the key is released, R is copied to Rx and the track bar, nv2RGB runs, and the flag is
    ''' cleared.
    ''' </summary>
    Private Sub NumericUpDown_R_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_R.KeyUp
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
            nv2RGB()
        End If
        NumericR_Operation = False
    End Sub
    Private Sub NumericUpDown_G_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_G.KeyUp
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
            nv2RGB()
        End If
        NumericG_Operation = False
    End Sub
    Private Sub NumericUpDown_B_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_B.KeyUp
        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
            nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    ''' <summary>
    ''' Entering the spinner sets the flag and selects all text in its edit box, so typing replaces
    ''' the value. Controls(1) must be the TextBox child, or the cast fails.
    ''' </summary>
    Private Sub NumericUpDown_A_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_A.Enter
        NumericA_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        'CTypeDynamicじゃあなかった・・・
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub
    Private Sub NumericUpDown_R_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_R.Enter
        NumericR_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub
    Private Sub NumericUpDown_G_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_G.Enter
        NumericG_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub
    Private Sub NumericUpDown_B_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_B.Enter
        NumericB_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' On focus loss, a flagged value is copied to the track bar one last time and the flag is
    ''' cleared.
    ''' </summary>
    Private Sub NumericUpDown_A_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_A.Leave
        If NumericA_Operation = True Then
            TrackBar_ColorA.Value = Convert.ToInt32(NumericUpDown_A.Value)
            nv2RGB()
        End If
        NumericA_Operation = False
    End Sub
    ''' <summary>
    ''' Same focus-loss sequence for R, including the copy to its mirror Rx.
    ''' </summary>
    Private Sub NumericUpDown_R_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_R.Leave
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
            nv2RGB()
        End If
        NumericR_Operation = False
    End Sub
    Private Sub NumericUpDown_G_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_G.Leave
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
            nv2RGB()
        End If
        NumericG_Operation = False
    End Sub
    Private Sub NumericUpDown_B_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_B.Leave
        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
            nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    ''' <summary>
    ''' Reverse direction: a user change to Rx is written to R, TrackBar_ColorR and nv2RGB. R's own
    ''' handler ignores this change unless NumericR_Operation is also set.
    ''' </summary>
    Private Sub NumericUpDown_Rx_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Rx.ValueChanged
        If NumericRx_Operation = True Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
    End Sub
    ''' <summary>
    ''' Same reverse copy for G from Gx.
    ''' </summary>
    Private Sub NumericUpDown_Gx_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Gx.ValueChanged
        If NumericGx_Operation = True Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
    End Sub
    ''' <summary>
    ''' Same reverse copy for B from Bx.
    ''' </summary>
    Private Sub NumericUpDown_Bx_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Bx.ValueChanged
        If NumericBx_Operation = True Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
    End Sub
    ''' <summary>
    ''' Marks a user operation on the mirror spinner so its ValueChanged is forwarded to R.
    ''' </summary>
    Private Sub NumericUpDown_Rx_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Rx.MouseDown
        NumericRx_Operation = True
    End Sub
    Private Sub NumericUpDown_Gx_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Gx.MouseDown
        NumericGx_Operation = True
    End Sub
    Private Sub NumericUpDown_Bx_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Bx.MouseDown
        NumericBx_Operation = True
    End Sub
    ''' <summary>
    ''' Final copy from Rx on release, then the flag is cleared.
    ''' </summary>
    Private Sub NumericUpDown_Rx_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Rx.MouseUp
        If NumericRx_Operation = True Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub
    Private Sub NumericUpDown_Gx_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Gx.MouseUp
        If NumericGx_Operation = True Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
        NumericGx_Operation = False
    End Sub
    Private Sub NumericUpDown_Bx_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Bx.MouseUp
        If NumericBx_Operation = True Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
        NumericBx_Operation = False
    End Sub
    ''' <summary>
    ''' As with the main spinners, wheel changes on a mirror are forwarded without using the flag.
    ''' </summary>
    Private Sub NumericUpDown_Rx_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Rx.MouseWheel
        NumericUpDown_R.Value = NumericUpDown_Rx.Value
        NumericUpDown_R.Refresh()
        TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_Rx.Value)
        nv2RGB()
    End Sub
    Private Sub NumericUpDown_Gx_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Gx.MouseWheel
        NumericUpDown_G.Value = NumericUpDown_Gx.Value
        NumericUpDown_G.Refresh()
        TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
        nv2RGB()
    End Sub
    Private Sub NumericUpDown_Bx_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_Bx.MouseWheel
        NumericUpDown_B.Value = NumericUpDown_Bx.Value
        NumericUpDown_B.Refresh()
        TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
        nv2RGB()
    End Sub
    ''' <summary>
    ''' A key press on a mirror spinner marks a user operation.
    ''' </summary>
    Private Sub NumericUpDown_Rx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Rx.KeyDown
        NumericRx_Operation = True
    End Sub
    Private Sub NumericUpDown_Gx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Gx.KeyDown
        NumericGx_Operation = True
    End Sub
    Private Sub NumericUpDown_Bx_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Bx.KeyDown
        NumericBx_Operation = True
    End Sub
    ''' <summary>
    ''' On key release Rx is copied to R and the track bar, and the flag is cleared.
    ''' </summary>
    Private Sub NumericUpDown_Rx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Rx.KeyUp
        If NumericRx_Operation = True Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub
    Private Sub NumericUpDown_Gx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Gx.KeyUp
        If NumericGx_Operation = True Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
        NumericGx_Operation = False
    End Sub
    Private Sub NumericUpDown_Bx_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown_Bx.KeyUp
        If NumericBx_Operation = True Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
        NumericBx_Operation = False
    End Sub
    ''' <summary>
    ''' Entering a mirror spinner sets its flag and selects all of its text. The TextBox is again
    ''' expected at Controls(1).
    ''' </summary>
    Private Sub NumericUpDown_Rx_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Rx.Enter
        NumericRx_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub
    Private Sub NumericUpDown_Gx_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Gx.Enter
        NumericGx_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub
    Private Sub NumericUpDown_Bx_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Bx.Enter
        NumericBx_Operation = True
        Dim num As NumericUpDown = CType(CType(sender, NumericUpDown), NumericUpDown)
        CType(num.Controls(1), TextBox).SelectAll()
    End Sub
    ''' <summary>
    ''' On focus loss a flagged mirror value is copied back to R and the track bar, and the flag is
    ''' cleared.
    ''' </summary>
    Private Sub NumericUpDown_Rx_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Rx.Leave
        If NumericRx_Operation = True Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_Rx.Value)
            nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub
    ''' <summary>
    ''' Same focus-loss sequence for Gx.
    ''' </summary>
    Private Sub NumericUpDown_Gx_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Gx.Leave
        If NumericGx_Operation = True Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_Gx.Value)
            nv2RGB()
        End If
        NumericGx_Operation = False
    End Sub
    ''' <summary>
    ''' Same focus-loss sequence for Bx.
    ''' </summary>
    Private Sub NumericUpDown_Bx_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown_Bx.Leave
        If NumericBx_Operation = True Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_Bx.Value)
            nv2RGB()
        End If
        NumericBx_Operation = False
    End Sub
#End Region

End Class
