''' <summary>
''' Shows a small always-on-top popup that displays one string from Dialog2's grid in a large font,
''' and in Edit mode lets the user change that string and writes it back to the grid. The form's Tag
''' picks the mode. "Edit" keeps a title bar and sizing border and sizes the form from a
''' right-to-left measurement. Any other value gives a borderless display that closes on mouse
''' enter, mouse leave, click, or when Timer1 fires after Dialog2.ToolTip1.AutoPopDelay. Load copies
''' TextBox1's text into Label1, in display mode possibly reordering text that contains characters
''' in the 0780–07BF range, and attaches one of two Paint handlers. Closing an opened editor stores
''' TextBox1's text into Dialog2.DataGridView2 at the cell addressed by two other Dialog2 Tags.
''' </summary>
Public Class DialogAddIn
    ''' <summary>
    ''' Fields of Label1.Tag after splitting on commas: index 0 selects the drawing block in
    ''' Label_Paint_forDisp, and indexes 1 and 2 are compared against "True". The three empty
    ''' defaults make every branch fall through when Label1.Tag is empty. A non-empty Tag needs at
    ''' least three fields, because tTag(2) can be read.
    ''' </summary>
    Private tTag() As String = {"", "", ""}

#Region "クラススタイルの変更"
    ''' <summary>
    ''' クラススタイルの変更
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            ' CreateParams is read when the window handle is created, which happens before Load
            ' runs, so Me.Tag must already hold its mode when the form is first shown.
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams

            If Me.Tag = "Edit" Then
                'タイトルバーあり
            Else
                'タイトルバー非表示
                cp.ClassStyle = Convert.ToInt32("00020000", 16)
            End If
            Return cp
        End Get
    End Property
#End Region

