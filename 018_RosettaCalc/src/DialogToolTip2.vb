''' <summary>
''' Borderless, topmost balloon tooltip whose text comes from Label1 and whose drawing goes into
''' PictureBox1. Setting Label1.Text sizes the form from the measured text. Each PictureBox1 paint
''' measures again, resizes, fills a gradient balloon with a triangular pointer, clips the window to
''' that outline, draws a border and then draws the text. Label1.Tag picks the pointer side: "HIGH"
''' puts it below the body, and any other value puts it above. The form closes and disposes itself
''' when Timer1 fires, or when the mouse enters or leaves the label or the picture box.
''' </summary>
Public Class DialogToolTip2

    '三角の矢印の高さ
    Dim sa As Integer = 12
    ''' <summary>
    ''' Height used for the triangle's points; with 12, the HIGH tip lands at Bottom - 12 + 13, one
    ''' pixel below rc.Bottom.
    ''' </summary>
    Dim sa2 As Integer = 12

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim Params As CreateParams = MyBase.CreateParams
            'ドロップシャドウ加工
            Params.ClassStyle = Convert.ToInt32("00020000", 16)
            Return Params
        End Get
    End Property

    Private Sub DialogToolTip2_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        '非表示
        Me.Visible = False

        'ダブルバッファリングを有効にする
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        '***************************************
        '描画するときはPictureBox
        AddHandler PictureBox1.Paint, AddressOf Me.PictureBox1_Paint
        '***************************************
        'コントロールボックスを表示しない
        Me.FormBorderStyle = FormBorderStyle.None
        ' フォームを常に最前面に表示する
        Me.TopMost = True

        '持続時間
        Timer1.Interval = Dialog2.ToolTip2.AutoPopDelay
        Timer1.Start()


    End Sub

    ''' <summary>
    ''' Runs when the caller sets Label1.Text, so the form already fits the text before the first
    ''' paint; PictureBox1_Paint repeats the same measurement.
    ''' </summary>
    Private Sub Label1_TextChanged(sender As Object, e As System.EventArgs) Handles Label1.TextChanged

        'TextChangeだとFontを取得できない

        '***************************************
        'オフスクリーンのDCも作成しておく
        Dim fnt As System.Drawing.Font = System.Windows.Forms.SystemInformation.MenuFont

        Dim str = Label1.Text
        '***************************************
        '文字列を描画するときの設定
        Dim sf As New System.Drawing.StringFormat()
        'StringAlignment.Nearは水平位置を左寄せ、Centerは中央揃え
        sf.Alignment = System.Drawing.StringAlignment.Near
        '文字列の垂直位置を上下中央揃えにする
        'StringAlignment.NearはlineAlignmentで上揃え
        sf.LineAlignment = System.Drawing.StringAlignment.Center
        '「&」と「&&」をアクセスキーおよび「最後のアクセス制御文字の後ろの文字」と解釈しない
        'こうしないと「&」が表示されない
        sf.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.None
        '文字列を折り返さないようにする
        sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap

        dim rc0 = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' The layout width limit is the distance from the form's left edge to the primary screen's
        ' right edge; a form at X 1500 on a 1920-wide screen gets 420.
        Dim scWidth As Integer = rc0.Width - Me.Location.X


        With PictureBox1.Bounds
        '描画先とするImageオブジェクトを作成する
        'Imageオブジェクトを作成するのに、
        '縦・横どちらかのサイズが0以下だと例外が発生する
        'PictureBoxはまだ表示されていない時、
        'Widthプロパティが0を返すので注意
        Dim canvas As New Bitmap(.Width, PictureBox1.Bounds.Height)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(canvas)

        Dim textSize As SizeF = g.MeasureString(str, fnt, scWidth, sf)

        ' Adds 19 pixels of padding each way plus sa for the pointer, so a 100 x 16 measurement
        ' gives a 119 x 47 form.
        textSize.Width += 19
        textSize.Height += sa + 19


        ' ToSize truncates the fractional part of the measured size.
        Me.Size = textSize.ToSize()

        'リソースを解放する
        g.Dispose()
        canvas.Dispose()
        sf.Dispose()
        fnt.Dispose()
        End With

    End Sub

    ''' <summary>
    ''' Runs on every repaint of PictureBox1 and both resizes the form and reshapes its window
    ''' region, so the text, colours and Tag are read again each time.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)

        Dim pb As System.Windows.Forms.PictureBox = _
            DirectCast(sender, System.Windows.Forms.PictureBox)

        '***************************************
        '文字列
        Dim str = Label1.Text
        'Fontオブジェクトを作成する
        Dim fnt As System.Drawing.Font = System.Windows.Forms.SystemInformation.MenuFont
        '***************************************
        Dim c1 = Label1.BackColor

        ' This is the per-channel step used to derive the two gradient colours from
        ' Label1.BackColor.
        Dim rv As Integer = 10

        Dim ary(2) As Integer

        ary(0) = c1.R
        ary(1) = c1.G
        ary(2) = c1.B

        ' The top colour c2 is BackColor lightened by rv per channel and capped at 255, so
        ' (250,100,5) becomes (255,110,15).
        For i As Integer = 0 To ary.Length - 1
            If ary(i) + rv < 255 Then
                ary(i) = ary(i) + rv
            Else
                ary(i) = 255
            End If
        Next i

        Dim c2 = System.Drawing.Color.FromArgb(ary(0), ary(1), ary(2))

        ' The channels are reloaded because the first loop overwrote ary.
        c1 = Label1.BackColor
        ary(0) = c1.R
        ary(1) = c1.G
        ary(2) = c1.B

        ' The bottom colour c1 is BackColor darkened by rv and floored at 0, so (250,100,5)
        ' becomes (240,90,0).
        For i As Integer = 0 To ary.Length - 1
            If ary(i) - rv > 0 Then
                ary(i) = ary(i) - rv
            Else
                ary(i) = 0
            End If
        Next i

        c1 = System.Drawing.Color.FromArgb(ary(0), ary(1), ary(2))

        '色の指定はPaintイベント内で行う必要あり
        Dim sb As New System.Drawing.SolidBrush(Label1.ForeColor)
        '***************************************
        '文字列を描画するときの設定
        Dim sf As New System.Drawing.StringFormat()
        'StringAlignment.Nearは水平位置を左寄せ、Centerは中央揃え
        sf.Alignment = System.Drawing.StringAlignment.Near
        '文字列の垂直位置を上下中央揃えにする
        'StringAlignment.NearはlineAlignmentで上揃え
        sf.LineAlignment = System.Drawing.StringAlignment.Center
        '「&」と「&&」をアクセスキーおよび「最後のアクセス制御文字の後ろの文字」と解釈しない
        'こうしないと「&」が表示されない
        sf.HotkeyPrefix = System.Drawing.Text.HotkeyPrefix.None
        '文字列を折り返さないようにする
        sf.FormatFlags = System.Drawing.StringFormatFlags.NoWrap

        dim rc0 = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Dim scWidth As Integer = rc0.Width - Me.Location.X

        ' Same sizing as Label1_TextChanged, but measured with the paint Graphics, so the form
        ' follows text set after the first resize.
        Dim textSize As SizeF = e.Graphics.MeasureString(str, fnt, scWidth, sf)

        textSize.Width += 19
        textSize.Height += sa + 19

        Me.Size = textSize.ToSize()

        'テキストボックスの大きさを設定する

        Dim rc As System.Drawing.Rectangle = pb.Bounds
        ' The text box is inset 9 pixels from the left and 2 from the top, and its height leaves
        ' out the pointer strip.
        Dim rc2 As System.Drawing.Rectangle = _
            New System.Drawing.Rectangle(rc.X + 9, rc.Y + 2, rc.Width - 2, rc.Height - sa - 2)

        ' "LOW" moves the text below the pointer strip at the top; no other Tag shifts it,
        ' although the outline's else branch serves every Tag except "HIGH".
        If Me.Label1.Tag = "LOW" Then
            rc2.Y = rc2.Y + sa
        End If

        Dim borderWidth As Integer = 1

        ' With a 1-pixel border, base is 0 under integer division, so rc stays at 0,0 when pb sits
        ' at 0,0.
        Dim base As Integer = (borderWidth + 0) \ 2
        rc.X += rc.X + base
        rc.Y += rc.Y + base

        Dim rad_width As Integer = 13
        Dim rad_height As Integer = 13

        ' The gradient runs vertically through the horizontal centre, from light c2 at the top to
        ' dark c1 at the bottom.
        Dim lp1 As New Point((rc.Right - rc.Left) / 2, rc.Top)
        Dim lp2 As New Point((rc.Right - rc.Left) / 2, rc.Bottom)

        Dim grBrush As New System.Drawing.Drawing2D.LinearGradientBrush(lp1, lp2, c2, c1)

        Dim shape As New Drawing2D.GraphicsPath()
        'グラデーション外側
        shape.StartFigure()
        ' For HIGH, the outline starts at the top-right corner and ends the body sa above
        ' rc.Bottom. The pointer drops from Left+30 to a tip at Left+15 inside the reserved strip.
        If Me.Label1.Tag = "HIGH" Then
            shape.AddArc(rc.Right - rad_width, rc.Top, rad_width, rad_height, 270.0F, 90.0F) '  u 
            ' The bottom-right corner uses a 19-pixel arc, which is larger than the 13-pixel arcs
            ' on the other corners.
            shape.AddArc(rc.Right - rad_width - 6, rc.Bottom - sa - rad_height - 6, rad_width + 6, _
                rad_height + 6, 0.0F, 90.0F)  '  r d
            shape.AddLine(rc.Left + 30, rc.Bottom - sa2, rc.Left + 15, rc.Bottom - sa2 + 13) ' l-
            shape.AddLine(rc.Left + 15, rc.Bottom - sa2 + 13, rc.Left + 15, rc.Bottom - sa2) ' l
            shape.AddArc(rc.Left, rc.Bottom - sa - rad_height, rad_width, rad_height, 90.0F, 90.0F)    '  l d
            shape.AddArc(rc.Left, rc.Top, rad_width - 1, rad_height - 1, 180.0F, 90.0F) '  l u
        Else
            ' For any other Tag, the pointer comes first: it rises from Left+15 at Top+12 to a tip
            ' at Top, then falls to Left+30. The body starts sa below Top.
            shape.AddLine(rc.Left + 15, rc.Top + sa2, rc.Left + 15, rc.Top) ' l
            shape.AddLine(rc.Left + 15, rc.Top, rc.Left + 30, rc.Top + sa2) ' l-
            shape.AddArc(rc.Right - rad_width, rc.Top + sa, rad_width, rad_height, 270.0F, 90.0F) '  u 
            shape.AddArc(rc.Right - rad_width - 6, rc.Bottom - rad_height - 6, rad_width + 6, _
                rad_height + 6, 0.0F, 90.0F)  '  r d
            shape.AddArc(rc.Left, rc.Bottom - rad_height, rad_width, rad_height, 90.0F, 90.0F)    '  l d
            shape.AddArc(rc.Left, rc.Top + sa, rad_width - 1, rad_height - 1, 180.0F, 90.0F) '  l u
        End If

        ' CloseFigure joins the last arc back to the first point, which makes the fill and the
        ' region one closed shape.
        shape.CloseFigure()

        '通常の描画処理
        e.Graphics.SmoothingMode = _
           System.Drawing.Drawing2D.SmoothingMode.AntiAlias

        e.Graphics.FillPath(grBrush, shape)
        grBrush.Dispose()

        ' Clips the window to the balloon outline, so pixels outside it, including those beside
        ' the pointer, are not part of the form.
        Me.Region = New Region(shape)

        shape.Dispose()

        ' The border path uses a rectangle one pixel narrower and shorter than rc, which keeps its
        ' right and bottom edges inside the region.
        Dim rc2_a As Rectangle = New System.Drawing.Rectangle(rc.Left, rc.Top, rc.Width - 1, rc.Height - 1)

        Dim shape2 As New Drawing2D.GraphicsPath()

        shape2.StartFigure()

        If Me.Label1.Tag = "HIGH" Then
            shape2.AddArc(rc2_a.Right - rad_width, rc2_a.Top, rad_width, rad_height, 270.0F, 90.0F) '  u 
            shape2.AddArc(rc2_a.Right - rad_width - 1, rc2_a.Bottom - sa - rad_height - 1, rad_width + 1, _
                rad_height + 1, 0.0F, 90.0F)  '  r d
            shape2.AddLine(rc2_a.Left + 30, rc2_a.Bottom - sa2, rc2_a.Left + 15, rc2_a.Bottom - sa2 + 13) ' l-
            shape2.AddLine(rc2_a.Left + 15, rc2_a.Bottom - sa2 + 13, rc2_a.Left + 15, rc2_a.Bottom - sa2) ' l
            shape2.AddArc(rc2_a.Left, rc2_a.Bottom - sa - rad_height, rad_width, rad_height, 90.0F, 90.0F)    '  l d
            shape2.AddArc(rc2_a.Left, rc2_a.Top, rad_width + 1, rad_height + 1, 180.0F, 90.0F) '  l u
        Else
            shape2.AddLine(rc2_a.Left + 15, rc2_a.Top + sa2, rc2_a.Left + 15, rc2_a.Top) ' l
            shape2.AddLine(rc2_a.Left + 15, rc2_a.Top, rc2_a.Left + 30, rc2_a.Top + sa2) ' l-
            shape2.AddArc(rc2_a.Right - rad_width, rc2_a.Top + sa, rad_width, rad_height, 270.0F, 90.0F) '  u 
            shape2.AddArc(rc2_a.Right - rad_width - 6, rc2_a.Bottom - rad_height - 6, rad_width + 6, _
                                   rad_height + 6, 0.0F, 90.0F)  '  r d
            shape2.AddArc(rc2_a.Left, rc2_a.Bottom - rad_height, rad_width, rad_height, 90.0F, 90.0F)    '  l d
            shape2.AddArc(rc2_a.Left, rc2_a.Top + sa, rad_width + 1, rad_height + 1, 180.0F, 90.0F) '  l u
        End If

        shape2.CloseFigure()
        e.Graphics.SmoothingMode = _
           System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        ' The border colour follows the system ControlDarkDark colour.
        Dim borderPen As New System.Drawing.Pen(System.Drawing.Color.FromKnownColor(KnownColor.ControlDarkDark), borderWidth)

        borderPen.Alignment = System.Drawing.Drawing2D.PenAlignment.Inset

        borderPen.DashStyle = System.Drawing.Drawing2D.DashStyle.Solid

        ' The border is drawn over the fill, and the text is drawn after both so it stays on top.
        e.Graphics.DrawPath(borderPen, shape2)
        borderPen.Dispose()
        shape2.Dispose()

        '文字列を描画する
        e.Graphics.DrawString(str, fnt, sb, rc2, sf)
        'リソースを解放する
        sf.Dispose()
        fnt.Dispose()
        sb.Dispose()

    End Sub

    Private Sub PictureBox1_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseEnter
        ' Any mouse enter or leave on the picture box or the label dismisses the balloon at once.
        Call EventCommon()
    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseLeave
        Call EventCommon()
    End Sub
    Private Sub Label1_MouseEnter(sender As Object, e As System.EventArgs) Handles Label1.MouseEnter
        Call EventCommon()
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As System.EventArgs) Handles Label1.MouseLeave
        Call EventCommon()
    End Sub
    ''' <summary>
    ''' Timer1 is stopped and disposed before the form closes, so no further Tick reaches the closed
    ''' form.
    ''' </summary>
    Private Sub EventCommon()
        Timer1.Stop()
        Timer1.Dispose()
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' When the lifetime expires, this closes and disposes the form without any user action.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
        Me.Dispose()
    End Sub
End Class
