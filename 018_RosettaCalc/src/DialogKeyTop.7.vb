' Lets the user choose keypad appearance settings and returns them to Dialog2 as one string in its
' TenKeyTops property, with fields separated by full-width underscores. When the form is shown, it
' reads the first field to preselect a radio button and then enables hover highlighting. On OK it
' rebuilds the whole string, hides itself and reactivates Dialog2; Cancel closes and disposes the
' form instead. The two tooltip handlers use the same font and format so that the size measured in
' Popup fits the text drawn in Draw.
Partial Public Class DialogKeyTop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The index of each button in its array is the option's value: OK stores the checked index for
    ''' RBAL, RBdp and RBsc, and the checked button's Text for RBbs, RBcl and RBac.
    ''' </summary>
    Dim RBAL() As RadioButton
    Dim RBdp() As RadioButton
    Dim RBsc() As RadioButton
    Dim RBbs() As RadioButton
    Dim RBcl() As RadioButton
    Dim RBac() As RadioButton

    '最初に実行される
    Private Sub DialogKeyTop_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' ボタンの外字文字を描くフォントの登録
        Call AllGaijiS_FontInit()

        '番号文字列の解析
        If Dialog2.TenKeyTops <> "" Then
            Dim co As String = Dialog2.TenKeyTops
            ' Only the first field is used here, so a stored value beginning "2＿" checks and
            ' focuses RBAL(2); a non-numeric or out-of-range first field throws.
            Dim spl As String() = co.Split("＿")
            RBAL(spl(0)).Checked = True
            RBAL(spl(0)).Select()
        End If
        ' colorSW is set only here, so hovering does nothing to button colors before the form has
        ' been shown.
        colorSW = True
    End Sub
    'OKボタンが押されたとき
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' ラジオボタンの選択結果
        Dim kind As Integer = 0, speed As Integer = 0, turn As Integer = 0
        ' Setting i to the array length ends the loop, because Next then steps past the upper
        ' bound, so the first checked index is kept; if none is checked the value stays 0.
        For i As Integer = 0 To RBAL.Length - 1
            If RBAL(i).Checked Then
                kind = i
                i = RBAL.Length
            End If
        Next i
        For i As Integer = 0 To RBdp.Length - 1
            If RBdp(i).Checked Then
                speed = i
                i = RBdp.Length
            End If
        Next i

        Dim hokan As String = ""
        ' The inner lists are joined with an ASCII underscore, not the full-width field separator,
        ' so each list stays within one field of TenKeyTops.
        For i As Integer = 0 To 9 : hokan = hokan & scnm(i) & "_" : Next
        Dim naiji As String = ""
        For i As Integer = 0 To 9 : naiji = naiji & DataGridViewNB(i, 0).Value.ToString & "_" : Next

        For i As Integer = 0 To RBsc.Length - 1
            If RBsc(i).Checked Then
                turn = i
                i = RBsc.Length
            End If
        Next i
        Dim bcolor As String = ""
        Dim ccolor As String = ""
        Dim acolor As String = ""
        ' The color is taken from the checked button's caption, and it stays an empty string if no
        ' button in the group is checked.
        For i As Integer = 0 To RBbs.Length - 1
            If RBbs(i).Checked Then
                bcolor = RBbs(i).Text
                Exit For
            End If
        Next i
        For i As Integer = 0 To RBcl.Length - 1
            If RBcl(i).Checked Then
                ccolor = RBcl(i).Text
                Exit For
            End If
        Next i
        For i As Integer = 0 To RBac.Length - 1
            If RBac(i).Checked Then
                acolor = RBac(i).Text
                Exit For
            End If
        Next i

        ' Dialog2に結果を返す
        Dialog2.TenKeyTops = kind.ToString & "＿" & speed.ToString & "＿" & ListBox1.SelectedItem & "＿" & hokan & "＿" & naiji & "＿" & turn.ToString & "＿" & DataGridViewSC.RowsDefaultCellStyle.Font.Name & "＿" & DataGridViewNB.RowsDefaultCellStyle.Font.Name & "＿" & bcolor & "＿" & ccolor & "＿" & acolor & "＿" & ExButtonL_AC.Font.Name & "＿"
        ' 選択した内容を記憶（Mono closes a modal form as soon as DialogResult is set, so it is set
        ' once the result is stored)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' The form is hidden rather than closed and disposed as in Cancel_Button_Click.
        Visible = False
        ' Dialog2を手繰り寄せる
        Dialog2.Activate()
    End Sub
    'Cancelボタンが押されたとき
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel ボタンがクリックされた
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' ダイアログを閉じる
        Me.Close()
        Me.Dispose()
        ' Dialog2を手繰り寄せる
        Dialog2.Activate()
    End Sub
    ' ToolTip1.Popupイベントを発生させる
    Private Sub ToolTip1_Popup(ByVal sender As Object, ByVal e As PopupEventArgs)
        ' The size, style and format flags must match ToolTip1_Draw, or the measured box would not
        ' fit the drawn text; NoWrap keeps the text to one line.
        Dim fontSize As Integer = 45 '特に理由がなければ45
        Dim fontStyle As FontStyle = FontStyle.Regular

        'ツールチップに表示している文字列
        Dim text As String = ToolTip1.GetToolTip(e.AssociatedControl)

        '表示する文字列に合わせてツールチップのサイズを変える
        Dim font As New Font(ToolTipFont.Name, fontSize, fontStyle)
        Dim sizeBase As New Size(0, 0)
        Dim g As Graphics = Me.CreateGraphics()
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        stringFormat.LineAlignment = StringAlignment.Center
        stringFormat.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
        stringFormat.FormatFlags = StringFormatFlags.NoWrap
        Dim boxSize As SizeF = g.MeasureString(text, font, sizeBase, stringFormat)

        '少し大きめにする
        boxSize.Width = boxSize.Width + 20
        ' Adding 20 to each dimension leaves about 10 pixels around the centered text, so a 100×60
        ' measurement gives a 120×80 tooltip.
        boxSize.Height = boxSize.Height + 20
        'サイズの大きさ
        e.ToolTipSize = boxSize.ToSize()

        'オブジェクトの破棄
        font.Dispose()
        g.Dispose()
        stringFormat.Dispose()
    End Sub

    ' ToolTip1.Drawイベントを発生させる
    Private Sub ToolTip1_Draw(ByVal sender As Object, ByVal e As DrawToolTipEventArgs)
        Dim fontSize As Single = 45
        Dim fontStyle As FontStyle = FontStyle.Regular

        'ツールチップに表示する文字列
        Dim text As String = ""
        text = ToolTip1.GetToolTip(e.AssociatedControl)

        'フォントの作成
        Dim font As New Font(ToolTipFont.Name, fontSize, fontStyle)

        e.DrawBackground()  '背景を描画

        'ツールチップの境界線
        e.Graphics.DrawRectangle(Pens.Black, _
            e.Bounds.X, _
            e.Bounds.Y, _
            e.Bounds.Width - 1, _
            e.Bounds.Height - 1)

        '背景色と前景色
        Dim backColor As Color = ToolTip1.BackColor
        Dim foreColor As Color = ToolTip1.ForeColor
        'ブラシの作成
        Dim backBrush As New SolidBrush(backColor)
        Dim foreBrush As New SolidBrush(foreColor)
        '文字列を描くときの書式の作成
        Dim stringFormat As New StringFormat()
        stringFormat.Alignment = StringAlignment.Center
        stringFormat.LineAlignment = StringAlignment.Center
        stringFormat.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
        stringFormat.FormatFlags = StringFormatFlags.NoWrap

        e.Graphics.DrawRectangle(Pens.Black, 0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1)
        ' The text is centered within e.Bounds, using the font and format that ToolTip1_Popup
        ' measured with.
        e.Graphics.DrawString(text, font, foreBrush, e.Bounds, stringFormat)

        'リソースを解放する
        foreBrush.Dispose()
        backBrush.Dispose()
        stringFormat.Dispose()
        font.Dispose()

    End Sub

    Private Sub Buttons_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExButtonL_7seven.MouseEnter, ExButtonL_4four.MouseEnter, ExButtonL_1one.MouseEnter, ExButtonL_0zero.MouseEnter, ExButtonL_8eight.MouseEnter, ExButtonL_5five.MouseEnter, ExButtonL_2two.MouseEnter, ExButtonL_period.MouseEnter, ExButtonL_9nine.MouseEnter, ExButtonL_6six.MouseEnter, ExButtonL_3three.MouseEnter, ExButtonL_equal.MouseEnter, ExButtonL_plus.MouseEnter, ExButtonL_minus.MouseEnter, ExButtonL_kakeru.MouseEnter, ExButtonL_waru.MouseEnter, ExButtonSS_plusminus.MouseEnter
        If colorSW = False Then Exit Sub
        ' One saved color pair serves all these buttons, so MouseLeave restores whatever the most
        ' recent MouseEnter recorded.
        colorFore = CType(sender, Button).ForeColor
        colorBack = CType(sender, Button).BackColor

        CType(sender, Button).BackColor = Color.DarkRed
    End Sub

    Private Sub Buttons_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExButtonL_7seven.MouseLeave, ExButtonL_4four.MouseLeave, ExButtonL_1one.MouseLeave, ExButtonL_0zero.MouseLeave, ExButtonL_8eight.MouseLeave, ExButtonL_5five.MouseLeave, ExButtonL_2two.MouseLeave, ExButtonL_period.MouseLeave, ExButtonL_9nine.MouseLeave, ExButtonL_6six.MouseLeave, ExButtonL_3three.MouseLeave, ExButtonL_equal.MouseLeave, ExButtonL_plus.MouseLeave, ExButtonL_minus.MouseLeave, ExButtonL_kakeru.MouseLeave, ExButtonL_waru.MouseLeave, ExButtonSS_plusminus.MouseLeave
        ' This handler is gated by the same colorSW check as MouseEnter, so it restores colors
        ' only after the form has been shown.
        If colorSW = False Then Exit Sub

        CType(sender, Button).ForeColor = colorFore
        CType(sender, Button).BackColor = colorBack
    End Sub

End Class