#Region "フォームロード時の処理"
    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    Private Sub DialogAddIn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Kept hidden while the text is rewritten and the fonts, handlers and size are set up.
        Me.Visible = False

        '=====フォントサイズの自動調整と表示域のサイズ決定のため、まず仮想イメージで計測する=====
        Dim tString As String = Me.TextBox1.Text
        Dim ChrLeft As String = ChrW(&H200F)
        Dim ChrRight As String = ChrW(&H202B)
        Dim StartDirection As String = ChrW(&H202E)
        Dim EndDirection As String = ChrW(&H202D)
        Dim EndFormatting As String = ChrW(&H202C)
        Dim LastString As String = ""
        Dim MojiCode As String = ""
        Dim RightOK As Boolean = False

        '最後の文字を取り出し
        '復帰できる文字列かを調べる
        '右からスタートするマークをつける
        'ただし編集中だったらマークを消す

        For i = tString.Length - 1 To 0 Step -1
            ' Scans from the last character back to the first, reading each character's UTF-16
            ' code as text.
            LastString = tString.Substring(i, 1)
            ' Hex yields upper-case digits and PadLeft makes four of them, so the string
            ' comparison below orders like the numbers. For example, a code of &H78C becomes
            ' "078C", which lies between "0780" and "07BF".
            MojiCode = Hex(Microsoft.VisualBasic.AscW(LastString))
            MojiCode = MojiCode.PadLeft(4, "0")
            If "0780" <= MojiCode And MojiCode <= "07BF" Then
                'ターナ文字
                RightOK = True
                ' The first match counting from the end stops the scan, so RightOK is True when
                ' any character of the text is in the range, not only the last one.
                Exit For
            End If
        Next

        ' Reordering happens only in display mode; in Edit mode the label and editor keep the
        ' stored order.
        If Me.Tag <> "Edit" And RightOK Then
            If tString.Contains(ChrLeft) Then
                'ターナ文字の順序を逆向きに修正するマークを削除
                tString = tString.Replace(ChrLeft, "")
            End If
            Dim comat As String = ChrW(&H2E)
            Dim hebso As String = ChrW(&H783)
            Dim LY As String = tString.Substring(0, 1)
            ' When hebso followed by a period appears, only that pair is swapped to
            ' period-then-hebso and the string is not reversed; the two rewrites never both run.
            If tString.Contains(hebso & comat) Then
                'ターナ文字の文末にピリオドがある場合
                tString = tString.Replace(hebso & comat, comat & hebso)
            Else
                Dim Nb As String = ChrW(&H78B)
                Dim Ny As String = ChrW(&H7A8)
                ' Otherwise the whole string is reversed character by character, so display mode
                ' shows it starting from its last character.
                tString = StrReverse(tString)
                ' The four replacements swap parentheses after the reversal so each pair still
                ' opens and closes the right way. For example, "a(b)" reverses to ")b(a" and ends
                ' as "(b)a". Going through "[" and "]" as intermediates keeps the two swaps from
                ' collapsing into one character.
                tString = tString.Replace("(", "[")
                tString = tString.Replace(")", "]")
                tString = tString.Replace("[", ")")
                tString = tString.Replace("]", "(")
                ' Reversal turns every Nb,Ny pair into Ny,Nb; this replace puts those two
                ' characters back in their original order.
                tString = tString.Replace(Ny & Nb, Nb & Ny)
            End If
            ' The rewritten text goes back into TextBox1, which Label1 copies next.
            Me.TextBox1.Text = tString
        End If

        ' Label1 carries the display. TextBox1 stays hidden until an Edit-mode click, and its text
        ' is what FormClosing writes back.
        Me.Label1.Text = Me.TextBox1.Text
        Me.Label1.BackColor = Me.TextBox1.BackColor
        Me.Label1.ForeColor = Me.TextBox1.ForeColor

        If Me.Label1.Tag <> "" Then
            tTag = Me.Label1.Tag.ToString.Split(",")
        End If

        ' Only one Paint handler is attached per load. In Edit mode it only resizes the form
        ' around the measured text, while in display mode it paints the text and any extra lines
        ' itself.
        If Me.Tag = "Edit" Then
            AddHandler Label1.Paint, AddressOf Label_Paint_forEdit
            Me.FormBorderStyle = FormBorderStyle.SizableToolWindow
        Else
            AddHandler Label1.Paint, AddressOf Label_Paint_forDisp
            Me.FormBorderStyle = FormBorderStyle.None
        End If

        Me.TopMost = True

        ' Both controls get a 45-point font with the original face and style. The display painting
        ' takes its size from Label1.Font, so the thickness and offset factors there scale from 45
        ' points, which is 60 pixels at 96 DPI.
        Dim ss60 As Font = New Font(Me.TextBox1.Font.Name, 45, Me.TextBox1.Font.Style)
        Me.TextBox1.Font = ss60
        Me.Label1.Font = ss60

        ' Label1 fills the form, so resizing the form inside the Paint handlers resizes the label
        ' with it.
        Me.TextBox1.Visible = False
        Me.Label1.Dock = DockStyle.Fill

        ' The popup lives as long as Dialog2's tooltip would; Timer1_Tick closes it unless editing
        ' has started.
        Me.Timer1.Interval = Dialog2.ToolTip1.AutoPopDelay
        Me.Timer1.Start()


    End Sub

