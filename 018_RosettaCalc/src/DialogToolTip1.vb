' Shows Label1's text as a borderless, topmost popup form, enlarged and custom-drawn on
' PictureBox1 with a rounded gradient background and optional per-script line or mirroring
' effects. Load prepares the text: it reorders it when it finds characters in the U+0780 to U+07BF
' range, and it wires the paint handler and starts the auto-close timer. Label1_TextChanged and
' PictureBox1_Paint each measure the text the same way and resize the form to it. The paint
' handler then chooses an effect from the first comma-separated field of Label1.Tag and reads its
' character ranges and flags from arrays and controls on Dialog2. Moving the mouse onto or off
' either control, or the timer firing, closes and disposes the form.
Imports System.Text.RegularExpressions
Imports System.Drawing.Drawing2D

Public Class DialogToolTip1

    ''' <summary>
    ''' Three empty slots that Load replaces with the comma-split parts of Label1.Tag when the tag
    ''' is non-empty, so the array can end up with fewer or more than three entries; the paint
    ''' handler splits the tag again into its own local array.
    ''' </summary>
    Private tTag() As String = {"", "", ""}

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' The class style is overwritten with the single flag 0x00020000, not combined with
            ' the base class style bits, so that flag is the only class style this window gets.
            cp.ClassStyle = Convert.ToInt32("00020000", 16)
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Runs once before the form first shows; it keeps the form hidden while it rewrites
    ''' Label1.Text, which in turn triggers the resize in Label1_TextChanged.
    ''' </summary>
    Private Sub DialogToolTip1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        ' These styles are set on the form itself; PictureBox1 gets its drawing from
        ' PictureBox1_Paint, which repaints its whole surface each time.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Characters built with ChrW from fixed code points; of these, the block below strips only
        ' ChrLR (U+200F) from the text.
        Dim ChrLR As String = ChrW(&H200F)
        Dim ChrRE As String = ChrW(&H202B)
        Dim ChrRI As String = ChrW(&H202E)
        Dim ChrLRO As String = ChrW(&H202D)
        Dim Chrpdi As String = ChrW(&H202C)
        Dim Hani As Boolean = False
        Dim TipText As String = Label1.Text

        Dim bidi As String = ""
        Dim fullhex As String = ""
        ' Scans from the last character backwards and stops at the first one whose code point is
        ' in U+0780..U+07BF; e.g. "A" gives Hex "41", padded to "0041", which sorts below "0780"
        ' and so does not match.
        For j As Integer = TipText.Length - 1 To 0 Step -1
            bidi = TipText.Substring(j, 1)
            fullhex = Hex(AscW(bidi))
            fullhex = fullhex.PadLeft(4, "0")
            ' This text comparison orders like the numbers only because Hex returns uppercase
            ' digits and every value is padded to four digits; AscW of one UTF-16 unit never
            ' exceeds FFFF, so no value has more digits.
            If "0780" <= fullhex And fullhex <= "07BF" Then
                Hani = True
                Exit For
            End If
        Next

        ' The reordering happens only when such a character was found and the form's Tag is not
        ' "Edit".
        If Me.Tag <> "Edit" And Hani = True Then

            If TipText.Contains(ChrLR) = True Then
                TipText = TipText.Replace(ChrLR, "")
            End If

            Dim Chuaf As String = ChrW(&H002E)
            Dim Chocho As String = ChrW(&H0783)

            ' Substring(0, 1) throws on an empty Label1.Text, so this branch needs at least one
            ' character, which the scan above already guarantees by finding one.
            Dim s As String = TipText.Substring(0, 1)
            ' When U+0783 directly followed by "." appears, only that pair is swapped to "." then
            ' U+0783, and the full reversal below is skipped.
            If TipText.Contains(Chocho + Chuaf) = True Then
                TipText = TipText.Replace(Chocho + Chuaf, Chuaf + Chocho)
            Else
                ' These two code points form a pair whose order is restored after the reversal:
                ' reversing "U+078B U+07A8" yields "U+07A8 U+078B", which the final Replace swaps
                ' back.
                Dim number01kanma As String = ChrW(&H078B)
                Dim number02naeem As String = ChrW(&H07A8)

                ' Reverses the whole string and mirrors the brackets through "[" and "]" as a
                ' middle step; e.g. "(ab)" reversed is ")ba(", then "]ba[", then "]ba)", then
                ' "(ba)". Any "[" or "]" already in the text also ends up as ")" or "(".
                TipText = StrReverse(TipText)
                TipText = TipText.Replace("(", "[")
                TipText = TipText.Replace(")", "]")
                TipText = TipText.Replace("[", ")")
                TipText = TipText.Replace("]", "(")

                'ナエンのカンマ
                TipText = TipText.Replace(number02naeem + number01kanma, number01kanma + number02naeem)
            End If

            ' Assigning a different value raises Label1_TextChanged, which resizes the form for
            ' the rewritten text.
            Label1.Text = TipText

        End If

        ' The first field names the effect and the next two are "True"/other flags;
        ' PictureBox1_Paint re-reads the same tag on every repaint.
        If Label1.Tag <> "" Then
            'ScriptOneLine
            tTag = Label1.Tag.ToString.Split(",")
        End If

        ' PictureBox1_Paint has no Handles clause, so this line is its only subscription; without
        ' it none of the custom drawing would appear.
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint

        Me.FormBorderStyle = FormBorderStyle.None
        Me.TopMost = True

        'ディフォールト
        Timer1.Interval = Dialog2.ToolTip1.AutoPopDelay

        ' The interval matches Dialog2.ToolTip1's AutoPopDelay, so Timer1_Tick closes this popup
        ' after the same delay the standard tooltip uses.
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Sizes the form to the text measured at 45 points plus 20 pixels on each axis, using a
    ''' scratch bitmap only to obtain a Graphics; it creates and disposes its own font, format and
    ''' bitmap on each call.
    ''' </summary>
    Private Sub Label1_TextChanged(sender As Object, e As EventArgs) Handles Label1.TextChanged


        Dim RawText As String
        RawText = Label1.Text

        Dim popSize As Single = 45.0F
        Dim fontL As Font

        ' Always 45 points here, while the paint handler drops to 12 points for text containing
        ' "<", so the two sizes can differ; the paint handler resets Me.Size on every repaint
        ' anyway.
        fontL = New Font(Label1.Font.Name, popSize, Label1.Font.Style)

        Dim stringF As New StringFormat
        stringF.Alignment = StringAlignment.Center
        stringF.LineAlignment = StringAlignment.Center
        stringF.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
        stringF.FormatFlags = StringFormatFlags.NoWrap

        ' The wrap limit is the distance from the form's left edge to the right edge of the
        ' primary screen; e.g. a 1920-pixel-wide screen with the form at X = 400 gives 1520.
        Dim maxLineWidth As Integer = Screen.PrimaryScreen.Bounds.Width - Me.Location.X
        ' Bitmap's constructor throws ArgumentException when PictureBox1 has zero width or height.
        Dim bmp As Bitmap = New Bitmap(PictureBox1.Bounds.Width, PictureBox1.Bounds.Height)
        Dim graphic As Graphics = Graphics.FromImage(bmp)
        Dim UnicodeMode As Boolean = False
        ' A high surrogate followed by a low surrogate marks a code point above U+FFFF; such text,
        ' or text containing the specific combining character checked next, is measured with
        ' TextRenderer instead of GDI+ MeasureString.
        If Regex.IsMatch(RawText, "[\uD800-\uDBFF][\uDC00-\uDFFF]") Then
            UnicodeMode = True
        End If
        If RawText.Contains("҈") Then
            UnicodeMode = True
        End If
        Dim fontSize As SizeF
        If UnicodeMode Then
            Dim font_size As Size = TextRenderer.MeasureText(graphic, RawText, fontL)
            ' TextRenderer returns a whole-pixel Size and takes neither the width limit nor
            ' stringF into account.
            fontSize = CType(font_size, SizeF)
        Else
            fontSize = graphic.MeasureString(RawText, fontL, maxLineWidth, stringF)
        End If
        ' Padding example: a measured 300.4 x 72.1 becomes 320.4 x 92.1, and ToSize truncates that
        ' to 320 x 92 for the form.
        fontSize.Width = fontSize.Width + 20
        fontSize.Height = fontSize.Height + 20

        Me.Size = fontSize.ToSize
        'グラフィック解放
        graphic.Dispose()
        bmp.Dispose()

        stringF.Dispose()
        fontL.Dispose()

    End Sub

    ''' <summary>
    ''' Repaints the whole popup on each call, in this order: measure and resize, derive the
    ''' gradient colors, parse the tag, choose alignment, draw the rounded background, border and
    ''' base text, then run the effect blocks keyed on t(0). Each effect block repaints over the
    ''' base text; both "CountingRodsNum" blocks can run in sequence, and the second one paints over
    ''' the first.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)

        Dim pict As PictureBox = (CType(sender, PictureBox))
        Dim RawText As String
        RawText = Label1.Text

        Dim popSize As Single = 45.0F
        Dim fontL As Font

        ' Any "<" in the text switches the drawing size from 45 to 12 points.
        If RawText.Contains("<") Then
            popSize = 12.0F
        End If
        fontL = New Font(Label1.Font.Name, popSize, Label1.Font.Style)

        Dim UnicodeMode As Boolean = False
        ' Uses the same surrogate-pair and combining-character test as Label1_TextChanged, so
        ' measuring and drawing take the same GDI or GDI+ path.
        If Regex.IsMatch(RawText, "[\uD800-\uDBFF][\uDC00-\uDFFF]") Then
            UnicodeMode = True
        End If
        If RawText.Contains("҈") Then
            UnicodeMode = True
        End If
        ' Both gradient ends start from Label1.BackColor without its alpha; one is raised and one
        ' lowered by 15 per channel.
        Dim bc As Color = Label1.BackColor
        Dim bgcDif As Integer = 15
        Dim bgLeftCol As Drawing.Color = Color.FromArgb(bc.R, bc.G, bc.B)
        Dim bgRightCol As Drawing.Color = Color.FromArgb(bc.R, bc.G, bc.B)

        Dim k As Integer
        Dim colorValues() As Integer = {bgLeftCol.R, bgLeftCol.G, bgLeftCol.B}
        ' Lighter end, clamped at 255: BackColor (250, 100, 5) becomes (255, 115, 20).
        For k = 0 To colorValues.Length - 1 Step 1
            If (colorValues(k) + bgcDif) < 255 Then
                colorValues(k) = colorValues(k) + bgcDif
            Else
                colorValues(k) = 255
            End If
        Next
        bgLeftCol = Color.FromArgb(colorValues(0), colorValues(1), colorValues(2))

        colorValues = {bgRightCol.R, bgRightCol.G, bgRightCol.B}
        ' Darker end, clamped at 0: the same (250, 100, 5) becomes (235, 85, 0).
        For k = 0 To colorValues.Length - 1 Step 1
            If (colorValues(k) - bgcDif) > 0 Then
                colorValues(k) = colorValues(k) - bgcDif
            Else
                colorValues(k) = 0
            End If
        Next
        bgRightCol = Color.FromArgb(colorValues(0), colorValues(1), colorValues(2))

        Dim bgBrush As Drawing2D.LinearGradientBrush
        Dim fBrush As SolidBrush = New SolidBrush(Label1.ForeColor)
        Dim bgDashPen As Drawing.Pen
        Dim gpath As GraphicsPath
        Dim gpathSmooth As GraphicsPath
        Dim edgeSize As Integer

        Dim stringF As New StringFormat
        stringF.Alignment = StringAlignment.Center
        stringF.LineAlignment = StringAlignment.Center
        stringF.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
        stringF.FormatFlags = StringFormatFlags.NoWrap

        ' Same wrap limit as in Label1_TextChanged, so both methods arrive at the same form size
        ' for the same text.
        Dim maxLineWidth As Integer = Screen.PrimaryScreen.Bounds.Width - Me.Location.X
        Dim fontSize As SizeF
        If UnicodeMode Then
            Dim font_size As Size = TextRenderer.MeasureText(e.Graphics, RawText, fontL)
            fontSize = CType(font_size, SizeF)
        Else
            fontSize = e.Graphics.MeasureString(RawText, fontL, maxLineWidth, stringF)
        End If
        Dim p As Point

        Dim Contents As String = ""
        Dim t() As String = New String() {"", "", ""}
        ' Without a comma the whole tag goes into t(0) and t(1), t(2) stay "", so the later t(1)
        ' and t(2) checks fail harmlessly; with a comma, Split can return fewer or more than three
        ' parts.
        Contents = Label1.Tag

        If Contents <> "" Then
            If Contents.Contains(",") Then
                t = Contents.Split(",")
            Else
                t(0) = Contents
            End If
        End If

        ' For the "Rumi" tag in that specific font, the measured size is discarded for fixed
        ' values: the wider one for that exact ten-character string and the narrower one for any
        ' other text.
        If t(0) = "Rumi" And fontL.Name = "花園明朝A" Then
            If RawText = "𐹠𐹡𐹢𐹣𐹤𐹥𐹦𐹧𐹨𐹩" Then
                fontSize = New SizeF(637.8515F, 89.8242F)
            Else
                fontSize = New SizeF(267.12888F, 89.8242F)
            End If
        End If

        ' Same 20-pixel padding as Label1_TextChanged; the form is resized here on every repaint.
        fontSize.Width = fontSize.Width + 20
        fontSize.Height = fontSize.Height + 20

        Me.Size = fontSize.ToSize
        Dim bg As Rectangle
        Dim textboxRct As Rectangle
        'textbox

        textboxRct = New Rectangle(pict.Bounds.X + 1, pict.Bounds.Y + 5, pict.Bounds.Width - 2, pict.Bounds.Height - 2)
        ' "Maya" with t(1) "True" left-aligns the text. For other tags with more than two fields,
        ' t(2) "True" moves the text to the top-right and shifts the text box 10 px left;
        ' otherwise t(1) "True" left-aligns it. The GDI path used for TextRenderer ignores these
        ' settings.
        If t(0) = "Maya" Then
            If t(1) = "True" Then
                stringF.Alignment = StringAlignment.Near
            End If
        ElseIf t.Length > 2 Then
            If t(2) = "True" Then
                stringF.Alignment = StringAlignment.Far
                stringF.LineAlignment = StringAlignment.Near
                textboxRct.X = textboxRct.X - 10
                If t(1) = "True" Then
                End If
            Else
                If t(1) = "True" Then
                    stringF.Alignment = StringAlignment.Near
                End If
            End If

        End If


        ' Pen width used both for the border pen and for the inset of the rounded outline.
        Dim bgDashPenWidth As Integer = 1

        bg = pict.Bounds
        ' With a width of 1, Floor(0.5) is 0, so each coordinate becomes twice its value:
        ' PictureBox1 at (0, 0) keeps bg at its bounds, while at (3, 4) bg starts at (6, 8) with
        ' the same size.
        bg.X = bg.X + (bg.X + Math.Floor(bgDashPenWidth / 2))
        bg.Y = bg.Y + (bg.Y + Math.Floor(bgDashPenWidth / 2))

        ' Size of the corner arcs in pixels; the bottom-right corner adds 6 to get an 11 x 11 arc.
        Dim shadowHeight As Integer = 5
        Dim shadowWidth As Integer = 5

        'グラデーション
        p = New Point((bg.Right - bg.Left) / 2, bg.Top)
        ' Both points share the same X at half the width, so the gradient runs vertically, with
        ' the lighter color at the top and the darker one at the bottom.
        bgBrush = New Drawing2D.LinearGradientBrush(p, New Point((bg.Right - bg.Left) / 2, bg.Bottom), bgLeftCol, bgRightCol)

        '四隅のカーブ
        gpath = New Drawing2D.GraphicsPath()
        gpath.StartFigure()
        ' Corners go clockwise from the top-right: 5x5 top-right, 11x11 bottom-right pulled 6 px
        ' up and left, 5x5 bottom-left, 4x4 top-left; CloseFigure joins them with straight edges.
        gpath.AddArc(bg.Right - shadowWidth, bg.Top, shadowWidth, shadowHeight, 270, 90)
        gpath.AddArc((bg.Right - shadowWidth) - 6, (bg.Bottom - shadowHeight) - 6, shadowWidth + 6, shadowHeight + 6, 0, 90)
        gpath.AddArc(bg.Left, bg.Bottom - shadowHeight, shadowWidth, shadowHeight, 90, 90)
        gpath.AddArc(bg.Left, bg.Top, shadowWidth - 1, shadowHeight - 1, 180, 90)
        gpath.CloseFigure()

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.FillPath(bgBrush, gpath)

        ' Clips the form's window to the same rounded outline, built in PictureBox1's bounds
        ' coordinates, so the area outside the corners is not shown; the region is built before
        ' the path is disposed.
        Me.Region = New Region(gpath)
        gpath.Dispose()

        '点線の枠ボックス
        edgeSize = bgDashPenWidth

        Dim r As Rectangle
        ' The border path is one pen width smaller than the fill so that the inset pen keeps the
        ' line inside the filled area.
        r = bg
        r.Width = r.Width - edgeSize
        r.Height = r.Height - edgeSize

        gpathSmooth = New Drawing2D.GraphicsPath()
        gpathSmooth.StartFigure()
        gpathSmooth.AddArc(r.Right - shadowWidth, r.Top, shadowWidth, shadowHeight, 270, 90)
        gpathSmooth.AddArc((r.Right - shadowWidth) - 1, (r.Bottom - shadowHeight) - 1, shadowWidth + 1, shadowHeight + 1, 0, 90)
        gpathSmooth.AddArc(r.Left, r.Bottom - shadowHeight, shadowWidth, shadowHeight, 90, 90)
        gpathSmooth.AddArc(r.Left, r.Top, shadowWidth + 1, shadowHeight + 1, 180, 90)

        gpathSmooth.CloseFigure()

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Solid one-pixel border in the system ControlDarkDark color, even though the variable
        ' name mentions dashes.
        bgDashPen = New Drawing.Pen(Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlDarkDark), bgDashPenWidth)
        bgDashPen.Alignment = Drawing2D.PenAlignment.Inset
        bgDashPen.DashStyle = Drawing2D.DashStyle.Solid
        e.Graphics.DrawPath(bgDashPen, gpathSmooth)


        bgDashPen.Dispose()
        gpathSmooth.Dispose()


        '文字の描画
        If UnicodeMode Then
            ' TextRenderer ignores stringF, so in this mode the text is laid out by GDI's defaults
            ' inside textboxRct.
            TextRenderer.DrawText(e.Graphics, RawText, fontL, textboxRct, Label1.ForeColor)
        Else
            e.Graphics.DrawString(RawText, fontL, fBrush, textboxRct, stringF)
        End If

        '効果
        'ヒエログリフ
        If t(0) = "Hieroglyphs" Then

            ' Resets the format to centered with no wrap, overriding the tag-based alignment
            ' chosen earlier for this effect and for every later block that uses stringF.
            stringF.Alignment = StringAlignment.Center
            stringF.LineAlignment = StringAlignment.Center
            stringF.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
            stringF.FormatFlags = StringFormatFlags.NoWrap

            e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)

            Dim r2 As New RectangleF(0, 0, pict.Bounds.Width, pict.Bounds.Height)

            '回転用ビットマップ作成
            Dim newImage As New Bitmap(pict.Bounds.Width, pict.Bounds.Height)
            ' The text is drawn into an off-screen bitmap over the same gradient, mirrored
            ' horizontally when t(1) is "True", and then stretched over the whole picture.
            Dim newGraphics As Graphics = Graphics.FromImage(newImage)

            With newGraphics

                .Clear(Label1.BackColor)
                .FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
                .DrawRectangle(Pens.Black, 0, 0, pict.Bounds.Width - 1, pict.Bounds.Height - 1)
                .DrawString(RawText, fontL, fBrush, r2, stringF)

            End With

            ' With no comma in the tag, t(1) is "" and the bitmap is left unflipped.
            If t(1) = "True" Then
                newImage.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Else
                newImage.RotateFlip(RotateFlipType.RotateNoneFlipNone)
            End If


            e.Graphics.DrawImage(newImage, r2)


            newGraphics.Dispose()
            newImage.Dispose()

        End If

        '効果
        '棒算数字 横1
        If t(0) = "CountingRodsNum" And Dialog2.CntgRodLine(2) > 0 Then

            ' Covers the base text with the gradient and a black frame, then redraws the text at
            ' the top-left of its centered measured box.
            e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
            pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

            e.Graphics.DrawString(RawText, fontL, fBrush, pos)

            '下線開始
            If Dialog2.CntgRodLine(2) > 0 And Dialog2.CntgRodLine(1) + Dialog2.CntgRodLine(2) <= RawText.Length Then

                ' CntgRodLine(1) is the start index and CntgRodLine(2) the length of the marked
                ' range; the enclosing check keeps start + length within the text, e.g. start 2,
                ' length 3 needs at least 5 characters.
                Dim charr(0) As CharacterRange
                charr(0) = New CharacterRange(Dialog2.CntgRodLine(1), Dialog2.CntgRodLine(2))

                stringF.SetMeasurableCharacterRanges(charr)

                Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                ' Measures the range in a rectangle placed where the text was just drawn, so the
                ' returned bounds lie over the drawn glyphs.
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)
                ' The stroke is 17% of the font size, e.g. 7.65 at 45 points.
                Dim linewidth As Single = fontL.Size * 0.17
                Dim pen As New Pen(fBrush, linewidth)
                Dim italicAdjust As Single = 0.0F

                If fontL.Style = FontStyle.Italic Then
                    Dim xI As Single = fontL.SizeInPoints * 1.3333333333333333 * 0.17
                    italicAdjust = xI
                End If

                ' Cell ascent as a fraction of the em height, times the size in points converted
                ' at 4/3 pixels per point: a 45-point font is 60 px, so a ratio of 0.9 gives 54
                ' px.
                Dim ascentPixel As Single = fontL.SizeInPoints * 1.3333333333333333 * (fontL.FontFamily.GetCellAscent(FontStyle.Regular) / fontL.FontFamily.GetEmHeight(FontStyle.Regular))

                ' The line is diagonal: it runs from the range's top-left corner (shifted by the
                ' italic offset) down to its right edge at ascent depth.
                e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Top, rectf.Right, rectf.Top + ascentPixel)
                pen.Dispose()
                regions(0).Dispose()

            End If

        End If

        '効果
        '棒算数字 横3
        If t(0) = "CountingRodsNum" And Dialog2.CntgRodLine(3) > 0 Then

            ' When this block runs after the previous one, this fill paints over the first block's
            ' text and diagonal line.
            e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
            pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

            ' The brush is disposed before it is replaced (red when CntgRodLine(3) is 1, black
            ' otherwise), so every later block and the final Dispose use the replacement.
            fBrush.Dispose()
            If Dialog2.CntgRodLine(3) = 1 Then
                fBrush = New SolidBrush(Color.Red)
            Else
                fBrush = New SolidBrush(Color.Black)
            End If

            e.Graphics.DrawString(RawText, fontL, fBrush, pos)

        End If

        '効果 アルメニア 下線
        If t(0) = "Armenian" And Dialog2.ArmeniaLine(2) > 0 Then

            ' Fills only the area 3 px inside the edges, so a 3-pixel strip of the earlier
            ' background and border stays visible around it.
            e.Graphics.FillRectangle(bgBrush, 3, 3, pict.Bounds.Width - 6, pict.Bounds.Height - 6)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
            pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))
            e.Graphics.DrawString(RawText, fontL, fBrush, pos)

            '下線開始
            If Dialog2.ArmeniaLine(2) > 0 And Dialog2.ArmeniaLine(1) + Dialog2.ArmeniaLine(2) <= RawText.Length Then
                'StartPos = 1
                'Length = 2
                Dim charr(0) As CharacterRange
                charr(0) = New CharacterRange(Dialog2.ArmeniaLine(1), Dialog2.ArmeniaLine(2))

                stringF.SetMeasurableCharacterRanges(charr)

                Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)
                ' At 45 points the line is 4.5 thick and sits 4.5 below the range's top; an italic
                ' font shifts both ends right by 2.25.
                Dim linewidth As Single = fontL.Size * 0.1
                Dim pen As New Pen(fBrush, linewidth)
                Dim italicAdjust As Single = 0.0F
                If fontL.Style = FontStyle.Italic Then
                    italicAdjust = fontL.Size * 0.05

                End If

                e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Top + linewidth, rectf.Right + italicAdjust, rectf.Top + linewidth)
                pen.Dispose()
                regions(0).Dispose()

            End If

        End If

        'Gothic 下線
        If t(0) = "Gothic" And Dialog2.GothicLine(2) > 0 Then

            ' Same scheme as the Armenian block but with a full-size fill; GothicLine(1) is the
            ' start and GothicLine(2) the length.
            e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
            pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

            e.Graphics.DrawString(RawText, fontL, fBrush, pos)

            '下線開始
            If Dialog2.GothicLine(2) > 0 And Dialog2.GothicLine(1) + Dialog2.GothicLine(2) <= RawText.Length Then

                Dim charr(0) As CharacterRange

                charr(0) = New CharacterRange(Dialog2.GothicLine(1), Dialog2.GothicLine(2))

                stringF.SetMeasurableCharacterRanges(charr)

                Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim linewidth As Single = fontL.Size * 0.1
                Dim pen As New Pen(fBrush, linewidth)
                Dim italicAdjust As Single = 0.0F
                If fontL.Style = FontStyle.Italic Then
                    italicAdjust = fontL.Size * 0.05
                End If
                e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Top + linewidth, rectf.Right + italicAdjust, rectf.Top + linewidth)
                pen.Dispose()
                regions(0).Dispose()

            End If

        End If

        'Coptic script 
        If t(0) = "CopticScript" And Dialog2.CopticLine(2) > -2 Then

            ' The block runs when CopticLine(2) > -2, so the text is redrawn even for a length of
            ' 0 or -1; the lines themselves need a length above 0.
            e.Graphics.FillRectangle(bgBrush, 3, 3, pict.Bounds.Width - 6, pict.Bounds.Height - 6)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
            pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

            e.Graphics.DrawString(RawText, fontL, fBrush, pos)

            Dim italicAdjust As Single = 0.0F
            If fontL.Style = FontStyle.Italic Then
                italicAdjust = fontL.Size * 0.05
            End If

            ' At 45 points the lines are 2.7 thick and sit at top + 8.1, top + 2.7 and top - 2.7,
            ' from the longest range to the shortest.
            Dim linewidth As Single = fontL.Size * 0.06
            '＊1 2本線
            '下線開始
            If Dialog2.CopticLine(2) > 0 And Dialog2.CopticLine(1) + Dialog2.CopticLine(2) <= RawText.Length Then

                Dim charr(0) As CharacterRange

                charr(0) = New CharacterRange(Dialog2.CopticLine(1), Dialog2.CopticLine(2))

                stringF.SetMeasurableCharacterRanges(charr)

                Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                Dim pen As New Pen(fBrush, linewidth)
                e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Top + linewidth * 3, rectf.Right + italicAdjust, rectf.Top + linewidth * 3)
                pen.Dispose()
                regions(0).Dispose()

            End If
            '＊2 2本線上
            '下線開始
            If Dialog2.CopticLine(2) > 0 And Dialog2.CopticLine(3) > 0 And Dialog2.CopticLine(1) + Dialog2.CopticLine(2) - Dialog2.CopticLine(3) <= RawText.Length Then

                Dim charr(0) As CharacterRange

                ' The second range is shorter by CopticLine(3): start 1, length 4 and
                ' CopticLine(3) = 1 give the range (1, 3).
                charr(0) = New CharacterRange(Dialog2.CopticLine(1), Dialog2.CopticLine(2) - Dialog2.CopticLine(3))

                stringF.SetMeasurableCharacterRanges(charr)

                Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                Dim pen As New Pen(fBrush, linewidth)
                e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Top + linewidth * 1, rectf.Right + italicAdjust, rectf.Top + linewidth * 1)
                pen.Dispose()
                regions(0).Dispose()

            End If
            '＊3 2本線下 
            '下線開始
            If Dialog2.CopticLine(2) > 0 And Dialog2.CopticLine(4) > 0 And Dialog2.CopticLine(1) + Dialog2.CopticLine(2) - Dialog2.CopticLine(4) <= RawText.Length Then

                Dim charr(0) As CharacterRange

                ' The third range is shortened by CopticLine(4) in the same way and drawn just
                ' above the range's top.
                charr(0) = New CharacterRange(Dialog2.CopticLine(1), Dialog2.CopticLine(2) - Dialog2.CopticLine(4))

                stringF.SetMeasurableCharacterRanges(charr)

                Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                Dim pen As New Pen(fBrush, linewidth)
                e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Top - linewidth * 1, rectf.Right + italicAdjust, rectf.Top - linewidth * 1)
                pen.Dispose()
                regions(0).Dispose()

            End If

        End If

        'Epact
        If t(0) = "CopticEpact" And Dialog2.CptEptLNG > 0 Then

            ' Only runs when Dialog2.CptEptLNG is above 0; the text is placed against the bottom
            ' edge so the mark drawn above it has room.
            e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
            pos.Y = pict.Bounds.Height - s.Height


            '文字描画はずらして文字描画
            If RawText <> "" Then

                ' A mark string is drawn into a small bitmap, that bitmap is stretched over the
                ' text's box, and the text is drawn on top of it.
                Dim bitmap0 As Bitmap
                Dim graphics0 As Graphics
                Dim rectf2 As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                stringF.Alignment = StringAlignment.Center

                Dim numString As String = "̃"
                ' Assigning to Integer rounds, e.g. s.Height 100 gives amr 10, okeru -12, amr2 10,
                ' a 78 x 100 drawing box at X -12, and a bitmap 53 px wide.
                Dim amr As Integer = s.Height * 0.1
                Dim okeru As Integer = -(amr * 1.2)
                Dim amr2 As Integer = amr

                ' The fonts "Nilus" and "Aegyptus" use the other mark string and larger offsets:
                ' with amr 10, Nilus gets okeru -35 and Aegyptus -20, and both get amr2 30.
                Select Case fontL.Name
                    Case "Nilus"
                        numString = "͠"
                        okeru = -(amr * 3.5)
                        amr2 = amr * 3
                    Case "Aegyptus"
                        numString = "͠"
                        okeru = -amr * 2
                        amr2 = amr * 3
                    Case Else
                End Select

                ' A negative X starts the mark left of the bitmap's origin, and the bitmap width
                ' wd2 clips whatever falls past its right edge.
                Dim rectf As New Rectangle(okeru, 0, s.Height * 0.68 + amr2, s.Height)

                Dim wd2 As Integer = rectf.Width * 0.68

                Select Case fontL.Name
                    Case "Aegyptus"
                        ' "Aegyptus" keeps 85% of the box width instead of 68%, e.g. 98 x 0.85 =
                        ' 83.3, which rounds to 83.
                        wd2 = rectf.Width * 0.85
                    Case Else
                End Select

                bitmap0 = New Bitmap(wd2, rectf.Height)
                graphics0 = Graphics.FromImage(bitmap0)
                With graphics0
                    .DrawString(numString, fontL, fBrush, rectf, stringF)
                End With

                ' DrawImage scales the bitmap to rectf2, the size of the measured text, so the
                ' mark is stretched or squeezed to the text's box.
                e.Graphics.DrawImage(bitmap0, rectf2)
                e.Graphics.DrawString(RawText, fontL, fBrush, pos)

                graphics0.Dispose()
                bitmap0.Dispose()

            End If

        End If

        '効果 首振り文字
        If t(0) = "Rumi" Then

            ' That specific font gets the bitmap route with the picture-sized layout box; any
            ' other font gets a plain redraw at the centered measured position.
            If fontL.Name = "花園明朝A" Then

                stringF.Alignment = StringAlignment.Center
                stringF.LineAlignment = StringAlignment.Center
                stringF.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
                stringF.FormatFlags = StringFormatFlags.NoWrap


                '背景のグラデーション
                e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)

                Dim rr As New RectangleF(0, 0, pict.Bounds.Width, pict.Bounds.Height)

                '回転用ビットマップ作成
                Dim bmp2 As New Bitmap(pict.Bounds.Width, pict.Bounds.Height)
                Dim gp2 As Graphics = Graphics.FromImage(bmp2)

                With gp2

                    .Clear(Label1.BackColor)
                    .FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
                    .DrawRectangle(Pens.Black, 0, 0, pict.Bounds.Width - 1, pict.Bounds.Height - 1)
                    .DrawString(RawText, fontL, fBrush, rr, stringF)

                End With

                '背景が流動的なのを考慮するときにはそれらも含めて描画
                '以外の場合は透過色で描画、もしくはImageアプローチに変更


                e.Graphics.DrawImage(bmp2, rr)

                ' The lines are drawn only for text shorter than 10 characters.
                If RawText.Length < 10 Then

                    ' Using the whole picture as the size puts pos at (0, 0), so the measuring
                    ' rectangle equals rr, the box the text was drawn into with the same stringF.
                    Dim s As SizeF = New SizeF(pict.Bounds.Width, pict.Bounds.Height)
                    Dim pos As PointF

                    pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
                    pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

                    Dim linewidth As Single = fontL.Size * 0.06

                    '下線開始
                    If Dialog2.RumiLine(2) > 0 And Dialog2.RumiLine(3) > 0 And Dialog2.RumiLine(1) + Dialog2.RumiLine(2) - Dialog2.RumiLine(3) <= RawText.Length Then
                        ' The start is 0 when RumiLine(5) is 0, otherwise RumiLine(3), and the
                        ' length is RumiLine(2) - RumiLine(3); e.g. RumiLine(2) = 5, (3) = 2, (5)
                        ' = 1 gives the range (2, 3).
                        Dim startpositer As Integer = 0
                        If Dialog2.RumiLine(5) = 0 Then
                            startpositer = 0
                        Else
                            startpositer = Dialog2.RumiLine(3)
                        End If

                        Dim charr(0) As CharacterRange


                        charr(0) = New CharacterRange(startpositer, Dialog2.RumiLine(2) - Dialog2.RumiLine(3))

                        stringF.SetMeasurableCharacterRanges(charr)

                        Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                        Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                        Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                        Dim pen As New Pen(fBrush, linewidth)
                        ' At 45 points the width is 2.7; this line sits 2.7 above the range's
                        ' bottom and the second one 2.7 below it.
                        e.Graphics.DrawLine(pen, rectf.Left, rectf.Bottom - linewidth * 1, rectf.Right, rectf.Bottom - linewidth * 1)
                        pen.Dispose()
                        regions(0).Dispose()

                    End If
                    '下線開始
                    If Dialog2.RumiLine(2) > 0 And Dialog2.RumiLine(4) > 0 And Dialog2.RumiLine(1) + Dialog2.RumiLine(2) - Dialog2.RumiLine(4) <= RawText.Length Then

                        ' Same rule with RumiLine(4) in place of RumiLine(3), for the lower line.
                        Dim startpositer As Integer = 0
                        If Dialog2.RumiLine(5) = 0 Then
                            startpositer = 0
                        Else
                            startpositer = Dialog2.RumiLine(4)
                        End If

                        Dim charr(0) As CharacterRange

                        charr(0) = New CharacterRange(startpositer, Dialog2.RumiLine(2) - Dialog2.RumiLine(4))

                        stringF.SetMeasurableCharacterRanges(charr)

                        Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                        Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                        Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                        Dim pen As New Pen(fBrush, linewidth)
                        e.Graphics.DrawLine(pen, rectf.Left, rectf.Bottom + linewidth * 1, rectf.Right, rectf.Bottom + linewidth * 1)
                        pen.Dispose()
                        regions(0).Dispose()

                    End If
                End If

                '回転用ビットマップ用グラフィックスオブジェクト後始末
                gp2.Dispose()
                bmp2.Dispose()

            Else

                ' Other fonts redraw over a full fill and use MeasureString's centered box as the
                ' base for the range measurement.
                e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
                e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

                Dim s As SizeF
                Dim pos As New PointF

                s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

                pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
                pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

                e.Graphics.DrawString(RawText, fontL, fBrush, pos)

                If RawText.Length < 10 Then

                    Dim linewidth As Single = fontL.Size * 0.06

                    '下線開始
                    If Dialog2.RumiLine(2) > 0 And Dialog2.RumiLine(3) > 0 And Dialog2.RumiLine(1) + Dialog2.RumiLine(2) - Dialog2.RumiLine(3) <= RawText.Length Then

                        Dim startpositer As Integer = 0
                        If Dialog2.RumiLine(5) = 0 Then
                            startpositer = 0
                        Else
                            startpositer = Dialog2.RumiLine(3)
                        End If

                        Dim charr(0) As CharacterRange
                        charr(0) = New CharacterRange(startpositer, Dialog2.RumiLine(2) - Dialog2.RumiLine(3))

                        stringF.SetMeasurableCharacterRanges(charr)

                        Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                        Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                        Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                        Dim pen As New Pen(fBrush, linewidth)
                        e.Graphics.DrawLine(pen, rectf.Left, rectf.Bottom - linewidth * 1, rectf.Right, rectf.Bottom - linewidth * 1)
                        pen.Dispose()
                        regions(0).Dispose()

                    End If

                    '下線開始
                    If Dialog2.RumiLine(2) > 0 And Dialog2.RumiLine(4) > 0 And Dialog2.RumiLine(1) + Dialog2.RumiLine(2) - Dialog2.RumiLine(4) <= RawText.Length Then


                        Dim startpositer As Integer = 0
                        If Dialog2.RumiLine(5) = 0 Then
                            startpositer = 0
                        Else
                            startpositer = Dialog2.RumiLine(4)
                        End If

                        Dim charr(0) As CharacterRange
                        charr(0) = New CharacterRange(startpositer, Dialog2.RumiLine(2) - Dialog2.RumiLine(4))

                        stringF.SetMeasurableCharacterRanges(charr)

                        Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                        Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                        Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)

                        Dim pen As New Pen(fBrush, linewidth)
                        e.Graphics.DrawLine(pen, rectf.Left, rectf.Bottom + linewidth * 1, rectf.Right, rectf.Bottom + linewidth * 1)
                        pen.Dispose()
                        regions(0).Dispose()

                    End If

                End If

            End If

        End If

        '効果
        'ローマナンバー 上の線
        If t(0) = "Roman" And (Dialog2.RomanLine(8) > 0 Or Dialog2.RomanLine(9) > 0 Or Dialog2.RomanLine(10) > 0 Or Dialog2.RomanLine(11) > 0) Then

            ' Runs when any of RomanLine(8) to RomanLine(11) is positive; each positive one adds a
            ' line over its range.
            e.Graphics.FillRectangle(bgBrush, 3, 3, pict.Bounds.Width - 6, pict.Bounds.Height - 6)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim s As SizeF
            Dim pos As New PointF

            s = e.Graphics.MeasureString(RawText, fontL, pict.Bounds.Width, stringF)

            ' The text is drawn centered on this point through stringF's centered alignment; pos
            ' is moved to the box's top-left corner later, only for measuring.
            pos.X = CSng((pict.Bounds.Width / 2))
            pos.Y = CSng((pict.Bounds.Height / 2))

            e.Graphics.DrawString(RawText, fontL, fBrush, pos, stringF)

            Dim italicAdjust As Single = 0.0F
            If fontL.Style = FontStyle.Italic Then
                ' Sizes use points times 4/3 for pixels: at 45 points that is 60 px, so the italic
                ' shift is 12 and the line width 3.6.
                italicAdjust = fontL.SizeInPoints * 1.3333333333333333 * 0.2
            End If
            Dim linewidth As Single = fontL.SizeInPoints * 1.3333333333333333 * 0.06
            Dim LineW As Single = fontL.FontFamily.GetLineSpacing(fontL.Style)
            ' Line spacing over em height, scaled by the font's Size, gives one line's height in
            ' the font's own unit; e.g. 2355 / 2048 x 45 = about 51.7.
            Dim locY As Single = (fontL.Size * LineW / fontL.FontFamily.GetEmHeight(fontL.Style))

            ' Each length at index i is paired with a start at i - 4, so i = 9 draws over the
            ' range starting at RomanLine(5) with length RomanLine(9).
            For i As Integer = 8 To 11

                Dim effectNumbers As Integer = 0
                effectNumbers = i - 4

                If Dialog2.RomanLine(i) > 0 And Dialog2.RomanLine(effectNumbers) + Dialog2.RomanLine(i) <= RawText.Length Then

                    pos.X = CSng((pict.Bounds.Width / 2) - (s.Width / 2))
                    pos.Y = CSng((pict.Bounds.Height / 2) - (s.Height / 2))

                    Dim charr(0) As CharacterRange

                    charr(0) = New CharacterRange(Dialog2.RomanLine(effectNumbers), Dialog2.RomanLine(i))

                    stringF.SetMeasurableCharacterRanges(charr)

                    Dim layoutRectangle As New RectangleF(pos.X, pos.Y, s.Width, s.Height)
                    Dim regions() As Region = e.Graphics.MeasureCharacterRanges(RawText, fontL, layoutRectangle, stringF)

                    Dim rectf As RectangleF = regions(0).GetBounds(e.Graphics)
                    Dim pen As New Pen(fBrush, linewidth)
                    ' The line sits one line height plus two widths above the range's bottom, i.e.
                    ' over the glyphs; at 45 points that is 7.2 more than the line height.
                    e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Bottom - locY - linewidth * 2, rectf.Right + italicAdjust, rectf.Bottom - locY - linewidth * 2)

                    If i > 15 Then
                        e.Graphics.DrawLine(pen, rectf.Left + italicAdjust, rectf.Bottom - locY - linewidth * 4, rectf.Right + italicAdjust, rectf.Bottom - locY - linewidth * 4)
                    End If

                    pen.Dispose()
                    regions(0).Dispose()

                End If

            Next

        End If


        'Cuneiform
        If t(0) = "Cuneiform" Then

            ' Swaps in a 42-point font and disposes the old one, so the final fontL.Dispose
            ' releases the replacement.
            Dim baseFont As Font = fontL
            fontL = New Font(baseFont.Name, 42.0F, baseFont.Style)
            baseFont.Dispose()

            stringF.Alignment = StringAlignment.Center
            stringF.LineAlignment = StringAlignment.Center
            stringF.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
            stringF.FormatFlags = StringFormatFlags.NoWrap

            e.Graphics.FillRectangle(bgBrush, 3, 3, pict.Bounds.Width - 6, pict.Bounds.Height - 6)
            e.Graphics.DrawRectangle(Pens.Black, pict.Bounds.X, pict.Bounds.Y, pict.Bounds.Width - 1, pict.Bounds.Height - 1)

            Dim r2 As New RectangleF(0, 0, pict.Bounds.Width, pict.Bounds.Height)

            e.Graphics.DrawString(RawText, fontL, fBrush, r2, stringF)


        End If

        ' Draws through a bitmap like the Hieroglyphs block, but whether it mirrors is read from
        ' Dialog2's controls instead of the tag.
        If t(0) = "OldArabians" Then

            stringF.Alignment = StringAlignment.Center
            stringF.LineAlignment = StringAlignment.Center
            stringF.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
            stringF.FormatFlags = StringFormatFlags.NoWrap

            '背景のグラデーション
            e.Graphics.FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)

            Dim r2 As New RectangleF(0, 0, pict.Bounds.Width, pict.Bounds.Height)

            '回転用ビットマップ作成
            Dim bmp2 As New Bitmap(pict.Bounds.Width, pict.Bounds.Height)
            Dim gp2 As Graphics = Graphics.FromImage(bmp2)

            With gp2

                .Clear(Label1.BackColor)
                .FillRectangle(bgBrush, 0, 0, pict.Bounds.Width, pict.Bounds.Height)
                .DrawRectangle(Pens.Black, 0, 0, pict.Bounds.Width - 1, pict.Bounds.Height - 1)
                .DrawString(RawText, fontL, fBrush, r2, stringF)

            End With

            '背景が流動的なのを考慮するときにはそれらも含めて描画
            '以外の場合は透過色で描画、もしくはImageアプローチに変更

            If Dialog2.RBoa00.Checked = True And Dialog2.CbxOldSouthArabian1.Checked = False Then
                '反転
                bmp2.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Else
                '反転
                bmp2.RotateFlip(RotateFlipType.RotateNoneFlipNone)
            End If

            ' Mirrored only when Dialog2.RBoa00 is checked and Dialog2.CbxOldSouthArabian1 is not.
            e.Graphics.DrawImage(bmp2, r2)

            gp2.Dispose()
            bmp2.Dispose()

        End If

        ' Releases the objects held at the end of the paint, including any fBrush or fontL that an
        ' effect block replaced.
        stringF.Dispose()
        fontL.Dispose()
        fBrush.Dispose()
        bgBrush.Dispose()

    End Sub

    ''' <summary>
    ''' The popup closes as soon as the pointer enters or leaves either PictureBox1 or Label1,
    ''' through EventCommon.
    ''' </summary>
    Private Sub PictureBox1_MouseEnter(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseEnter

        EventCommon()

    End Sub

    Private Sub PictureBox1_MouseLeave(sender As Object, e As System.EventArgs) Handles PictureBox1.MouseLeave
        EventCommon()
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As System.EventArgs) Handles Label1.MouseEnter
        EventCommon()
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As System.EventArgs) Handles Label1.MouseLeave
        EventCommon()
    End Sub
    ''' <summary>
    ''' Stops and disposes the timer first so that no further Timer1_Tick reaches this form, then
    ''' closes and disposes it.
    ''' </summary>
    Private Sub EventCommon()

        Timer1.Stop()
        Timer1.Dispose()
        Me.Close()

        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Fires once after the AutoPopDelay interval set in Load and removes the popup the same way
    ''' the mouse handlers do, without touching the timer.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick

        Me.Close()

        Me.Dispose()

    End Sub
End Class
