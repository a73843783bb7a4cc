' Paints the dialog's result labels by hand. Each label's text is split at an arrow followed by an
' ideographic space. The left part is drawn at the label's left padding in the font family of
' LabelTagFontName, and the right part in the label's own font from a fixed column. One Paint
' handler, Label_KisuuHou_Paint, serves many labels and picks extra drawing by comparing the
' sender's Name with named labels. It also reads shared index arrays (CntgRodLine, ArmeniaLine,
' GothicLine, CopticLine, RumiLine, RomanLine) and the state of several radio buttons and check
' boxes. Those arrays hold character starts and lengths inside the right part, so they must match
' the label text when the label repaints, and since each special block clears the whole label
' before redrawing, the last matching block decides what is seen.
Partial Public Class Dialog2
    Inherits Form

    ''' <summary>
    ''' Handles Paint for every label wired to it; sender must be a Label or the CType cast throws.
    ''' The first block draws any non-empty label, then the named-label blocks below repaint over it
    ''' with their extra marks: bars, overlines, a mirrored bitmap, a colour change or an accent
    ''' stretched over the text.
    ''' </summary>
    Public Sub Label_KisuuHou_Paint(sender As Object, e As PaintEventArgs)

        With CType(sender, Label)
            ' Fixed x coordinate in pixels where the right part starts in every block, so the
            ' right parts of all labels line up in one column whatever the width of their left
            ' part; a left part wider than 75 pixels overlaps it.
            Dim x As Integer = 75

            ' An empty label skips this generic drawing; blocks below that do not test the text
            ' length can still run for it.
            If .Text.Length > 0 Then
                ' rmj2 copies the label's own font for the right part; tgj2 takes only the family
                ' name of LabelTagFontName with the label's size and style for the left part. Both
                ' are disposed at the end of the block.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                ' Far alignment only affects the measurement below, because the DrawString calls
                ' that take a PointF here are not given this format.
                sfh.Alignment = StringAlignment.Far

                ' The background is filled first so owner drawing starts from a clean surface in
                ' the label's BackColor.
                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                ' Split point: the arrow's index plus 2 skips the arrow and the ideographic space,
                ' so both stay in the left part. Example: three characters, the arrow, the space,
                ' then XII gives IndexOf 3, i = 5, a left part of 5 characters and XII on the
                ' right. If the marker is absent, IndexOf gives -1 and i becomes 1, so only the
                ' first character is on the left.
                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)

                'Col.: 横書き時の行間(英語)を狭めるため
                If LBRt.IndexOf(vbCrLf) >= 0 Then
                    ' Line breaks in the right part are flattened: removed outright for the one
                    ' font name tested here, replaced by two spaces for every other font, so the
                    ' right part is drawn as a single line.
                    If rmj2.Name = "Maya" Then
                        LBRt = LBRt.Replace(vbCrLf, "")
                    Else
                        LBRt = LBRt.Replace(vbCrLf, "  ")
                    End If
                End If

                ' Only the height of this measurement is used, to centre the left part vertically.
                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                ' Vertical centring: half the label height minus half the text height. Example: a
                ' 40 px label with 18 px text gives y = 20 - 9 = 11.
                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)

                Dim brsF As New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)

                'Col.:123456 ptR = カラム位置
                Dim ptR As New PointF(x, ptL.Y)
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)

                ' Flag_LBep selects the TextRenderer path for LBcpE when RBep01 or RBep02 is
                ' checked, or for LBetr when RBet10 is checked; every other label falls through to
                ' the surrogate test.
                Dim Flag_LBep As Boolean = False
                If .Name = LBcpE.Name And (RBep01.Checked Or RBep02.Checked) Then
                    Flag_LBep = True
                ElseIf .Name = LBetr.Name And RBet10.Checked Then
                    Flag_LBep = True
                End If

                'Col.:123456 Coptic English 表示の時 TextRenderer.DrawText でないと HotkeyPrefix.Noneが効かない
                If Flag_LBep Then
                    ' TextRenderer takes an integer Point, so the float column position is
                    ' rounded.
                    Dim PtR_Int As Point = Point.Round(ptR)
                    TextRenderer.DrawText(e.Graphics, LBRt, rmj2, PtR_Int, .ForeColor)
                Else
                    '古代南アラビア文字 or サロゲートを含む場合
                    Dim boolSurrogate As Boolean = False
                    ' One surrogate char anywhere in the right part is enough to switch to
                    ' TextRenderer, and the loop stops at the first one; text without surrogates
                    ' keeps GDI+ DrawString.
                    Dim c As Char
                    For Each c In LBRt
                        If Char.IsSurrogate(c) = True Then
                            boolSurrogate = True
                            Exit For
                        End If
                    Next
                    If boolSurrogate Then
                        Dim PtR_Int As Point = Point.Round(ptR)
                        TextRenderer.DrawText(e.Graphics, LBRt, rmj2, PtR_Int, .ForeColor)
                    Else
                        e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)
                    End If
                End If

                ' Every GDI object made in this block is released here; each later block creates
                ' and disposes its own set.
                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            '2桁の数値を180度回転した場合に、行の途中に文字を表示
            'Coptic英語では 12Ϣ = 6000 などのように表記することがある
            If .Name = LBhie.Name And .Text.Length > 0 Then
                ' For LBhie the right part is drawn into its own bitmap so it can be mirrored. The
                ' bitmap is filled with the label's BackColor before drawing, then placed at
                ' column x with the measured size of the right part.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style) 'フォント名
                Dim sfh As New StringFormat
                Dim sfR As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Near
                sfR.Alignment = StringAlignment.Near
                sfR.LineAlignment = StringAlignment.Center
                sfR.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None 'Col.:123456 アンパサンドを表示するため
                ' NoWrap keeps the right part on one line when measured, and that width sets the
                ' bitmap width below.
                sfR.FormatFlags = StringFormatFlags.NoWrap

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2 '→の位置(文字数)
                Dim LBLt As String = .Text.Substring(0, i) '漢数字
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i) '単位表記
                Dim szhL As SizeF
                Dim szhR As SizeF
                If LBRt.IndexOf(vbCrLf) >= 0 Then
                    ' Unlike the first block, line breaks here are always replaced by two spaces,
                    ' whatever the font.
                    LBRt = LBRt.Replace(vbCrLf, "  ")
                End If
                szhL = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                ' The right part is measured with sfR, the same format used to draw it into the
                ' bitmap, so the bitmap fits the drawn text.
                szhR = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfR)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2) '左端を空ける 'Col.:123456
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                Dim rectR As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)

                ' ToSize truncates the measured width, so one pixel is added back. Example: 52.7
                ' becomes 52, then goukei is 53.
                Dim goukei As Integer = szhR.ToSize.Width + 1
                Dim rectT As Rectangle = New Rectangle(0, 0, goukei, szhR.ToSize.Height)

                Dim bmp As New Bitmap(goukei, szhR.ToSize.Height)
                Dim g As Graphics = Graphics.FromImage(bmp)
                With g
                    .Clear(CType(sender, Label).BackColor) 'Col.:123456 半透明の部分があるため
                    .FillRectangle(brsB, 0, 0, goukei, szhR.ToSize.Height)
                    .DrawString(LBRt, rmj2, brsF, rectT, sfR)
                End With
                ' Mirrors the bitmap left to right when RBhg20, RBhg21 or RBhg22 is checked;
                ' RotateNoneFlipNone leaves it as drawn.
                If RBhg20.Checked Or RBhg21.Checked Or RBhg22.Checked Then
                    bmp.RotateFlip(RotateFlipType.RotateNoneFlipX)
                Else
                    bmp.RotateFlip(RotateFlipType.RotateNoneFlipNone)
                End If
                ' DrawImage scales the bitmap, whose width is the truncated measure plus one
                ' pixel, into the unrounded measured rectangle at the column.
                e.Graphics.DrawImage(bmp, rectR)
                g.Dispose()
                bmp.Dispose()

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                sfR.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Col.: Chaldaean Rendering 縦書きの場合はベースラインを設けない→あまり見栄え無し
            If .Name = LBcrd.Name And (CntgRodLine(2) > 0) Then
                ' For LBcrd with CntgRodLine(2) positive, the label is redrawn and a slanted
                ' stroke is drawn over a span of the right part. CntgRodLine(1) is the start index
                ' and CntgRodLine(2) the length, both counted in characters of the right part
                ' after the split.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style) '単位フォント
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)

                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                ' The span must end inside the right part; when start plus length exceeds its
                ' length, no stroke is drawn and only the text remains.
                If CntgRodLine(2) > 0 And (CntgRodLine(1) + CntgRodLine(2)) <= LBRt.Length Then
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(CntgRodLine(1), CntgRodLine(2))
                    sfh.SetMeasurableCharacterRanges(ctr)

                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    ' MeasureCharacterRanges lays the right part out in a rectangle at the same
                    ' point where DrawString placed it, so the bounds of reg(0), the single range
                    ' set, are in label coordinates.
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    ' Stroke width is 17 percent of the font size; a size of 12 gives 2.04.
                    Dim lineW As Single = .Font.Size * 0.17
                    Dim pen As New Pen(brsF, lineW)
                    Dim SizeB As Single = 0
                    ' For italic, the stroke's start moves right by 17 percent of the font size in
                    ' pixels (points times 96/72). A 12 pt font is 16 px, so the shift is 2.72 px.
                    If .Font.Style = FontStyle.Italic Then SizeB = .Font.SizeInPoints * (96 / 72) * 0.17
                    ' SizeR is the font's cell ascent in pixels: point size times 96/72 times
                    ' ascent over em height. With 12 pt and an ascent of 0.8 em, that is 16 × 0.8
                    ' = 12.8 px.
                    Dim SizeR As Single = rmj2.SizeInPoints * (96 / 72) * (rmj2.FontFamily.GetCellAscent(FontStyle.Regular) / rmj2.FontFamily.GetEmHeight(FontStyle.Regular))
                    ' The stroke runs from the top-left of the span to its right edge one ascent
                    ' lower, so it slants down across the glyphs.
                    e.Graphics.DrawLine(pen, rectF.Left + SizeB, rectF.Top, rectF.Right, rectF.Top + SizeR)
                    pen.Dispose()
                End If

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            '(既)[マ]を##の赤色で表示
            If .Name = LBcrd.Name And CntgRodLine(3) > 0 Then
                ' Second LBcrd block, chosen by CntgRodLine(3): 1 draws the right part in red, any
                ' other positive value in black, while the left part keeps ForeColor. It refills
                ' the whole background, so when both LBcrd conditions hold it paints over the
                ' stroke from the block above.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style) '単位フォント
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)

                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                If CntgRodLine(3) = 1 Then
                    brsF = New SolidBrush(Color.Red)
                Else
                    brsF = New SolidBrush(Color.Black)
                End If
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Astronomical Armenian でイスラム世紀を表示するため「ⴻ」の上にラインを引く
            If .Name = LBarm.Name And (ArmeniaLine(2) > 0) Then
                ' For LBarm, a straight overline is drawn over the span that starts at
                ' ArmeniaLine(1) with length ArmeniaLine(2). The same end-of-text guard as the
                ' LBcrd stroke applies.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)
                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                If ArmeniaLine(2) > 0 And (ArmeniaLine(1) + ArmeniaLine(2)) <= LBRt.Length Then
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(ArmeniaLine(1), ArmeniaLine(2))
                    sfh.SetMeasurableCharacterRanges(ctr)

                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    ' Line width is a tenth of the font size, and the line's centre sits one width
                    ' below the span's top, so the stroke lies just inside the top edge. Example:
                    ' size 20 gives width 2, centred at top + 2.
                    Dim lineW As Single = .Font.Size * 0.1
                    Dim pen As New Pen(brsF, lineW)
                    Dim size As Single = 0 '斜体の場合
                    ' Italic moves both ends right by 5 percent of the font size, following the
                    ' glyph slant near the top of the line.
                    If .Font.Style = FontStyle.Italic Then size = .Font.Size * 0.05
                    e.Graphics.DrawLine(pen, rectF.Left + size, rectF.Top + lineW, rectF.Right + size, rectF.Top + lineW)
                    pen.Dispose()
                End If

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Gothic でアラビア世紀を表示するため「ே」の上にラインを引く
            If .Name = LBgth.Name And (GothicLine(2) > 0) Then
                ' For LBgth the drawing matches the LBarm block, with GothicLine giving the start
                ' and length of the overlined span, except that line breaks are first replaced in
                ' the right part.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)
                ' The test looks at the whole label text; the replacement acts on the right part
                ' only. Each two-character CRLF becomes two spaces, so character positions after
                ' it, which GothicLine indexes, do not move.
                If .Text.IndexOf(vbCrLf) >= 0 Then
                    LBRt = LBRt.Replace(vbCrLf, "  ") '最終行末の vbCrLf を半角空白2つにする
                End If
                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                If GothicLine(2) > 0 And (GothicLine(1) + GothicLine(2)) <= LBRt.Length Then
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(GothicLine(1), GothicLine(2))
                    sfh.SetMeasurableCharacterRanges(ctr)

                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    Dim lineW As Single = .Font.Size * 0.1
                    Dim pen As New Pen(brsF, lineW)
                    Dim size As Single = 0 '斜体の場合
                    If .Font.Style = FontStyle.Italic Then size = .Font.Size * 0.05
                    e.Graphics.DrawLine(pen, rectF.Left + size, rectF.Top + lineW, rectF.Right + size, rectF.Top + lineW)
                    pen.Dispose()
                End If

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Col.:123456 Cpt 1/10px
            If .Name = LBcpt.Name And (CopticLine(2) > -2) Then
                ' For LBcpt, up to three parallel lines are drawn over spans of the right part.
                ' The block is entered when CopticLine(2) is above -2, so 0 and -1 redraw the
                ' label with no lines, because each line also needs CopticLine(2) positive.
                ' CopticLine(1) is the start and CopticLine(2) the full length; CopticLine(3) and
                ' CopticLine(4) shorten the span from its end for the other two lines.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)
                If .Text.IndexOf(vbCrLf) >= 0 Then
                    LBRt = LBRt.Replace(vbCrLf, "  ") '最終行末の vbCrLf を半角空白2つにする
                End If

                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                Dim SizeB As Single = 0 '斜体の場合
                If .Font.Style = FontStyle.Italic Then SizeB = .Font.Size * 0.05
                ' All three lines share this width, 6 percent of the font size, and their vertical
                ' offsets are multiples of it. Example: size 10 gives 0.6, placing the lines at
                ' top + 1.8, top + 0.6 and top - 0.6 of their spans.
                Dim lineW2 As Single = .Font.Size * 0.06

                'Line2
                If CopticLine(2) > 0 And (CopticLine(1) + CopticLine(2)) <= LBRt.Length Then
                    ' Line2 covers the full span and is the lowest of the three, three widths
                    ' below the span's top.
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(CopticLine(1), CopticLine(2))
                    sfh.SetMeasurableCharacterRanges(ctr)

                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    Dim pen As New Pen(brsF, lineW2)
                    e.Graphics.DrawLine(pen, rectF.Left + SizeB, rectF.Top + (lineW2 * 3), rectF.Right + SizeB, rectF.Top + (lineW2 * 3))
                    pen.Dispose()
                End If

                'Line1
                If CopticLine(2) > 0 And CopticLine(3) > 0 And (CopticLine(1) + CopticLine(2) - CopticLine(3)) <= LBRt.Length Then
                    ' Line1 covers the span minus its last CopticLine(3) characters, one width
                    ' below the top. Example: start 2, length 5 and CopticLine(3) = 2 measure
                    ' characters 2 to 4.
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(CopticLine(1), CopticLine(2) - CopticLine(3))
                    sfh.SetMeasurableCharacterRanges(ctr)

                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    Dim pen As New Pen(brsF, lineW2)
                    e.Graphics.DrawLine(pen, rectF.Left + SizeB, rectF.Top + (lineW2 * 1), rectF.Right + SizeB, rectF.Top + (lineW2 * 1))
                    pen.Dispose()
                End If

                'Line3
                If CopticLine(2) > 0 And CopticLine(4) > 0 And (CopticLine(1) + CopticLine(2) - CopticLine(4)) <= LBRt.Length Then
                    ' Line3 covers the span minus its last CopticLine(4) characters and is drawn
                    ' one width above the top, the highest of the three.
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(CopticLine(1), CopticLine(2) - CopticLine(4))
                    sfh.SetMeasurableCharacterRanges(ctr)

                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    Dim pen As New Pen(brsF, lineW2)
                    e.Graphics.DrawLine(pen, rectF.Left + SizeB, rectF.Top - (lineW2 * 1), rectF.Right + SizeB, rectF.Top - (lineW2 * 1))
                    pen.Dispose()
                End If

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Col.: Coptic 月日を示すピリオドを見やすいドットに置換
            If .Name = LBcpE.Name And CptEptLNG > 0 Then
                ' For LBcpE with CptEptLNG positive, the combining mark in S2 is rendered into a
                ' small bitmap and stretched over the whole right part, and then the right part
                ' itself is drawn on top.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)
                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LtLBL As String = .Text.Substring(0, i)
                Dim LtLBR As String = .Text.Substring(i, .Text.Length - i)
                If .Text.IndexOf(vbCrLf) >= 0 Then
                    LtLBR = LtLBR.Replace(vbCrLf, "  ") '最終行末の vbCrLf を半角空白2つにする
                End If

                Dim szhL As SizeF = e.Graphics.MeasureString(LtLBL, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LtLBR, rmj2, .Width, sfh)
                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LtLBL, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置

                'Col.:123456 Coptic J_B Roman #16,355 月日の上にドットラインを引く
                If LtLBR <> "" Then
                    Dim rectR As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    ' Center alignment applies to drawing S2 inside rectS, so the mark is centred
                    ' in that box.
                    sfh.Alignment = StringAlignment.Center

                    Dim S2 As String = "̃" '通常
                    ' Push1 is a tenth of the right part's height, converted to Integer, and the
                    ' offsets are multiples of it. Example: height 20 gives Push1 2, OffsetX -2
                    ' (rounded from -2.4) and OffsetY 2 for fonts not listed.
                    Dim Push1 As Integer = (szhR.Height * 0.1) '月日用の上の線はパディングを0.1emにする
                    Dim OffsetX As Integer = -(Push1 * 1.2) '書き出し時左に
                    Dim OffsetY As Integer = Push1 '書き出し時下に
                    ' Per-font tuning by font name: both listed fonts use the other mark and
                    ' larger offsets, and the second also gets a font one unit larger. That font
                    ' replaces rmj2, so the right part drawn after the bitmap uses it too, and the
                    ' old font is disposed at once.
                    Select Case rmj2.Name
                        Case "Nilus"
                            S2 = "͠" '100%
                            OffsetX = -(Push1 * 3.5) 'Col.: Rosetta 字粗の上のドットラインを改良
                            OffsetY = (Push1 * 3)
                        Case "Aegyptus"
                            S2 = "͠" 'Coptic Scriptorium
                            OffsetX = -Push1 * 2
                            OffsetY = Push1 * 3
                            Dim rmjOld As Font = rmj2
                            rmj2 = New Font(rmjOld.Name, rmjOld.Size + 1, rmjOld.Style)
                            rmjOld.Dispose()
                    End Select

                    ' rectS starts at OffsetX so the mark is shifted left, and its width is 0.68
                    ' of the height plus OffsetY. Example: height 20 and Push1 2 give 13.6 + 2,
                    ' rounded to 16, starting at x = -2.
                    Dim rectS As Rectangle = New Rectangle(OffsetX, 0, szhR.Height * 0.68 + OffsetY, szhR.Height) 'Col.:123456
                    ' The bitmap is narrower than rectS, 0.68 of its width or 0.85 for the
                    ' enlarged font, so any part of the mark past its edge is not kept. Example:
                    ' 16 × 0.68 = 10.88, giving 11 px.
                    Dim goukei As Integer = rectS.Width * 0.68
                    If rmj2.Name = "Aegyptus" Then goukei = rectS.Width * 0.85
                    ' The bitmap is not cleared, so it starts transparent, and only the mark's
                    ' pixels cover what lies behind it.
                    Dim bmp As Bitmap = New Bitmap(goukei, rectS.Height)
                    Dim g As Graphics = Graphics.FromImage(bmp)
                    With g
                        .DrawString(S2, rmj2, brsF, rectS, sfh)
                    End With
                    ' The bitmap is stretched to the full measured size of the right part at the
                    ' column, so the mark spans the whole right part.
                    e.Graphics.DrawImage(bmp, rectR)
                    g.Dispose()
                    bmp.Dispose()
                End If

                ' Drawn after the bitmap, so the text lies on top of the mark.
                e.Graphics.DrawString(LtLBR, rmj2, brsF, ptR)

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Rum 1/10px
            If .Name = LBrum.Name And .Text.Length > 0 Then
                ' For LBrum, two lines are drawn near the bottom of spans of the right part.
                ' RumiLine(2) is the length, (3) and (4) shorten it for each line, and (5) chooses
                ' where each span starts.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style) '単位フォント
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                sfh.Alignment = StringAlignment.Far
                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)
                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                Dim brsF As New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                Dim lineW2 As Single = (.Font.Size * 0.06) '.6px

                'Line2
                If RumiLine(2) > 0 And RumiLine(3) > 0 And (RumiLine(1) + RumiLine(2) - RumiLine(3)) <= LBRt.Length Then
                    ' With RumiLine(5) zero, the span starts at the first character; otherwise it
                    ' starts at RumiLine(3), the same amount that shortens it, so it ends at
                    ' RumiLine(2). Example: RumiLine(2) = 6 and RumiLine(3) = 2 give characters 0
                    ' to 3, or 2 to 5 when RumiLine(5) is set.
                    Dim Start2 As Integer = 0
                    If RumiLine(5) = 0 Then
                        Start2 = 0
                    Else
                        Start2 = RumiLine(3)
                    End If
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(Start2, RumiLine(2) - RumiLine(3))
                    sfh.SetMeasurableCharacterRanges(ctr)
                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    Dim pen As New Pen(brsF, lineW2)
                    ' Line2 sits two widths above the bottom of the span's bounds, inside the text
                    ' box.
                    e.Graphics.DrawLine(pen, rectF.Left, rectF.Bottom - (lineW2 * 2), rectF.Right, rectF.Bottom - (lineW2 * 2))
                    pen.Dispose()
                End If

                'Line3
                If RumiLine(2) > 0 And RumiLine(4) > 0 And (RumiLine(1) + RumiLine(2) - RumiLine(4)) <= LBRt.Length Then
                    ' Same start rule as Line2, with RumiLine(4) as both the offset and the amount
                    ' removed from the length.
                    Dim Start3 As Integer = 0
                    If RumiLine(5) = 0 Then
                        Start3 = 0
                    Else
                        Start3 = RumiLine(4)
                    End If
                    Dim ctr(0) As CharacterRange
                    ctr(0) = New CharacterRange(Start3, RumiLine(2) - RumiLine(4))
                    sfh.SetMeasurableCharacterRanges(ctr)
                    Dim rect As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                    Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rect, sfh)
                    Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                    Dim pen As New Pen(brsF, lineW2)
                    ' Line3 sits one width below the bottom of the span's bounds, under Line2.
                    e.Graphics.DrawLine(pen, rectF.Left, rectF.Bottom + (lineW2 * 1), rectF.Right, rectF.Bottom + (lineW2 * 1))
                    pen.Dispose()
                End If

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Roman 1/10px
            If .Name = LBrom.Name And .Text.Length > 0 Then
                ' For LBrom, up to four overlines are drawn, one for each pair of RomanLine
                ' entries: indexes 4 to 7 hold the starts and 8 to 11 the matching lengths.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LBLt As String = .Text.Substring(0, i)
                Dim LBRt As String = .Text.Substring(i, .Text.Length - i)
                If .Text.IndexOf(vbCrLf) >= 0 Then
                    LBRt = LBRt.Replace(vbCrLf, "  ") '最終行末の vbCrLf を半角空白2つにする
                End If

                Dim szhL As SizeF = e.Graphics.MeasureString(LBLt, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LBRt, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LBLt, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                brsF.Dispose()
                brsF = New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LBRt, rmj2, brsF, ptR)

                If RomanLine(8) > 0 Or RomanLine(9) > 0 Or RomanLine(10) > 0 Or RomanLine(11) > 0 Then

                    Dim SizeB As Single = 0 '斜体の場合
                    ' Italic shift is 15 percent of the font size in pixels; 12 pt is 16 px, so
                    ' the shift is 2.4 px. obliqueY2 (5 percent, or 0.8 px at 12 pt) is both the
                    ' pen width and the unit of vertical offset.
                    If .Font.Style = FontStyle.Italic Then SizeB = .Font.SizeInPoints * (96 / 72) * 0.15
                    Dim obliqueY2 As Single = .Font.SizeInPoints * (96 / 72) * 0.05

                    ' Oheight is the line spacing in font design units, cast to Integer. Scaled by
                    ' Size over the em height, it becomes the line height in the font's size unit.
                    ' Example: spacing 2400 and em 2048 at size 12 give about 14.06.
                    Dim Oheight As Integer = rmj2.FontFamily.GetLineSpacing(rmj2.Style)
                    Dim oldscaleheight As Single = rmj2.Size * Oheight / rmj2.FontFamily.GetEmHeight(rmj2.Style) '実際の文字の高さ

                    ' Near alignment on both axes lays the measured range out from the top-left of
                    ' rectR, which is where the right part was drawn.
                    sfh.Alignment = StringAlignment.Near
                    sfh.LineAlignment = StringAlignment.Near
                    Dim startLN1 As Integer = 0

                    ' startLN2 runs from 8 to 11, and startLN1 = startLN2 - 4 gives 4 to 7,
                    ' pairing each length with its start. A pair with zero length, or one that
                    ' reaches past the right part, is skipped.
                    For startLN2 As Integer = 8 To 11
                        startLN1 = (startLN2 - 4)
                        If RomanLine(startLN2) > 0 And (RomanLine(startLN1) + RomanLine(startLN2)) <= LBRt.Length Then
                            Dim ctr(0) As CharacterRange
                            ctr(0) = New CharacterRange(RomanLine(startLN1), RomanLine(startLN2))
                            sfh.SetMeasurableCharacterRanges(ctr)
                            Dim rectR As New RectangleF(ptR.X, ptR.Y, szhR.Width, szhR.Height)
                            Dim reg() As Region = e.Graphics.MeasureCharacterRanges(LBRt, rmj2, rectR, sfh)
                            Dim rectF As RectangleF = reg(0).GetBounds(e.Graphics)
                            Dim descent As Single = rmj2.FontFamily.GetCellDescent(rmj2.Style)
                            ' Each overline is drawn one line height (oldscaleheight) above the
                            ' bottom of the span's bounds, then two pen widths higher.
                            Dim pen As New Pen(brsF, obliqueY2)
                            'Col.:123456 PC環境によっては次行の英語表記が重なるため1.5pxずらし
                            e.Graphics.DrawLine(pen, rectF.Left + SizeB, rectF.Bottom - oldscaleheight - (obliqueY2 * 2), rectF.Right + SizeB, rectF.Bottom - oldscaleheight - (obliqueY2 * 2))
                            If startLN2 > 15 Then
                                e.Graphics.DrawLine(pen, rectF.Left + SizeB, rectF.Bottom - oldscaleheight - (obliqueY2 * 4), rectF.Right + SizeB, rectF.Bottom - oldscaleheight - (obliqueY2 * 4))
                            End If
                            pen.Dispose()
                        End If
                    Next

                End If

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            'Col.:123456 Cunnieform NABU
            If .Name = LBcun.Name And CBcf05.Checked = True Then
                ' For LBcun with CBcf05 checked, the label is redrawn in two parts in ForeColor
                ' with no extra marks. This replaces the first block's output, including any
                ' TextRenderer drawing chosen for surrogate text, with GDI+ DrawString.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style) '単位フォント
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                Dim brsF As New SolidBrush(.ForeColor)
                sfh.Alignment = StringAlignment.Far

                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LtLBL As String = .Text.Substring(0, i)
                Dim LtLBR As String = .Text.Substring(i, .Text.Length - i)
                Dim szhL As SizeF = e.Graphics.MeasureString(LtLBL, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LtLBR, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2)
                e.Graphics.DrawString(LtLBL, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置
                e.Graphics.DrawString(LtLBR, rmj2, brsF, ptR)

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If

            '古代南アラビア文字 SouthArabian 改行表記時の文字色が薄くなることの対策
            '.SizeToContent は行数の中央に表示されないため.Padding で対策
            If .Name = LBoab.Name And .Text.Length > 0 Then
                ' For LBoab, the right part is drawn into a bitmap one pixel wider than its
                ' measured width and then drawn at the column. It is mirrored left to right when
                ' RBoa00 is checked and CbxOldSouthArabian1 is not.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim tgj2 As New Font(LabelTagFontName.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                sfh.Alignment = StringAlignment.Far
                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim i As Integer = .Text.IndexOf("→" & vbIdeographicSpace) + 2
                Dim LtLBL As String = .Text.Substring(0, i)
                Dim LtLBR As String = .Text.Substring(i, .Text.Length - i)
                Dim szhL As SizeF = e.Graphics.MeasureString(LtLBL, tgj2, .Width, sfh)
                Dim szhR As SizeF = e.Graphics.MeasureString(LtLBR, rmj2, .Width, sfh)

                Dim ptL As New PointF(.Padding.Left, .Height / 2 - szhL.Height / 2) 'Col.:123456
                Dim brsF As New SolidBrush(.ForeColor)
                e.Graphics.DrawString(LtLBL, tgj2, brsF, ptL)
                Dim ptR As New PointF(x, .Height / 2 - szhR.Height / 2) 'カラム位置

                ' CInt rounds the measured size to whole pixels, and the bitmap and destination
                ' use the same rounded size, so the image is drawn without scaling.
                Dim rectR As New RectangleF(ptR.X, ptR.Y, CInt(szhR.Width) + 1, CInt(szhR.Height))
                Dim rectT As New RectangleF(0, 0, CInt(szhR.Width) + 1, CInt(szhR.Height))

                Dim bmp As New Bitmap(CInt(szhR.Width) + 1, CInt(szhR.Height))
                Dim g As Graphics = Graphics.FromImage(bmp)
                With g
                    .Clear(CType(sender, Label).BackColor)
                    ' Drawn with sfh, whose Far alignment right-aligns the text inside the bitmap.
                    .DrawString(LtLBR, rmj2, brsF, rectT, sfh)
                End With

                '古代南アラビア文字の左側が切れるため転置しない（左側に伸ばした）
                If RBoa00.Checked And CbxOldSouthArabian1.Checked = False Then
                    bmp.RotateFlip(RotateFlipType.RotateNoneFlipX)
                Else
                    bmp.RotateFlip(RotateFlipType.RotateNoneFlipNone)
                End If

                e.Graphics.DrawImage(bmp, rectR)
                g.Dispose()
                bmp.Dispose()

                rmj2.Dispose()
                tgj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If


            '.Dock = Fill にしたものの合体
            If .Name = LBeg1.Name Or .Name = LBeg2.Name Then
                ' LBeg1 and LBeg2 draw their whole text without splitting at the arrow, starting
                ' at the left padding and centred vertically.
                Dim rmj2 As New Font(.Font.Name, .Font.Size, .Font.Style)
                Dim sfh As New StringFormat
                Dim brsB As New SolidBrush(.BackColor)
                sfh.Alignment = StringAlignment.Far
                e.Graphics.FillRectangle(brsB, 0, 0, .Width, .Height)

                Dim str As String = .Text '.Dock = Fill なため、.SizeToContent ではないので右端の空白は出ない
                ' The layout width is the label width plus 500, so the height is measured for text
                ' laid out wider than the label rather than wrapped to its width.
                Dim sz As SizeF = e.Graphics.MeasureString(str, rmj2, .Width + 500, sfh)
                Dim pt As New PointF(.Padding.Left, .Height / 2 - sz.Height / 2) 'Col.:123456
                Dim brsF As New SolidBrush(.ForeColor)
                e.Graphics.DrawString(str, rmj2, brsF, pt)

                rmj2.Dispose()
                sfh.Dispose()
                brsB.Dispose()
                brsF.Dispose()
            End If

        End With

    End Sub

End Class