#End Region

    ''' <summary>
    ''' Labelを描画（Editバージョン）
    ''' </summary>

    Public Sub Label_Paint_forEdit(sender As Object, e As PaintEventArgs)

        ' Sizes the form from a 60-point right-to-left measurement wrapped at the label's current
        ' width, plus 100 pixels of width and 20 of height. This handler draws nothing, so what
        ' shows is the label's own text rendering.
        Dim theLabel As Label = CType(sender, Label)
        Dim dispFont = New Font(Me.TextBox1.Font.Name, 60, Me.TextBox1.Font.Style)

        Dim strFmt As New StringFormat(StringFormatFlags.DirectionRightToLeft)
        Dim sz = e.Graphics.MeasureString(theLabel.Text, dispFont, theLabel.Width, strFmt)

        sz.Height += 20
        sz.Width += 100
        ' Setting Me.Size resizes the docked label, which can raise Paint again and re-run this
        ' measurement with the new width.
        Me.Size = sz.ToSize

        dispFont.Dispose()
        strFmt.Dispose()

    End Sub

#Region "Labelを描画"
    ''' <summary>
    ''' Labelを描画（ToolTipバージョン）
    ''' LineBreakForDisplayも無し、ルビのような文字下の線の場合もここ
    ''' </summary>
    Private Sub Label_Paint_forDisp(sender As Object, e As PaintEventArgs)

        ' Every display-mode paint first fills, measures and draws the whole text and sizes the
        ' form. The tTag(0)-specific blocks after it fill the label again and redraw the text, so
        ' for those modes the first drawing is covered.
        Dim theLabel As Label = CType(sender, Label)

        'ルビのような文字下の線の場合
        If theLabel.Text.Length > 0 Then

            Dim dispFont = New Font(theLabel.Font.Name, theLabel.Font.Size, theLabel.Font.Style)
            Dim fm As New StringFormat()
            fm.Alignment = StringAlignment.Center
            fm.LineAlignment = StringAlignment.Center
            fm.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
            fm.FormatFlags = StringFormatFlags.NoWrap

            Dim brsh As New SolidBrush(theLabel.BackColor)
            e.Graphics.FillRectangle(brsh, 0, 0, theLabel.Width, theLabel.Height)

            Dim Paint_text As String = theLabel.Text

            ' The layout width passed to MeasureString is the distance from the form's left edge
            ' to the right edge of the primary screen.
            Dim DispTextWidth = Screen.PrimaryScreen.Bounds.Width - Me.Location.X

            Dim message1Size = e.Graphics.MeasureString(Paint_text, dispFont, DispTextWidth, fm)
            message1Size.Width = message1Size.Width + 20
            message1Size.Height = message1Size.Height + 20
            ' The form becomes 20 pixels wider and taller than the measured text; for example,
            ' text measured at 310 by 72 gives a 330 by 92 form.
            Me.Size = message1Size.ToSize

            brsh = New SolidBrush(theLabel.ForeColor)

            ' The drawing rectangle is inset from Label1's bounds: 1 pixel right, 5 pixels down,
            ' and 2 pixels narrower and shorter.
            Dim rectF1 As New RectangleF(Me.Label1.Bounds.X + 1, Me.Label1.Bounds.Y + 5, Me.Label1.Bounds.Width - 2, Me.Label1.Bounds.Height - 2)

            ' For "LBmay", a True second field aligns the text to the left (Near). Otherwise, a
            ' True third field aligns it Far and to the top and shifts it 10 pixels left; failing
            ' that, a True second field aligns it Near. With none of these the text stays centred
            ' both ways.
            If tTag(0) = "LBmay" Then
                If tTag(1) = "True" Then
                    fm.Alignment = StringAlignment.Near
                End If
            Else
                If tTag(2) = "True" Then
                    fm.Alignment = StringAlignment.Far
                    fm.LineAlignment = StringAlignment.Near
                    rectF1.X = rectF1.X - 10
                    If tTag(1) = "True" Then

                    End If
                ElseIf tTag(1) = "True" Then
                    fm.Alignment = StringAlignment.Near
                End If
            End If

            e.Graphics.DrawString(Paint_text, dispFont, brsh, rectF1, fm)

            ' The single border is set from the paint handler itself, each time this block runs.
            Me.Label1.BorderStyle = BorderStyle.FixedSingle
            dispFont.Dispose()
            brsh.Dispose()
            fm.Dispose()

        End If


        ' Renders the text into an off-screen bitmap the size of the form and mirrors it left to
        ' right when the second field is "True". It then draws the bitmap scaled into the label's
        ' rectangle, replacing what the first block drew.
        If tTag(0) = "LBhie" Then
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            fm.Alignment = StringAlignment.Center
            fm.LineAlignment = StringAlignment.Center
            fm.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
            fm.FormatFlags = StringFormatFlags.NoWrap
            Dim brsh As New SolidBrush(Me.Label1.BackColor)
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            brsh = New SolidBrush(Me.Label1.ForeColor)

            Dim Paint_text As String = Me.Label1.Text
            Dim rectF1 As New RectangleF(0, 0, Label1.Width, Label1.Height)
            Dim myBitmap As New Bitmap(Me.Width, Me.Height)
            Dim myGraphics As Graphics = Graphics.FromImage(myBitmap)
            With myGraphics
                .Clear(Label1.BackColor)
                .DrawString(Paint_text, dispFont, brsh, rectF1, fm)
            End With

            If tTag(1) = "True" Then
                myBitmap.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Else
                myBitmap.RotateFlip(RotateFlipType.RotateNoneFlipNone)
            End If
            e.Graphics.DrawImage(myBitmap, rectF1)

            myGraphics.Dispose()
            brsh.Dispose()
            myBitmap.Dispose()

        End If

        ' Redraws the text centred, then adds one stroke over CntgRodLine(2) characters starting
        ' at CntgRodLine(1). The block is skipped when that count is zero or less.
        If tTag(0) = "LBcrd" And Dialog2.CntgRodLine(2) > 0 Then
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            Dim brsh As Brush = New SolidBrush(Me.Label1.BackColor)
            fm.Alignment = StringAlignment.Center
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            Dim Paint_text As String = Me.Label1.Text
            Dim drawSize As SizeF
            Dim drawPoint As PointF
            drawSize = e.Graphics.MeasureString(Paint_text, dispFont, Me.Label1.Width, fm)
            ' Centres the measured text. For example, a 400-pixel-wide label with text measured
            ' 300 wide gives X = 400/2 − 300/2 = 50; Y is found the same way from the heights.
            drawPoint.X = CSng(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPoint.Y = CSng(Me.Label1.Height / 2 - drawSize.Height / 2)
            brsh = New SolidBrush(Me.Label1.ForeColor)

            e.Graphics.DrawString(Paint_text, dispFont, brsh, drawPoint)
            ' The range is drawn only if it ends inside the text; for example, start 2 with length
            ' 3 needs at least 5 characters.
            If Dialog2.CntgRodLine(2) > 0 And Dialog2.CntgRodLine(1) + Dialog2.CntgRodLine(2) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.CntgRodLine(1), Dialog2.CntgRodLine(2))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region
                ' Measurement uses the same format and a layout box placed at drawPoint with the
                ' measured size, so the bounds line up with the text drawn there.
                regions = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF
                rectF1 = regions(0).GetBounds(e.Graphics)
                ' The pen width is 0.17 of the font's size in points, so 45 points gives 7.65.
                Dim thickness As Single = CSng(Me.Label1.Font.Size * 0.17)
                Dim penForAddLine As New Pen(brsh, thickness)
                Dim italicOffset_LBcrd As Single = 0.0
                If Me.Label1.Font.Style = FontStyle.Italic Then
                    ' For italics the left end moves right by 0.17 of the pixel size: 45 points is
                    ' 45 × 96/72 = 60 pixels, giving 10.2.
                    italicOffset_LBcrd = CSng(Me.Label1.Font.SizeInPoints * (96 / 72) * 0.17)
                End If
                ' delta is the font's ascent in pixels: pixel size times cell ascent over em
                ' height. If the ascent were 0.8 em, a 60-pixel font would give 48.
                Dim delta As Single = CSng(dispFont.SizeInPoints * (96 / 72) * (dispFont.FontFamily.GetCellAscent(System.Drawing.FontStyle.Regular) / dispFont.FontFamily.GetEmHeight(System.Drawing.FontStyle.Regular)))
                ' The stroke runs from the top-left of the range's bounds to its right edge delta
                ' pixels lower, so it is slanted rather than horizontal.
                e.Graphics.DrawLine(penForAddLine, rectF1.Left + italicOffset_LBcrd, rectF1.Top, rectF1.Right, rectF1.Top + delta)
                penForAddLine.Dispose()
            End If
            dispFont.Dispose()
            fm.Dispose()
            brsh.Dispose()
        End If


        ' Same centred redraw as above, followed by one horizontal line over the
        ' ArmeniaLine(1)/ArmeniaLine(2) range.
        If tTag(0) = "LBarm" And Dialog2.ArmeniaLine(2) > 0 Then
            'アルメニア文字の下線
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            Dim brsh As Brush = New SolidBrush(Me.Label1.BackColor)
            fm.Alignment = StringAlignment.Center
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            Dim Paint_text As String = Me.Label1.Text
            Dim drawSize As SizeF
            Dim drawPoint As PointF
            drawSize = e.Graphics.MeasureString(Paint_text, dispFont, Me.Label1.Width, fm)
            drawPoint.X = CSng(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPoint.Y = CSng(Me.Label1.Height / 2 - drawSize.Height / 2)
            brsh = New SolidBrush(Me.Label1.ForeColor)

            e.Graphics.DrawString(Paint_text, dispFont, brsh, drawPoint)
            If Dialog2.ArmeniaLine(2) > 0 And Dialog2.ArmeniaLine(1) + Dialog2.ArmeniaLine(2) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.ArmeniaLine(1), Dialog2.ArmeniaLine(2))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region
                regions = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                ' Thickness is a tenth of the point size (4.5 for 45 points), and the line sits
                ' that far below the top of the range bounds. Italics shift both ends right by
                ' 0.05 of the point size (2.25).
                Dim thickness As Single = CSng(Me.Label1.Font.Size * 0.1)
                Dim penForAddLine As New Pen(brsh, thickness)
                Dim italicOffset_LBarm As Single = 0.0
                If Me.Label1.Font.Style = FontStyle.Italic Then
                    italicOffset_LBarm = CSng(Me.Label1.Font.Size * 0.05)
                End If
                e.Graphics.DrawLine(penForAddLine, rectF1.Left + italicOffset_LBarm, rectF1.Top + thickness, rectF1.Right + italicOffset_LBarm, rectF1.Top + thickness)
                penForAddLine.Dispose()
            End If
            dispFont.Dispose()
            fm.Dispose()
            brsh.Dispose()
        End If

        ' Same layout and line as the block above, driven by GothicLine.
        If tTag(0) = "LBgth" And Dialog2.GothicLine(2) > 0 Then
            'ゴート文字の下線
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            Dim brsh As Brush = New SolidBrush(Me.Label1.BackColor)
            fm.Alignment = StringAlignment.Center
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            Dim Paint_text As String = Me.Label1.Text
            Dim drawSize As SizeF
            Dim drawPoint As PointF
            drawSize = e.Graphics.MeasureString(Paint_text, dispFont, Me.Label1.Width, fm)
            drawPoint.X = CSng(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPoint.Y = CSng(Me.Label1.Height / 2 - drawSize.Height / 2)
            brsh = New SolidBrush(Me.Label1.ForeColor)

            e.Graphics.DrawString(Paint_text, dispFont, brsh, drawPoint)
            If Dialog2.GothicLine(2) > 0 And Dialog2.GothicLine(1) + Dialog2.GothicLine(2) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.GothicLine(1), Dialog2.GothicLine(2))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region
                regions = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim thickness As Single = CSng(Me.Label1.Font.Size * 0.1)
                Dim penForAddLine As New Pen(brsh, thickness)
                Dim italicOffset_LBgth As Single = 0.0
                If Me.Label1.Font.Style = FontStyle.Italic Then
                    italicOffset_LBgth = CSng(Me.Label1.Font.Size * 0.05)
                End If
                e.Graphics.DrawLine(penForAddLine, rectF1.Left + italicOffset_LBgth, rectF1.Top + thickness, rectF1.Right + italicOffset_LBgth, rectF1.Top + thickness)
                penForAddLine.Dispose()
            End If
            dispFont.Dispose()
            fm.Dispose()
            brsh.Dispose()
        End If

        ' Entered whenever CopticLine(2) exceeds −2, so the text is redrawn centred even when its
        ' value of 0 or −1 draws no line. Each of the three lines below has its own
        ' positive-length check.
        If tTag(0) = "LBcpC" And Dialog2.CopticLine(2) > -2 Then
            'コプト文字の下の線
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            Dim brsh As Brush = New SolidBrush(Me.Label1.BackColor)
            fm.Alignment = StringAlignment.Center
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            Dim Paint_text As String = Me.Label1.Text
            Dim drawSize As SizeF
            Dim drawPoint As PointF
            drawSize = e.Graphics.MeasureString(Paint_text, dispFont, Me.Label1.Width, fm)
            drawPoint.X = CSng(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPoint.Y = CSng(Me.Label1.Height / 2 - drawSize.Height / 2)
            brsh = New SolidBrush(Me.Label1.ForeColor)
            e.Graphics.DrawString(Paint_text, dispFont, brsh, drawPoint)
            Dim italicOffset_LBcpC As Single = 0.0
            If Me.Label1.Font.Style = FontStyle.Italic Then
                italicOffset_LBcpC = CSng(Me.Label1.Font.Size * 0.05)
            End If
            ' Thickness is 0.06 of the point size, 2.7 for 45 points. The lines sit 5, 3 and 1
            ' thicknesses below the range top, that is 13.5, 8.1 and 2.7.
            Dim thickness As Single = CSng(Me.Label1.Font.Size * 0.06)
            ' The lowest line covers the full CopticLine(2) characters starting at CopticLine(1).
            If Dialog2.CopticLine(2) > 0 And Dialog2.CopticLine(1) + Dialog2.CopticLine(2) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.CopticLine(1), Dialog2.CopticLine(2))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim pen As New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBcpC, rectF1.Top + thickness * 5, rectF1.Right + italicOffset_LBcpC, rectF1.Top + thickness * 5)
                pen.Dispose()
            End If
            ' The middle line covers CopticLine(3) fewer characters from the same start; for
            ' example, start 0, length 5 and a value of 2 cover the first 3 characters.
            If Dialog2.CopticLine(2) > 0 And Dialog2.CopticLine(3) > 0 And Dialog2.CopticLine(1) + Dialog2.CopticLine(2) - Dialog2.CopticLine(3) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.CopticLine(1), Dialog2.CopticLine(2) - Dialog2.CopticLine(3))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim pen As New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBcpC, rectF1.Top + thickness * 3, rectF1.Right + italicOffset_LBcpC, rectF1.Top + thickness * 3)
                pen.Dispose()
            End If
            ' The top line shortens the range by CopticLine(4) instead.
            If Dialog2.CopticLine(2) > 0 And Dialog2.CopticLine(4) > 0 And Dialog2.CopticLine(1) + Dialog2.CopticLine(2) - Dialog2.CopticLine(4) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.CopticLine(1), Dialog2.CopticLine(2) - Dialog2.CopticLine(4))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim pen As New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBcpC, rectF1.Top + thickness * 1, rectF1.Right + italicOffset_LBcpC, rectF1.Top + thickness * 1)
                pen.Dispose()
            End If
            dispFont.Dispose()
            fm.Dispose()
            brsh.Dispose()
        End If

        ' Works like the Coptic block, but its two lines are placed up from the bottom of the
        ' range bounds, 3 and 1 thicknesses above it.
        If tTag(0) = "LBrum" And Dialog2.RumiLine(2) > -2 Then
            'ルミ文字の下の線
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            Dim brsh As Brush = New SolidBrush(Me.Label1.BackColor)
            fm.Alignment = StringAlignment.Center
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            Dim Paint_text As String = Me.Label1.Text
            Dim drawSize As SizeF
            Dim drawPoint As PointF
            drawSize = e.Graphics.MeasureString(Paint_text, dispFont, Me.Label1.Width, fm)
            drawPoint.X = CSng(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPoint.Y = CSng(Me.Label1.Height / 2 - drawSize.Height / 2)
            brsh = New SolidBrush(Me.Label1.ForeColor)
            e.Graphics.DrawString(Paint_text, dispFont, brsh, drawPoint)
            Dim thickness As Single = CSng(dispFont.Size * 0.06)
            If Dialog2.RumiLine(2) > 0 And Dialog2.RumiLine(3) > 0 And Dialog2.RumiLine(1) + Dialog2.RumiLine(2) - Dialog2.RumiLine(3) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.RumiLine(1), Dialog2.RumiLine(2) - Dialog2.RumiLine(3))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region
                regions = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim pen As New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left, rectF1.Bottom - thickness * 3, rectF1.Right, rectF1.Bottom - thickness * 3)
                pen.Dispose()
            End If
            ' The line one thickness above the bottom uses RumiLine(4) to shorten the range.
            If Dialog2.RumiLine(2) > 0 And Dialog2.RumiLine(4) > 0 And Dialog2.RumiLine(1) + Dialog2.RumiLine(2) - Dialog2.RumiLine(4) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.RumiLine(1), Dialog2.RumiLine(2) - Dialog2.RumiLine(4))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPoint.X, drawPoint.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                Dim pen As New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left, rectF1.Bottom - thickness * 1, rectF1.Right, rectF1.Bottom - thickness * 1)
                pen.Dispose()
            End If
            dispFont.Dispose()
            fm.Dispose()
            brsh.Dispose()
        End If

        ' Entered when any of the thousands, hundreds or tens lengths (RomanLine 6, 7, 8) is
        ' positive; their starts are RomanLine 3, 4 and 5.
        If tTag(0) = "LBrom" And (Dialog2.RomanLine(6) > 0 Or Dialog2.RomanLine(7) > 0 Or Dialog2.RomanLine(8) > 0) Then
            'ローマン数字
            Dim dispFont = New Font(Me.Label1.Font.Name, Me.Label1.Font.Size, Me.Label1.Font.Style)
            Dim fm As New StringFormat()
            Dim brsh As Brush = New SolidBrush(Me.Label1.BackColor)
            fm.Alignment = StringAlignment.Center
            e.Graphics.FillRectangle(brsh, 0, 0, Me.Label1.Width, Me.Label1.Height)
            Dim Paint_text As String = Me.Label1.Text
            Dim drawSize As SizeF
            Dim drawPoint As Point
            Dim drawPointF As PointF
            drawSize = e.Graphics.MeasureString(Paint_text, dispFont, Me.Label1.Width, fm)
            drawPoint.X = CInt(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPoint.Y = CInt(Me.Label1.Height / 2 - drawSize.Height / 2)
            drawPointF.X = CSng(Me.Label1.Width / 2 - drawSize.Width / 2)
            drawPointF.Y = CSng(Me.Label1.Height / 2 - drawSize.Height / 2)
            brsh = New SolidBrush(Me.Label1.ForeColor)
            e.Graphics.DrawString(Paint_text, dispFont, brsh, drawPointF)
            Dim pen As Pen
            Dim italicOffset_LBrom As Single = 0.0
            If Me.Label1.Font.Style = FontStyle.Italic Then
                italicOffset_LBrom = CSng(Me.Label1.Font.SizeInPoints * (96 / 72) * 0.06)
            End If
            ' Thickness is 0.06 of the pixel size, 3.6 for a 45-point font, and italics shift the
            ' lines right by the same amount.
            Dim thickness As Single = CSng(Me.Label1.Font.SizeInPoints * (96 / 72) * 0.06)

            '千の位
            If Dialog2.RomanLine(6) > 0 And Dialog2.RomanLine(3) + Dialog2.RomanLine(6) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.RomanLine(3), Dialog2.RomanLine(6))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPointF.X, drawPointF.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                pen = New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBrom, rectF1.Top + thickness * 5, rectF1.Right + italicOffset_LBrom, rectF1.Top + thickness * 5)
                pen.Dispose()
            End If

            '百の位
            If Dialog2.RomanLine(7) > 0 And Dialog2.RomanLine(4) + Dialog2.RomanLine(7) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.RomanLine(4), Dialog2.RomanLine(7))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPointF.X, drawPointF.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                pen = New Pen(brsh, thickness)
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBrom, rectF1.Top + thickness * 5, rectF1.Right + italicOffset_LBrom, rectF1.Top + thickness * 5)
                pen.Dispose()
            End If

            '十の位
            If Dialog2.RomanLine(8) > 0 And Dialog2.RomanLine(5) + Dialog2.RomanLine(8) <= Paint_text.Length Then
                Dim ranges(0) As CharacterRange
                ranges(0) = New CharacterRange(Dialog2.RomanLine(5), Dialog2.RomanLine(8))
                fm.SetMeasurableCharacterRanges(ranges)
                Dim layout_Renamed As RectangleF = New RectangleF(drawPointF.X, drawPointF.Y, drawSize.Width, drawSize.Height)
                Dim regions() As Region = e.Graphics.MeasureCharacterRanges(Paint_text, dispFont, layout_Renamed, fm)
                Dim rectF1 As RectangleF = regions(0).GetBounds(e.Graphics)
                pen = New Pen(brsh, thickness)
                ' The tens range gets two lines, at 5 and 3 thicknesses below the range top;
                ' thousands and hundreds get only the lower one.
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBrom, rectF1.Top + thickness * 5, rectF1.Right + italicOffset_LBrom, rectF1.Top + thickness * 5)
                e.Graphics.DrawLine(pen, rectF1.Left + italicOffset_LBrom, rectF1.Top + thickness * 3, rectF1.Right + italicOffset_LBrom, rectF1.Top + thickness * 3)
                pen.Dispose()
            End If
            dispFont.Dispose()
            fm.Dispose()
            brsh.Dispose()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' In display mode the popup closes as soon as the pointer enters the label.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter
        If Me.Tag <> "Edit" Then
            Me.Timer1.Stop()
            Timer1.Dispose()
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' In display mode a click closes the popup. In Edit mode it turns the popup into an editor:
    ''' the timer stops, the label hides, and TextBox1 fills the form with the caret after its last
    ''' character. Dialog2's grid also moves to the cell that will receive the text.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If Me.Tag <> "Edit" Then
            Me.Timer1.Stop()
            Timer1.Dispose()
            Me.Close()
            Me.Dispose()
        Else
            Me.Timer1.Stop()
            Timer1.Dispose()
            Label1.Dock = DockStyle.None
            Label1.Visible = False
            Me.TextBox1.Visible = True
            Me.TextBox1.Dock = DockStyle.Fill
            Me.TextBox1.Focus()

            Me.TextBox1.SelectionLength = 0
            Me.TextBox1.SelectionStart = Me.TextBox1.Text.Length

            ' The column index comes from CheckBoxAllAdd2.Tag and the row index from LabelAdd.Tag.
            ' Both Tags must hold integers valid for DataGridView2, and FormClosing reads the same
            ' pair.
            Dim CF As Integer = CInt(Dialog2.CheckBoxAllAdd2.Tag)
            Dim CR As Integer = CInt(Dialog2.LabelAdd.Tag)
            Dialog2.DataGridView2.CurrentCell = Dialog2.DataGridView2(CF, CR)
        End If
    End Sub

    Private Sub DialogAddIn_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Timer1.Stop()
        Timer1.Dispose()
        ' Only an opened editor writes back; a display-only popup leaves the grid unchanged.
        If Me.TextBox1.Visible Then
            '編集中だった場合
            If Me.TextBox1.Text = "" Then
                Dim res As DialogResult = DialogResult
                res = MessageBox.Show("現在の追加文字列が消去されようとしています。" & vbCrLf & "消去してよろしいですか？", "RosettaCalc・追加文字列の編集",
                                      MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
                If res = DialogResult.Cancel Then
                    Me.TextBox1.Text = Me.Label1.Text
                End If
            End If
            Dim CC As Integer = CInt(Dialog2.CheckBoxAllAdd2.Tag)
            Dim CR As Integer = CInt(Dialog2.LabelAdd.Tag)
            ' Whatever TextBox1 holds now becomes the grid cell value, whether edited or restored
            ' by Escape or Cancel.
            Dialog2.DataGridView2(CC, CR).Value = Me.TextBox1.Text
        End If

        Me.Dispose()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        ' Enter closes and keeps the edit. Escape first restores Label1's text, so FormClosing
        ' writes the original value back.
        Select Case e.KeyCode
            Case Keys.Enter
                Me.Close()
                Me.Dispose()
            Case Keys.Escape
                Me.TextBox1.Text = Me.Label1.Text
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Once editing has started, the timer is just stopped so the editor stays open; otherwise
        ' the popup closes when the delay runs out.
        If TextBox1.Visible Then
            Me.Timer1.Stop()
            Timer1.Dispose()
        Else
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        ' Leaving the label closes the form whenever the label is still shown, which includes Edit
        ' mode before the first click.
        If Me.Label1.Visible Then
            Me.Close()
            Me.Dispose()
        End If
    End Sub

End Class
