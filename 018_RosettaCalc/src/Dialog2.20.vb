' Owner-draws the dialog's ToolTip1 tooltips, but only while CheckBoxSetteiToolTip is checked. It
' paints a background and border, plain when Form1.ossw is set and a rounded vertical gradient
' otherwise, then draws the tooltip text. The associated control's comma-separated Tag decides how
' the text is laid out: its first field picks a mode that may mirror a bitmap, enlarge the font,
' or add strike, over- and underlines. The start and length of each line come from shared arrays
' such as CntgRodLine, ArmeniaLine, GothicLine, CopticLine, RumiLine and RomanLine. Colours come
' from ToolTipCLRB and ToolTipCLRF, the font face from ToolTipFont, and ToolTipCLRBbrighter and
' ToolTipCLRBdarker are rewritten on each call.
Imports System.Drawing.Text
Imports System.Math
Imports System.Numerics
Imports System.Text.RegularExpressions
Imports System.Resources
Imports System.IO
Imports System.IO.MemoryStream
Imports System.Drawing.Drawing2D
Partial Public Class Dialog2

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints one tooltip for e.AssociatedControl inside e.Bounds. Each script branch below paints
    ''' over what the default text drawing left behind, and every GDI object created here is
    ''' disposed before the handler returns.
    ''' </summary>
    Private Sub ToolTip1_Draw(sender As System.Object, e As System.Windows.Forms.DrawToolTipEventArgs)
        ' When the check box is not checked the handler returns before painting, so nothing is
        ' created or disposed and TT1Clear is not called.
        If CheckBoxSetteiToolTip.CheckState <> CheckState.Checked Then Exit Sub

        Dim radiusR As Integer
        Dim radiusB As Integer
        Dim pressDepth As Integer
        Dim txtBrush As SolidBrush
        Dim okRGB As Integer()
        Dim StrTAG As String
        Dim tTipText As String = ""
        Dim fnt As Font
        Dim fntHH As Single
        Dim rect As Rectangle
        Dim txtBrushStyle As LinearGradientBrush
        Dim gfxBackgnd As GraphicsPath
        Dim gfxForegnd As GraphicsPath
        Dim pen As Pen
        Dim rect2 As Rectangle
        Dim rect3 As Rectangle
        Dim fmt As StringFormat
        ' Default text size is 45 points, since the Font constructor used below takes its size in
        ' points.
        fntHH = 45

        ' Needs at least one character of text, because Substring(0, 1) reads the first character;
        ' text starting with "<" is drawn at 12 points instead of 45.
        tTipText = Me.ToolTip1.GetToolTip(e.AssociatedControl)
        If tTipText.Substring(0, 1) = "<" Then
            fntHH = 12
        End If
        Dim tWorDs() As String
        ' Only the face name and style of ToolTipFont are kept; the size always comes from fntHH.
        Dim tTipFntNM As String = ToolTipFont.Name
        Dim up32 As Boolean = False
        ' Detects any surrogate pair, i.e. a character outside the Basic Multilingual Plane; such
        ' text goes through TextRenderer in the default branch instead of Graphics.DrawString.
        If Regex.IsMatch(tTipText, "[\uD800-\uDBFF][\uDC00-\uDFFF]") Then
            up32 = True
        End If
        fnt = New Font(tTipFntNM, fntHH, ToolTipFont.Style)
        ' With Form1.ossw set, the standard background and border are drawn and the rectangular
        ' style is used later; otherwise the back colour is made transparent so the rounded path
        ' can shape the tip.
        If Form1.ossw Then
            ToolTip1.BackColor = ToolTipCLRB
            e.DrawBackground()
            e.DrawBorder()
        Else
            ToolTip1.BackColor = Color.Transparent
            e.DrawBackground()
        End If

        ToolTipCLRBbrighter = ToolTipCLRB
        Dim offsetEh As Integer = 15
        Dim i As Integer
        'brighter background color
        okRGB = New Integer() {ToolTipCLRBbrighter.R, ToolTipCLRBbrighter.G, ToolTipCLRBbrighter.B}
        ' Each channel is raised by 15 and capped at 255: R=100 becomes 115, R=250 becomes 255.
        For i = 0 To okRGB.Length - 1
            If okRGB(i) + offsetEh < 255 Then
                okRGB(i) = okRGB(i) + offsetEh
            Else
                okRGB(i) = 255
            End If
        Next
        ' FromArgb with three values yields an opaque colour, so any alpha in ToolTipCLRB is
        ' dropped from both derived colours.
        ToolTipCLRBbrighter = Color.FromArgb(okRGB(0), okRGB(1), okRGB(2))

        'darker backgrund color
        ToolTipCLRBdarker = ToolTipCLRB
        okRGB = New Integer() {ToolTipCLRBdarker.R, ToolTipCLRBdarker.G, ToolTipCLRBdarker.B}
        ' Each channel is lowered by 15 and floored at 0: G=100 becomes 85, G=10 becomes 0.
        For i = 0 To okRGB.Length - 1
            If okRGB(i) - offsetEh > 0 Then
                okRGB(i) = okRGB(i) - offsetEh
            Else
                okRGB(i) = 0
            End If
        Next

        ToolTipCLRBdarker = Color.FromArgb(okRGB(0), okRGB(1), okRGB(2))
        txtBrush = New SolidBrush(ToolTipCLRF)

        ' Default text box is the bounds moved 1 px right and 5 px down and narrowed by 2 px on
        ' each axis; only the default branch and the Maya/three-field alignment rules use it.
        rect = New Rectangle(e.Bounds.X + 1, e.Bounds.Y + 5, e.Bounds.Width - 2, e.Bounds.Height - 2)
        fmt = New StringFormat()
        fmt.Alignment = StringAlignment.Center
        fmt.LineAlignment = StringAlignment.Center
        fmt.HotkeyPrefix = HotkeyPrefix.None
        ' NoWrap keeps the tip on a single line, so the measured sizes below are one-line sizes.
        fmt.FormatFlags = StringFormatFlags.NoWrap
        StrTAG = ""
        ' Without a comma in the Tag this three-element array survives, so tWorDs(1) and tWorDs(2)
        ' read as empty strings instead of going out of range.
        tWorDs = New String() {"", "", ""}
        ' A Tag of Nothing compares equal to "" in Visual Basic, so the block below is skipped and
        ' all three fields stay empty.
        StrTAG = CType(e.AssociatedControl.Tag, String)

        If StrTAG <> "" Then
            If StrTAG.Contains(",") Then
                ' Split replaces the array with one element per field, so "Hieroglyphs,True" gives
                ' two elements and tWorDs(2) then does not exist; the Length check below guards
                ' that case.
                tWorDs = StrTAG.Split(","c)
            Else
                tWorDs(0) = StrTAG
            End If
        End If

        ' "Maya,True" left-aligns the text; a Maya tag whose second field is anything else keeps
        ' it centred.
        If tWorDs(0) = "Maya" Then
            If tWorDs(1) = "True" Then
                fmt.Alignment = StringAlignment.Near
            Else
                fmt.Alignment = StringAlignment.Center
            End If
        ElseIf (tWorDs.Length > 2) Then
            If tWorDs(2) = "True" Then
                fmt.Alignment = StringAlignment.Far
                fmt.LineAlignment = StringAlignment.Near
                rect.X = rect.X - 10
                If tWorDs(1) = "True" Then
                End If
            Else
                If tWorDs(1) = "True" Then
                    fmt.Alignment = StringAlignment.Near
                End If
            End If
        End If

        ' pressDepth is the border pen width and the amount the border rectangle shrinks by.
        pressDepth = 1

        rect2 = e.Bounds
        ' With pressDepth 1, Floor(0.5) is 0, so X becomes twice the bounds X; for bounds starting
        ' at 0 it stays 0.
        rect2.X += (rect2.X + Convert.ToInt32(Math.Floor(CDbl(pressDepth / 2))))
        rect2.Y += (rect2.Y + Convert.ToInt32(Math.Floor(CDbl(pressDepth / 2))))
        radiusB = 5
        radiusR = 5
        ' Half the width serves as the X of both gradient points, so the gradient runs straight
        ' down from the brighter colour at the top to the darker one at the bottom.
        Dim il As Integer = CType((rect2.Right - rect2.Left) / 2, Integer)
        'background for a given emphasis
        txtBrushStyle = New LinearGradientBrush(New Point(il, rect2.Top), New Point(il, rect2.Bottom), ToolTipCLRBbrighter, ToolTipCLRBdarker)

        ' The outline is built clockwise from the top-right corner from four quarter arcs, and
        ' CloseFigure joins the last arc back to the first.
        gfxBackgnd = New GraphicsPath()
        gfxBackgnd.StartFigure()
        ' create the smooth path
        gfxBackgnd.AddArc(rect2.Right - radiusB, rect2.Top, radiusB, radiusR, 270, 90)
        ' The bottom-right corner uses an 11x11 arc box (5 + 6), giving it a wider curve than the
        ' 5x5 top-right and bottom-left corners and the 4x4 top-left corner.
        gfxBackgnd.AddArc(rect2.Right - radiusB - 6, rect2.Bottom - radiusR - 6, radiusB + 6, radiusR + 6, 0, 90)
        gfxBackgnd.AddArc(rect2.Left, rect2.Bottom - radiusR, radiusB, radiusR, 90, 90)
        gfxBackgnd.AddArc(rect2.Left, rect2.Top, radiusB - 1, radiusR - 1, 180, 90)
        gfxBackgnd.CloseFigure()

        ' fill it

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The plain style fills the whole bounds with the darker colour; the rounded style fills
        ' only the path. txtBrushStyle is kept after this for the script branches.
        If Form1.ossw Then
            Dim brushDark As SolidBrush = New SolidBrush(ToolTipCLRBdarker)
            e.Graphics.FillRectangle(brushDark, e.Bounds)
            brushDark.Dispose()
        Else
            e.Graphics.FillPath(txtBrushStyle, gfxBackgnd)
        End If

        gfxBackgnd.Dispose()

        ' foreground, i.e. border
        rect3 = rect2
        ' Shrinking by the pen width keeps the inset 1-px border inside the filled area.
        rect3.Width -= pressDepth
        rect3.Height -= pressDepth
        gfxForegnd = New GraphicsPath()
        gfxForegnd.StartFigure()
        'create the smooth path for a given color
        gfxForegnd.AddArc(rect3.Right - radiusB, rect3.Top, radiusB, radiusR, 270, 90)
        ' Here the bottom-right and top-left corners use 6x6 arc boxes and the other two use 5x5.
        gfxForegnd.AddArc(rect3.Right - radiusB - 1, rect3.Bottom - radiusR - 1, radiusB + 1, radiusR + 1, 0, 90)
        gfxForegnd.AddArc(rect3.Left, rect3.Bottom - radiusR, radiusB, radiusR, 90, 90)
        gfxForegnd.AddArc(rect3.Left, rect3.Top, radiusB + 1, radiusR + 1, 180, 90)
        gfxForegnd.CloseFigure()

        'draw it 
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The border pen is one pixel wide in the system ControlDarkDark colour; Inset alignment
        ' draws it on the inner side of the path.
        pen = New Pen(Color.FromKnownColor(KnownColor.ControlDarkDark), CType(pressDepth, Single))

        pen.Alignment = Drawing2D.PenAlignment.Inset

        pen.DashStyle = Drawing2D.DashStyle.Solid

        If Form1.ossw Then
            e.Graphics.DrawRectangle(pen, e.Bounds)
        Else
            e.Graphics.DrawPath(pen, gfxForegnd)
        End If
        pen.Dispose()
        gfxForegnd.Dispose()

        ' Hieroglyphs, Cuneiform and OldArabians skip the default text because their own branches
        ' below draw it. Every other tag, including the line-drawing scripts, is drawn here first
        ' and may be painted over later.
        Select Case tWorDs(0)
            Case "Hieroglyphs"
            Case "Cuneiform"
            Case "OldArabians"
            Case Else
                If up32 Then
                    ' TextRenderer draws with its default flags, so the alignments set in fmt
                    ' apply only to the DrawString path.
                    TextRenderer.DrawText(e.Graphics, tTipText, fnt, rect, ToolTipCLRF)
                Else
                    e.Graphics.DrawString(tTipText, fnt, txtBrush, rect, fmt)
                End If
        End Select

        ' Hieroglyph text is rendered into an off-screen bitmap so that it can be mirrored as a
        ' whole before being placed in the tooltip.
        If tWorDs(0) = "Hieroglyphs" Then
            fmt.Alignment = StringAlignment.Center
            fmt.LineAlignment = StringAlignment.Center
            fmt.HotkeyPrefix = HotkeyPrefix.None
            fmt.FormatFlags = StringFormatFlags.NoWrap
            ' Covers the rounded background and border drawn above with the gradient before the
            ' bitmap is laid over them.
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)

            'exact rectangle for a given tip (tipBmp) to draw into
            Dim rectRD As New RectangleF(0, 0, e.Bounds.Width, e.Bounds.Height)
            Dim tipBmp As New Bitmap(e.Bounds.Width, e.Bounds.Height)
            Dim gfx = Graphics.FromImage(tipBmp)
            With gfx
                'same thing as above: just check what you need as property.
                .Clear(ToolTip1.BackColor)
                .FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)
                .DrawRectangle(Pens.Black, 0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1)
                'print tip-text to background Image
                .DrawString(tTipText, fnt, txtBrush, rectRD, fmt)
            End With
            'check requested orientation mode and set image accordingly

            If tWorDs(1) = "True" Then
                ' A second Tag field of "True" mirrors the bitmap left to right; any other value
                ' leaves it as drawn.
                tipBmp.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Else
                tipBmp.RotateFlip(RotateFlipType.RotateNoneFlipNone)
            End If

            'draw Image to given area of tooltip GUI
            e.Graphics.DrawImage(tipBmp, rectRD)
            gfx.Dispose()
            tipBmp.Dispose()
        End If

        Dim rectC As New PointF
        Dim sizeC As New SizeF
        Dim fsizeN As Single
        Dim cra() As CharacterRange
        Dim penSTRK As Pen
        Dim mrngs() As Region
        Dim phl As Single
        Dim pwd As Single

        ' CountingRodsNum draws a slanted stroke over CntgRodLine(2) characters starting at index
        ' CntgRodLine(1), and only when that length is positive.
        If (tWorDs(0) = "CountingRodsNum") And (CntgRodLine(2) > 0) Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)

            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            ' Places the measured text at the centre: with bounds 200 px wide and text 120 px
            ' wide, X = 100 - 60 = 40. Drawing at a point ignores fmt's alignment.
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)
            ' The range must end within the text, e.g. start 3 and length 2 needs at least 5
            ' characters; otherwise only the text is drawn.
            If (CntgRodLine(2) > 0) And CntgRodLine(1) + CntgRodLine(2) <= tTipText.Length Then
                cra = New CharacterRange() {New CharacterRange(CntgRodLine(1), CntgRodLine(2))}
                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                ' Only one range is registered, so mrngs(0) is its region and GetBounds gives the
                ' box the stroke is fitted to.
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                ' Stroke width is 17% of the font size: 45 points gives 7.65.
                fsizeN = CType(fnt.Size * 0.17, Single)

                penSTRK = New Pen(txtBrush, fsizeN)
                phl = 0
                If fnt.Style = FontStyle.Italic Then
                    ' SizeInPoints * 4/3 converts points to pixels at 96 DPI; italic text shifts
                    ' the stroke's start right by 17% of that, 10.2 px at 45 points.
                    phl = CSng((fnt.SizeInPoints * 1.3333333333333333 * 0.17))
                End If

                ' pwd is the font's ascent in pixels: 60 px for 45 points times the cell-ascent/em
                ' ratio, so an ascent of 90% gives 54 px. The stroke drops by that much from the
                ' range's left to its right.
                pwd = CSng((fnt.SizeInPoints * 1.3333333333333333 * CDbl((fnt.FontFamily.GetCellAscent(FontStyle.Regular) / fnt.FontFamily.GetEmHeight(FontStyle.Regular)))))
                e.Graphics.DrawLine(penSTRK, wbnd.Left + phl, wbnd.Top, wbnd.Right, wbnd.Top + pwd)
                penSTRK.Dispose()
            End If
        End If

        ' CntgRodLine(3) recolours the whole text, red for 1 and black for any other positive
        ' value. Because txtBrush is replaced, every later branch and the final Dispose use the
        ' new brush.
        If (tWorDs(0) = "CountingRodsNum") And (CntgRodLine(3) > 0) Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)

            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            ' The old brush is disposed before the variable is reassigned, so only one brush is
            ' held at any time.
            txtBrush.Dispose()
            If CntgRodLine(3) = 1 Then
                txtBrush = New SolidBrush(Color.Red)
            Else
                txtBrush = New SolidBrush(Color.Black)
            End If

            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)
        End If

        ' The Armenian overline spans ArmeniaLine(2) characters from index ArmeniaLine(1). The
        ' fill is inset 3 px, leaving a margin from the earlier background visible under the black
        ' frame.
        If (tWorDs(0) = "Armenian") And (ArmeniaLine(2) > 0) Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 3, 3, e.Bounds.Width - 6, e.Bounds.Height - 6)
            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)
            If ((ArmeniaLine(2) > 0) And (ArmeniaLine(1) + ArmeniaLine(2) <= tTipText.Length)) Then
                cra = New CharacterRange() {New CharacterRange(ArmeniaLine(1), ArmeniaLine(2))}
                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                ' Pen width and line offset are both 10% of the font size (4.5 at 45 points), so
                ' the line sits just inside the top of the range box.
                fsizeN = CType((fnt.Size * 0.1), Single)
                penSTRK = New Pen(txtBrush, fsizeN)
                phl = 0
                If fnt.Style = FontStyle.Italic Then
                    ' For italic fonts both ends shift right by 5% of the size, keeping the line
                    ' parallel to the text.
                    phl = CType(fnt.Size * 0.05, Single)
                End If
                e.Graphics.DrawLine(penSTRK, wbnd.Left + phl, wbnd.Top + fsizeN, wbnd.Right + phl, wbnd.Top + fsizeN)
                penSTRK.Dispose()
            End If
        End If

        ' Gothic ranges come from GothicLine(1) and GothicLine(2) and use the Armenian overline
        ' geometry, but over a full-bounds fill.
        If (tWorDs(0) = "Gothic") And (GothicLine(2) > 0) Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)
            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)
            If ((GothicLine(2) > 0) And (GothicLine(1) + GothicLine(2) <= tTipText.Length)) Then
                cra = New CharacterRange() {New CharacterRange(GothicLine(1), GothicLine(2))}

                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                fsizeN = CType((fnt.Size * 0.1), Single)
                penSTRK = New Pen(txtBrush, fsizeN)
                phl = 0
                If fnt.Style = FontStyle.Italic Then
                    phl = CType(fnt.Size * 0.05, Single)
                End If
                e.Graphics.DrawLine(penSTRK, wbnd.Left + phl, wbnd.Top + fsizeN, wbnd.Right + phl, wbnd.Top + fsizeN)
                penSTRK.Dispose()
            End If
        End If


        Dim fwps As Single

        ' CopticScript draws the text whenever CopticLine(2) is above -2; each of its three lines
        ' then has its own positive-length and fits-in-text test.
        If (tWorDs(0) = "CopticScript") And (CopticLine(2) > -2) Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 3, 3, e.Bounds.Width - 6, e.Bounds.Height - 6)
            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)

            phl = 0
            If fnt.Style = FontStyle.Italic Then
                phl = CType(fnt.Size * 0.05, Single)
            End If
            ' Line width fwps is 6% of the font size (2.7 at 45 points) and also spaces the three
            ' line heights.
            fwps = CType(fnt.Size * 0.06, Single)

            If ((CopticLine(2) > 0) And (CopticLine(1) + CopticLine(2) <= tTipText.Length)) Then
                cra = New CharacterRange() {New CharacterRange(CopticLine(1), CopticLine(2))}

                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)

                Dim penSTRK2 As Pen = New Pen(txtBrush, fwps)


                ' The first line covers CopticLine(2) characters from CopticLine(1), drawn 3 *
                ' fwps below the range top.
                e.Graphics.DrawLine(penSTRK2, wbnd.Left + phl, wbnd.Top + fwps * 3, wbnd.Right + phl, wbnd.Top + fwps * 3)
                penSTRK2.Dispose()
            End If


            If ((CopticLine(2) > 0) And (CopticLine(3) > 0) And (CopticLine(1) + CopticLine(2) - CopticLine(3) <= tTipText.Length)) Then
                ' The second line starts at the same index but is shortened by CopticLine(3)
                ' characters, e.g. start 2, length 5, CopticLine(3) 2 covers 3 characters; it sits
                ' one fwps below the top.
                cra = New CharacterRange() {New CharacterRange(CopticLine(1), CopticLine(2) - CopticLine(3))}

                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                Dim penSTRK2 As Pen = New Pen(txtBrush, fwps)
                e.Graphics.DrawLine(penSTRK2, wbnd.Left + phl, wbnd.Top + fwps * 1, wbnd.Right + phl, wbnd.Top + fwps * 1)
                penSTRK2.Dispose()
            End If


            If ((CopticLine(2) > 0) And (CopticLine(4) > 0) And (CopticLine(1) + CopticLine(2) - CopticLine(4) <= tTipText.Length)) Then
                ' The third line is shortened by CopticLine(4) instead and sits one fwps above the
                ' range top.
                cra = New CharacterRange() {New CharacterRange(CopticLine(1), CopticLine(2) - CopticLine(4))}

                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)

                Dim penSTRK2 As Pen = New Pen(txtBrush, fwps)

                e.Graphics.DrawLine(penSTRK2, wbnd.Left + phl, wbnd.Top - fwps * 1, wbnd.Right + phl, wbnd.Top - fwps * 1)
                penSTRK2.Dispose()
            End If

        End If


        ' CopticEpact stretches a bitmap holding a single mark over the whole measured text box
        ' and then draws the text on top, so the mark appears above the text.
        If (tWorDs(0) = "CopticEpact") And (CptEptLNG > 0) Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)
            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            If tTipText <> "" Then

                Dim rectI As New RectangleF(rectC.X, rectC.Y, sizeC.Width, sizeC.Height)
                Dim smpImg As String
                Dim scaleBmpTop As Integer
                Dim scaleBmpHeih As Integer
                Dim scaleBmpWidh As Integer

                fmt.Alignment = StringAlignment.Center
                smpImg = "̃"
                ' The mark's geometry scales with the text height: a measured height of 80 gives
                ' scaleBmpHeih 8 and an offset of -9.6, rounded to -10.
                scaleBmpHeih = CType(sizeC.Height * 0.1, Integer)
                scaleBmpTop = CType(-(scaleBmpHeih * 1.2), Integer)
                scaleBmpWidh = scaleBmpHeih

                ' The fonts named Nilus and Aegyptus use a different mark, a larger left offset
                ' (-28 and -16 for height 80) and a mark width three times the base.
                Select Case fnt.Name
                    Case "Nilus"
                        smpImg = "͠"
                        scaleBmpTop = CType(-(scaleBmpHeih * 3.5), Integer)
                        scaleBmpWidh = scaleBmpHeih * 3
                    Case "Aegyptus"
                        smpImg = "͠"
                        scaleBmpTop = -(scaleBmpHeih * 2)
                        scaleBmpWidh = scaleBmpHeih * 3
                    Case Else

                End Select

                ' scaleBmpTop is used as the X of rectII, so a negative value pulls the mark left.
                ' The width for height 80 in the default case is 0.68 * 80 + 8 = 62.4, rounded to
                ' 62.
                Dim rectII As New Rectangle(scaleBmpTop, 0, CType(sizeC.Height * 0.68 + scaleBmpWidh, Integer), CType(sizeC.Height, Integer))

                ' The bitmap keeps 68% of rectII's width (85% for Aegyptus), so 62 gives 42 and
                ' the right part of the drawn mark is cut off.
                Dim scaleBmpWidha As Integer = CType(rectII.Width * 0.68, Integer)

                Select Case fnt.Name
                    Case "Aegyptus"
                        scaleBmpWidha = CType(rectII.Width * 0.85, Integer)
                    Case Else
                End Select
                Dim bmpI As New Bitmap(scaleBmpWidha, rectII.Height)

                Dim gfxI = Graphics.FromImage(bmpI)
                With gfxI
                    .DrawString(smpImg, fnt, txtBrush, rectII, fmt)
                End With
                ' DrawImage scales the 42x80 bitmap to the measured text size before the text is
                ' drawn over it.
                e.Graphics.DrawImage(bmpI, rectI)
                e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)

                gfxI.Dispose()
                bmpI.Dispose()

            End If
        End If


        ' Rumi always redraws the text, then adds up to two horizontal lines near the bottom of
        ' the measured ranges.
        If tWorDs(0) = "Rumi" Then
            'background for a given tip
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)

            'print tip-text to background Image
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC)
            fwps = CType(fnt.Size * 0.06, Single)

            If (RumiLine(2) > 0) And (RumiLine(3) > 0) And (RumiLine(1) + RumiLine(2) - RumiLine(3) <= tTipText.Length) Then
                ' When RumiLine(5) is 0 the range starts at index 0; otherwise it starts at
                ' RumiLine(3). Its length is RumiLine(2) - RumiLine(3), e.g. 6 and 2 give 4
                ' characters from index 2.
                Dim ofst As Integer = 0
                If RumiLine(5) = 0 Then
                    ofst = 0
                Else
                    ofst = RumiLine(3)
                End If

                cra = New CharacterRange() {New CharacterRange(ofst, RumiLine(2) - RumiLine(3))}


                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                Dim penSTRK2 As Pen = New Pen(txtBrush, fwps)


                ' The first line sits one fwps above the bottom of its range box.
                e.Graphics.DrawLine(penSTRK2, wbnd.Left, wbnd.Bottom - fwps * 1, wbnd.Right, wbnd.Bottom - fwps * 1)
                penSTRK2.Dispose()
            End If


            If (RumiLine(2) > 0) And (RumiLine(4) > 0) And (RumiLine(1) + RumiLine(2) - RumiLine(4) <= tTipText.Length) Then
                ' The second range follows the same rule with RumiLine(4) and is drawn one fwps
                ' below the bottom of its range box.
                Dim wst As Integer = 0
                If RumiLine(5) = 0 Then
                    wst = 0
                Else
                    wst = RumiLine(4)
                End If

                cra = New CharacterRange() {New CharacterRange(wst, RumiLine(2) - RumiLine(4))}

                fmt.SetMeasurableCharacterRanges(cra)
                Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                Dim penSTRK2 As Pen = New Pen(txtBrush, fwps)

                e.Graphics.DrawLine(penSTRK2, wbnd.Left, wbnd.Bottom + fwps * 1, wbnd.Right, wbnd.Bottom + fwps * 1)
                penSTRK2.Dispose()
            End If
        End If

        ' Roman runs only when at least one of RomanLine(8) to RomanLine(11) is positive; those
        ' hold lengths whose start indexes are RomanLine(4) to RomanLine(7).
        If (tWorDs(0) = "Roman") And ((RomanLine(8) > 0) Or (RomanLine(9) > 0) Or (RomanLine(10) > 0) Or (RomanLine(11) > 0)) Then
            e.Graphics.FillRectangle(txtBrushStyle, 3, 3, e.Bounds.Width - 6, e.Bounds.Height - 6)
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)
            sizeC = e.Graphics.MeasureString(tTipText, fnt, e.Bounds.Width, fmt)
            rectC.X = CSng(e.Bounds.Width / 2)
            rectC.Y = CSng(e.Bounds.Height / 2)
            ' Drawn at the centre point with fmt; under centre alignment the text is centred on
            ' that point.
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectC, fmt)

            phl = 0
            If fnt.Style = FontStyle.Italic Then
                phl = CType(fnt.SizeInPoints * 1.3333333333333333 * 0.15, Single)
            End If

            ' Line width is 5% of the pixel size (3 px at 45 points); italic fonts shift the lines
            ' by 15% of the pixel size.
            fwps = CType(fnt.SizeInPoints * 1.3333333333333333 * 0.05, Single)
            Dim lnp As Integer = fnt.FontFamily.GetLineSpacing(fnt.Style)
            ' lnh is the font's line spacing scaled to its size, so each line is drawn one line
            ' height plus 2 * fwps above the bottom of its range.
            Dim lnh As Single = fnt.Size * lnp / (fnt.FontFamily.GetEmHeight(fnt.Style))
            Dim p4 As Integer = 0
            'overline for RomanLine
            For i = 8 To 11
                ' Pairs each length index with its start index: 8 with 4, 9 with 5, 10 with 6 and
                ' 11 with 7.
                p4 = i - 4
                If (RomanLine(i) > 0) And (RomanLine(p4) + RomanLine(i) <= tTipText.Length) Then

                    ' The layout box is placed back at the top-left of the centred text so that
                    ' the measured ranges line up with the text drawn at the centre point.
                    rectC.X = CSng(e.Bounds.Width / 2 - sizeC.Width / 2)
                    rectC.Y = CSng(e.Bounds.Height / 2 - sizeC.Height / 2)
                    cra = New CharacterRange() {New CharacterRange(RomanLine(p4), RomanLine(i))}

                    fmt.SetMeasurableCharacterRanges(cra)
                    Dim rectR As New RectangleF(rectC.X, rectC.Y, CSng(sizeC.Width), CSng(sizeC.Height))
                    mrngs = e.Graphics.MeasureCharacterRanges(tTipText, fnt, rectR, fmt)
                    Dim wbnd As RectangleF = mrngs(0).GetBounds(e.Graphics)
                    Dim penSTRK2 As Pen = New Pen(txtBrush, fwps)
                    e.Graphics.DrawLine(penSTRK2, wbnd.Left + phl, wbnd.Bottom - lnh - fwps * 2, wbnd.Right + phl, wbnd.Bottom - lnh - fwps * 2)
                    If i > 15 Then
                        e.Graphics.DrawLine(penSTRK2, wbnd.Left + phl, wbnd.Bottom - lnh - fwps * 4, wbnd.Right + phl, wbnd.Bottom - lnh - fwps * 4)

                    End If

                    penSTRK2.Dispose()
                End If
            Next i
        End If

        ' Cuneiform swaps in a 42-point font of the same face and style; the old font is disposed
        ' first, and the final Dispose releases the new one.
        If tWorDs(0) = "Cuneiform" Then
            Dim fnt42 As New Font(fnt.Name, 42, fnt.Style)
            fnt.Dispose()
            fnt = fnt42
            fmt.Alignment = StringAlignment.Center
            fmt.LineAlignment = StringAlignment.Center
            fmt.HotkeyPrefix = HotkeyPrefix.None
            fmt.FormatFlags = StringFormatFlags.NoWrap
            e.Graphics.FillRectangle(txtBrushStyle, 3, 3, e.Bounds.Width - 6, e.Bounds.Height - 6)
            e.Graphics.DrawRectangle(Pens.Black, e.Bounds.X, e.Bounds.Y, e.Bounds.Width - 1, e.Bounds.Height - 1)

            Dim rectG As New RectangleF(0, 0, e.Bounds.Width, e.Bounds.Height)
            ' Drawn into the full bounds with centre alignment, so the larger glyphs are centred
            ' in the tip.
            e.Graphics.DrawString(tTipText, fnt, txtBrush, rectG, fmt)
        End If

        ' Old South Arabian text is rendered into a bitmap like the hieroglyphs, but the flip
        ' depends on dialog controls rather than on the Tag.
        If tWorDs(0) = "OldArabians" Then
            fmt.Alignment = StringAlignment.Center
            fmt.LineAlignment = StringAlignment.Center
            fmt.HotkeyPrefix = HotkeyPrefix.None
            fmt.FormatFlags = StringFormatFlags.NoWrap
            e.Graphics.FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)
            Dim rectG As New RectangleF(0, 0, e.Bounds.Width, e.Bounds.Height)
            Dim tipBmp As New Bitmap(e.Bounds.Width, e.Bounds.Height)
            Dim gfx = Graphics.FromImage(tipBmp)
            With gfx
                'same thing as above: just check what you need as property.
                .Clear(ToolTip1.BackColor)
                .FillRectangle(txtBrushStyle, 0, 0, e.Bounds.Width, e.Bounds.Height)
                .DrawRectangle(Pens.Black, 0, 0, e.Bounds.Width - 1, e.Bounds.Height - 1)
                'print tip-text to background Image
                .DrawString(tTipText, fnt, txtBrush, rectG, fmt)
            End With
            'check requested orientation mode and set image accordingly
            If (RBoa00.Checked = True) And (CbxOldSouthArabian1.Checked = False) Then
                ' The bitmap is mirrored only while RBoa00 is checked and CbxOldSouthArabian1 is
                ' not.
                tipBmp.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Else
                tipBmp.RotateFlip(RotateFlipType.RotateNoneFlipNone)
            End If
            'draw Image to given area of tooltip GUI
            e.Graphics.DrawImage(tipBmp, rectG)

            gfx.Dispose()
            tipBmp.Dispose()
        End If
        ' Releases the brushes, format and font created in this call; txtBrush may be the
        ' recoloured brush from the CountingRodsNum branch.
        txtBrush.Dispose()
        txtBrushStyle.Dispose()
        fmt.Dispose()
        fnt.Dispose()
        ' TT1Clear runs after every tooltip that passed the check-box test.
        TT1Clear()
    End Sub
End Class
