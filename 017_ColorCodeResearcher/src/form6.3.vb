' Builds and drives a swatch grid for a base color: HSLcolorDivider renders a 512x512 gradient,
' either from an HSL hue or as a four-point gradient through white, black, gray and the base
' color, samples it on an N x N lattice, and stores each sample as "#RRGGBB" text in the table
' bound to DataGridViewSC. IroMihon then turns that text back into each visible cell's colors when
' rows are painted. Hovering a cell builds the shared tooltiptext string, whose line order the
' copy and collection routines rely on, and forwards the color to Form1. NumericUpDown1 and
' TrackBar1 are kept in sync through the Operating1 and Numeric1_Operation flags.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

#Region "Field"

#End Region

#Region "Methods"
    '*****************************************************************

    Private Sub HSLcolorDivider(ByVal c2 As Color)
        ' Holds the last drawn or sampled color; its initial value only matters if the sampling
        ' loop never runs.
        Dim c1 As Color = Color.Black
        Dim bmp1 As New Bitmap(512, 512)

        ' Unchecked means a true HSL plane for one hue: saturation runs across and lightness runs
        ' down. Checked means a gradient anchored on the base color c2 instead.
        If CheckBoxMyHue.Checked = False Then        ' ほんものの標準名色写像
            ' The hue is normalized into [0, 360): for example -30 becomes 330, and exactly 360
            ' becomes 0.
            Dim th As Double = NumericUpDownH.Value
            If th < 0 Then th = th + 360
            If th = 360 Then th = 0

            For y As Integer = 0 To bmp1.Height - 1
                For x As Integer = 0 To bmp1.Width - 1

                    ' Saturation goes from 0 at the left column to 1 at x = 511.
                    Dim s As Single = x / 511
                    ' Lightness is 1 on the top row and 0 on the bottom row, so white is at the
                    ' top and black at the bottom for every hue.
                    Dim l As Single = (511 - y) / 511
                    Dim hsl As New HslColor(th, s, l)
                    c1 = HslColor.ToRgb(hsl)
                    bmp1.SetPixel(x, y, c1)

                Next
            Next
        Else
            '疑似の標準名色写像

            ' Define the colors (ARGB) so we don't need to access the system color palette table
            Dim black As Color = Color.Black
            ' These are the four anchor colors of the pseudo map: white along the top, black along
            ' the bottom, gray at the left middle and the base color at the right middle.
            Dim white As Color = Color.White
            Dim hcenter As Color = Color.Gray
            '
            Dim r1 As Single = black.R
            ' Black's channels are read here for symmetry with the other anchors; only the gray
            ' (r4..b4) and base (r3..b3) channels are used later, for the middle-center color.
            Dim g1 As Single = black.G
            Dim b1 As Single = black.B
            '
            Dim r2 As Single = white.R
            Dim gg2 As Single = white.G
            Dim b2 As Single = white.B
            '
            Dim r3 As Single = c2.R
            Dim g3 As Single = c2.G
            Dim b3 As Single = c2.B
            '
            Dim r4 As Single = hcenter.R
            Dim g4 As Single = hcenter.G
            Dim b4 As Single = hcenter.B
            '
            Dim PathCenterColor As Color

            ' Define the area (plus border)
            Dim rect As New Rectangle(0, 0, bmp1.Width - 1, bmp1.Height - 1)

            ' Draw a gradient using  PathGradientBrush
            '
            Dim g As Graphics = Graphics.FromImage(bmp1)
            g.Clear(Color.Transparent)
            '
            Dim p As New System.Drawing.Drawing2D.GraphicsPath()
            '
            p.AddPolygon(New Point() {
            New Point(0, 0),
            New Point(rect.Width, 0),
            New Point(rect.Width, Math.Ceiling(rect.Height / 2)),
            New Point(rect.Width, rect.Height),
            New Point(0, rect.Height),
            New Point(0, Math.Ceiling(rect.Height / 2))
              })

            ' The path brush blends from each vertex's surround color toward CenterColor at
            ' CenterPoint, so the radio buttons below only move where the interior converges.
            Dim b As New System.Drawing.Drawing2D.PathGradientBrush(p)
            '
            b.SurroundColors = New Color() {white, white, c2, black, black, hcenter}

            ' Selects where the gradient converges: the left middle in gray, the exact center in
            ' the gray and base color average, or the right middle in the base color. If no option
            ' is checked, the brush keeps its default center.
            If RBcenter1.Checked = True Then
                b.CenterColor = hcenter
                b.CenterPoint = New PointF(0, rect.Height / 2)

            ElseIf RBcenter2.Checked = True Then

                ' This is the channel average of gray and the base color. For example, with gray
                ' at 128,128,128 and c2 = 255,0,0, it gives CInt(191.5)=192, 64, 64.
                PathCenterColor = Color.FromArgb(255, CInt((r4 + r3) / 2), CInt((g4 + g3) / 2), CInt((b4 + b3) / 2))

                b.CenterColor = PathCenterColor
                b.CenterPoint = New PointF(rect.Width / 2, rect.Height / 2)
            ElseIf RBcenter3.Checked = True Then
                b.CenterColor = c2
                b.CenterPoint = New PointF(rect.Width, rect.Height / 2)
            End If
            '
            g.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.None
            ' rect is 511x511, so the fill can leave the last column and row of the 512 bitmap
            ' unpainted. The lines drawn below cover them.
            g.FillRectangle(b, rect)
            b.Dispose()
            p.Dispose()
            '
            ' Define the Rectangle to which gradient be fill
            '
            Dim border As Integer = Math.Ceiling(rect.Height / 2)
            ' border is Ceiling(511/2) = 256, the row where the right edge holds the pure base
            ' color.
            Dim br As Brush
            Dim bb As Brush

            Dim pn As Pen
            Dim pb As Pen

            ' These two linear brushes recolor the right column from white to c2 and from c2 to
            ' black, matching the colors at the polygon's right-edge vertices.
            br = New Drawing2D.LinearGradientBrush(New Point(rect.Width, 0), New Point(rect.Width, border), white, c2)
            bb = New Drawing2D.LinearGradientBrush(New Point(rect.Width, border), New Point(rect.Width, rect.Height), c2, black)
            pn = New Pen(br)
            pb = New Pen(bb)

            g.DrawLine(pn, rect.Width, 0, rect.Width, border)
            g.DrawLine(pb, rect.Width, border, rect.Width, rect.Height)
            ' The bottom row is forced to black so that samples taken at y = 511 read black.
            g.DrawLine(Pens.Black, 0, rect.Height, rect.Width, rect.Height)

            '-------------------
            pn.Dispose()
            pb.Dispose()
            br.Dispose()
            bb.Dispose()
            g.Dispose()
            ' This pins the exact base color at (511, 256), after the Graphics is released, so a
            ' middle-row sample on the right edge reads c2 rather than a blended value.
            bmp1.SetPixel(rect.Width, border, c2)
        End If
        '
        '
        ' ほんもの、もどきにかかわらず、利用部分は同じ
        '
        DataGridViewSC.AllowUserToAddRows = False
        ' The grid is reset before rebinding so that stale columns and user-added rows cannot
        ' survive a new division count.
        DataGridViewSC.AllowUserToResizeRows = False
        DataGridViewSC.Columns.Clear()
        DataGridViewSC.ShowCellToolTips = False
        DataGridViewSC.MultiSelect = False
        '
        Dim intRowHeight As Integer
        '
        Dim lstCount As Integer = TrackBar1.Value
        '
        Dim IntDGVRowHeightTotal As Integer = DataGridViewSC.Height - DataGridViewSC.ColumnHeadersHeight - 5
        '
        intRowHeight = IntDGVRowHeightTotal / lstCount      ' 割り算の結果は丸められる
        '
        If intRowHeight * lstCount > IntDGVRowHeightTotal Then     '   行の高さの合計がハミ出る場合
            ' VB's "/" gives a Double that is rounded when stored in an Integer, so the total can
            ' exceed the space. For example, 300/7 = 42.86 becomes 43, and 43*7 = 301 > 300, so
            ' the height drops to 42.
            intRowHeight = intRowHeight - 1
        End If
        ' The row height is kept at least 1 when the grid is very short or the count is large.
        If intRowHeight < 1 Then intRowHeight = 1
        '
        DataGridViewSC.RowTemplate.Height = intRowHeight
        '
        dt.Rows.Clear()
        dt.Columns.Clear()
        '
        For i As Integer = 0 To lstCount - 1
            ' The columns are named "1".."N" and hold strings, because each cell stores its color
            ' as "#RRGGBB" text that IroMihon parses back.
            dt.Columns.Add(New DataColumn(i + 1, GetType(System.String)))
        Next
        '
        Dim BaseColor As Color()() = New Color(lstCount)() {}
        '
        Dim y2 As Single = 0
        Dim x2 As Single = 0

        ' Row i and column j map to evenly spaced lattice points whose ends sit exactly on the
        ' bitmap edges.
        For i As Integer = 0 To lstCount - 1
            '
            ReDim Preserve BaseColor(i)(lstCount)
            '
            dr = dt.NewRow()
            '
            Select Case i
                ' The first and last indices are pinned to 0 and 511. Inner points use
                ' 512*i/(N-1); for example, with N=5, i=2 gives 256, and with RadioButtonOUT
                ' checked it gives 255.
                Case 0
                    y2 = 0
                ' When lstCount is 1, Case 0 matches first, so the only sample is at 0.
                Case lstCount - 1
                    y2 = bmp1.Height - 1
                Case Else
                    y2 = bmp1.Height * i / (lstCount - 1)
                    ' RadioButtonOUT shifts inner samples one pixel up or left. The edge samples
                    ' are unaffected.
                    If RadioButtonOUT.Checked Then y2 -= 1
            End Select
            '
            For j As Integer = 0 To lstCount - 1
                '
                Select Case j
                    Case 0
                        x2 = 0
                    Case lstCount - 1
                        x2 = bmp1.Width - 1
                    Case Else
                        x2 = bmp1.Width * j / (lstCount - 1)
                        If RadioButtonOUT.Checked Then x2 -= 1
                End Select
                '
                c1 = bmp1.GetPixel(CInt(x2), CInt(y2))
                ' Only R, G and B are copied, so the stored color is fully opaque even where the
                ' bitmap was cleared to transparent.
                BaseColor(i)(j) = Color.FromArgb(CInt(c1.R), CInt(c1.G), CInt(c1.B))
                dr(j) = String.Format("#{0:X2}{1:X2}{2:X2}", c1.R, c1.G, c1.B)
            Next
            ' dt is refilled in place; the view built next is what the grid actually binds to.
            dt.Rows.Add(dr)
        Next
        'dv  はモジュールレベル変数
        dv = New DataView(ds.Tables("テーブル"), "", "", DataViewRowState.CurrentRows)
        DataGridViewSC.DataSource = dv
        '
        ' グリッドの機能を制限する
        For Each CCC As DataGridViewColumn In DataGridViewSC.Columns
            ' Sorting is disabled so that row and column positions keep matching their lattice
            ' coordinates.
            CCC.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        '
        If lstCount Mod 2 <> 0 Then ' 棒の個数が奇数である
            ' With an odd count, the middle row of the last column is the lattice point at the
            ' right-middle edge, where the base color sits. For example, with N=5 this is row 2
            ' and column 4. The DataGridView indexer takes (column, row), while DGVcellPoint takes
            ' (row, column).
            DataGridViewSC.CurrentCell = DataGridViewSC(lstCount - 1, lstCount \ 2)
            DGVcellPoint(lstCount \ 2, lstCount - 1, c2)            ' \：整数の除算  Mod：剰余の計算
        Else
            ' With an even count no row lands on the middle, so the base color's position is
            ' marked on the preview image at its right-middle edge instead.
            Dim PictureBoxPoint As New Point(PictureBox2.Width - 1, (PictureBox2.Height - 1) \ 2)

            PBXpoint(PictureBoxPoint, c2)

        End If

        ToolTipTextEditer(c2)
        Label1.BackColor = c2
        Label1.Refresh()
        '
        '画像をLabel1に書き込みキャプチャー
        '行き先はLabel1ColorSave ルーチンで処理する
        '
        Label1ColorSave()
        '
        ' 画像をLabel1に書き込みキャプチャー　ここまで

        '+++++++++++++++++++++++
        Dim bmp2 As New Bitmap(PictureBox2.Width, PictureBox2.Height)

        Dim g2 As Graphics = Graphics.FromImage(bmp2)

        ' The 512 bitmap is scaled into a new control-sized bitmap, so PictureBox2 always owns an
        ' image of its own size.
        g2.Clear(Color.FromKnownColor(KnownColor.Control))
        g2.DrawImage(bmp1, 0, 0, PictureBox2.Width, PictureBox2.Height)
        g2.Dispose()
        ' The previous image is disposed only after the new one is assigned, so the control never
        ' references a disposed bitmap.
        Dim oldImage As Image = PictureBox2.Image
        PictureBox2.Image = bmp2
        If oldImage IsNot Nothing Then oldImage.Dispose()
        bmp1.Dispose()
    End Sub

    '**************************************************************************
    '
    Private Sub DataGridViewSC_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewSC.RowPrePaint
        ' The cell styles are recomputed before every row paint so that rows scrolled into view
        ' get their colors.
        IroMihon()
        '
    End Sub
    ''' <summary>
    ''' Converts each visible cell's "#RRGGBB" text into its style colors. Characters 1-2, 3-4 and
    ''' 5-6 are red, green and blue; for example "#FF8000" gives 255, 128, 0.
    ''' </summary>
    Public Sub IroMihon()
        '
        Dim C1 As Color = Color.Black  'as system.Drawing.color
        '
        '色の取り出し
        '
        Dim rr As Integer
        Dim gg As Integer
        Dim bb As Integer
        Dim strTemp As String
        '
        ' 表示中の各セルの色を正しく表示されるように変更する
        '
        For intROWsindex As Integer = DataGridViewSC.FirstDisplayedScrollingRowIndex To _
                                                   DataGridViewSC.RowCount - 1
            ' 表示が可能な行のみにしてください
            '
            '  ＊注意　表示されない行に達したら抜ける。

            '
            ' 新しい方式 2015/09/18
            If DataGridViewSC.Rows(intROWsindex).Displayed = False Then
                ' Rows after the first undisplayed one are skipped, which limits the work to the
                ' visible block starting at the first displayed scrolling row.
                Exit For
            End If
            '
            For intCELLsindex As Integer = 0 To DataGridViewSC.ColumnCount - 1
                '
                strTemp = DataGridViewSC.Item(intCELLsindex, intROWsindex).Value

                rr = CInt("&H" & strTemp.Substring(1, 2))
                gg = CInt("&H" & strTemp.Substring(3, 2))
                bb = CInt("&H" & strTemp.Substring(5, 2))

                C1 = Color.FromArgb(rr, gg, bb)
                ' セルのBackColorプロパティに色を設定
                ' 　スタイルを設定する必須
                DataGridViewSC.Item(intCELLsindex, intROWsindex).Style.ForeColor = C1
                DataGridViewSC.Item(intCELLsindex, intROWsindex).Style.BackColor = C1
                DataGridViewSC.Item(intCELLsindex, intROWsindex).Style.SelectionForeColor = C1
                DataGridViewSC.Item(intCELLsindex, intROWsindex).Style.SelectionBackColor = C1
                '
            Next intCELLsindex
        Next intROWsindex
        '
    End Sub
    '
    '**************************************************************************
    '
    Private Sub DataGridViewSC_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewSC.CellMouseDown
        '
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        '
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' A right-click still moves the current cell before returning, so the context menu
            ' acts on the cell under the pointer.
            dgv.CurrentCell = dgv(e.ColumnIndex, e.RowIndex)
            If e.Button = System.Windows.Forms.MouseButtons.Right Then Exit Sub

            If dgv(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
            If IsDBNull(dgv(e.ColumnIndex, e.RowIndex).Value) Then Exit Sub

            ' Clearing Picking before the color is pushed to Form1 marks this as a committed click
            ' rather than a hover preview, which sets Picking to True.
            Form1.Picking = False
            'refer  Form1.vb(Form1)
            '
            Dim strToolTip As String
            If dgv.ColumnCount > 1 Then strToolTip = dgv(1, e.RowIndex).Value
            If dgv.ColumnCount < 3 OrElse dgv(2, e.RowIndex).Value Is Nothing Then
            Else
                strToolTip = strToolTip & "　" & dgv(2, e.RowIndex).Value   ' 横に並べる

            End If

            ' The color is taken from the style that IroMihon set, not re-parsed from the cell
            ' text.
            Dim cc1 As Color = dgv(e.ColumnIndex, e.RowIndex).Style.BackColor

            Label1.BackColor = cc1
            Label1.Refresh()

            '
            ' 画像をLabel1に書き込みキャプチャー
            ' 行き先はLabel1ColorSaveルーチン
            Label1ColorSave()

            Form1.PickingColorChange(cc1)  ' form1(form1) --PickingColorChange-- form6(form6)

            '  チェックボックス「見ているHomeに反映する」
            If CheckBoxFeedBack.Checked = True Then
                ' The color is pushed back into Form1's fixed color only when the feedback box is
                ' checked. CopyProc runs either way.
                Form1.PickingColorFixing(cc1)
            End If

            Form1.CopyProc()

        End If
    End Sub
    '
    '**************************************************************************
    '
    Private Sub DataGridViewSC_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewSC.CellMouseEnter
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        ' Header cells have a negative index and carry no color.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        '
        Form1.Picking = True
        '
        '  表示色の取り出し
        '
        Dim c1 As Color = dgv(e.ColumnIndex, e.RowIndex).Style.BackColor
        Label1.BackColor = c1
        ' The hovered color is previewed live in Form1, and the preview is reset when the pointer
        ' leaves the grid.
        Form1.PickingColorChange(c1)
        '
        tooltiptext = "[ " & CStr(e.RowIndex + 1) & "-" & CStr(e.ColumnIndex + 1) & " ]" + " of " + dgv.Rows.Count.ToString + "x" + dgv.Columns.Count.ToString + vbCrLf _
                    + ToolTipTextEditer(c1)

        ' The text is always stored but shown only when Form1's hint box is checked. Setting an
        ' empty string hides any tooltip left from an earlier cell.
        If Form1.CheckBoxHint.Checked = True Then
            ToolTip1.SetToolTip(dgv, tooltiptext)
        Else
            ToolTip1.SetToolTip(dgv, "")
        End If

        DGVcellPoint(e.RowIndex, e.ColumnIndex, c1)


    End Sub
    '
    '**************************************************************************
    '
    Private Sub DataGridViewSC_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewSC.MouseDown
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        '
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            '
            Dim downPos As New Point(e.X, e.Y)
            ' The hit area spans the column header plus the height of the displayed rows. A click
            ' below the last row falls outside it.
            Dim RectangleRows As Rectangle
            '
            'dgvの表示するdisplayrectangle
            Dim CellRe As Rectangle = dgv.DisplayRectangle
            '
            '　表示する行の全体が含まれているRectangleを得る 表示していない一部は含まれない
            RectangleRows = New Rectangle(CellRe.X, dgv.DisplayRectangle.Y, dgv.DisplayRectangle.Width,
                          (dgv.Rows.GetRowsHeight(DataGridViewElementStates.Displayed) + dgv.ColumnHeadersHeight))

            ' The result is recorded for ContextMenuStrip1_Opening, which disables the menu when
            ' the right-click was outside the rows.
            If RectangleRows.Contains(downPos) Then     '  row が取得した範囲に位置を含んでいるならば
                DGVrowsOut = True       '　　そういった位置から右クリックならば
            Else
                DGVrowsOut = False  ' それ以外の位置からならば
            End If
        End If
    End Sub
    '
    '**************************************************************************
    '
    Private Sub DataGridViewSC_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewSC.MouseEnter
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        '
        ToolTip1.SetToolTip(dgv, "")

        ' Activating the form and selecting the grid on hover lets the mouse wheel scroll the grid
        ' without a prior click.
        Me.Activate() ' Activate メソッドでウィンドウをアクティブ化すると、
        ' マウスがクライアント領域に重なってホイールを回転したときに
        ' 自動的にスクロールされます。
        '
        DataGridViewSC.Select()

    End Sub
    '
    '**************************************************************************
    '
    Private Sub DataGridViewSC_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewSC.MouseLeave
        ' Leaving the grid undoes the hover preview that CellMouseEnter pushed to Form1 and
        ' Label1.
        Form1.PickingColorReset()
        Label1ColorBack()
    End Sub
    '
    '**************************************************************************
    '
    Private Sub DGVcellPoint(ByVal row As Integer, ByVal clm As Integer, ByVal c As Color)
        ' Shows the 1-based row and column and the color name in LabelPoints; both callers pass a
        ' zero-based row and column.
        Dim vHexString As String
        '
        ' 文字列　hexからcolor型へ
        vHexString = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)              'image
        ' The color is rebuilt from its hex text, and its Name is what both this label and the
        ' tooltip display.
        Dim C1 As Color = ColorTranslator.FromHtml(vHexString.Replace("#", "0x"))  ' hexdata
        '
        LabelPoints.Text = "[ " & (row + 1).ToString & " 行目 - " & (clm + 1).ToString & " 列目 ]" & vbCrLf & C1.Name
        LabelPoints.Refresh()
        '
    End Sub
    '
    '*****************************************************************
    '
    Private Function ToolTipTextEditer(ByVal c As Color) As String
        '
        ' colorコードの登録用は"#"mark付きの16進数
        '
        Dim vHexString As String
        '
        ' 文字列　hexからcolor型へ
        vHexString = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)              'image
        ' The result is six lines joined with CrLf: "R, G, B", "#RRGGBB", the color name, then
        ' HSV, HSL and HSI. Hue is shown with two decimals and the other components as
        ' percentages.
        Dim C1 As Color = ColorTranslator.FromHtml(vHexString.Replace("#", "0x"))  ' hexdata
        '
        ' hsv
        Dim SR As String = "HSV: " & HsvColor.FromRgb(c).H.ToString("F2") & " | " _
                    & HsvColor.FromRgb(c).S.ToString("P2") & " | " _
                    & HsvColor.FromRgb(c).V.ToString("p2")
        Dim SL As String = "HSL: " & HslColor.FromRgb(c).H.ToString("F2") & " | " _
                           & HslColor.FromRgb(c).S.ToString("P2") & " | " _
                           & HslColor.FromRgb(c).L.ToString("p2")

        Dim HI As String = "HSI: " & HsiColor.FromRgb(c).H.ToString("F2") & " | " _
              & HsiColor.FromRgb(c).S.ToString("P2") & " | " _
              & HsiColor.FromRgb(c).I.ToString("p2")
        '
        ToolTipTextEditer = c.R.ToString & ", " & c.G.ToString & ", " & c.B.ToString & vbCrLf _
            & vHexString & vbCrLf & C1.Name & vbCrLf & SR & vbCrLf & SL & vbCrLf & HI
        '
    End Function
    '
    '**************************************************************************
    '**************************************************************************
    '*****************************************************************
    '*****************************************************************
    '
    Private Sub DataGridViewSC_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridViewSC.CellPainting
        ' Only row header cells are custom drawn: the default parts are painted first, then the
        ' 1-based row number is drawn right-aligned inside a rectangle inset by 2 pixels.
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            '
            Dim rect As Rectangle = e.CellBounds
            ' セルを囲む境界線と内容と重ならないように、
            ' Rectangleを少し小さくする。
            rect.Inflate(-2, -2)
            ' 行番号を描く
            System.Windows.Forms.TextRenderer.DrawText(e.Graphics, CStr(e.RowIndex + 1),
                e.CellStyle.Font, rect, e.CellStyle.ForeColor,
                TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            ' Setting Handled stops the default painting from drawing over the number.
            e.Handled = True
        End If
    End Sub
    '
    '**************************************************************************
    '
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

        ' Events raised while the form is still loading are ignored.
        If Initialized = False Then Exit Sub


        ' TrackBar1_ValueChanged does nothing here because Operating1 is false, so the two
        ' controls do not echo each other.
        TrackBar1.Value = NumericUpDown1.Value
        NumericUpDown1.Refresh()
        ReCalculation()
        '
    End Sub
    '
    '**************************************************************************
    '
    Private Sub NumericUpDown1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown1.MouseDown
        ' Marks that the user is operating the control, so that KeyUp knows the change came from
        ' the user.
        Numeric1_Operation = True
    End Sub
    '
    '**************************************************************************
    '
    Private Sub NumericUpDown1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown1.MouseUp
        Numeric1_Operation = False
    End Sub
    '
    '**************************************************************************
    '
    Private Sub NumericUpDown1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.Scroll
        ' Scroll and wheel changes only refresh the preview through PictureBoxGradiation. The full
        ' regrid runs from ValueChanged.
        TrackBar1.Value = NumericUpDown1.Value
        PictureBoxGradiation()

    End Sub

    Private Sub NumericUpDown1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown1.MouseWheel
        TrackBar1.Value = NumericUpDown1.Value
        PictureBoxGradiation()

    End Sub
    '
    '*************************************************************************
    '
    Private Sub NumericUpDown1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown1.KeyDown
        'キーが押されたときにTrueになる
        Numeric1_Operation = True
    End Sub
    '
    '***********************************************************************
    '
    Private Sub NumericUpDown1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown1.KeyUp
        '
        If Numeric1_Operation = True Then
            '
            TrackBar1.Value = NumericUpDown1.Value
            NumericUpDown1.Refresh()
            ' The sync and preview refresh happen only if a key press on this control started the
            ' operation.
            PictureBoxGradiation()
        End If
        '
        Numeric1_Operation = False
    End Sub
    '
    '**************************************************************************
    '
    Private Sub ReCalculation()

        ' Skipped before initialization, because cH and the controls may not be ready.
        If Initialized = False Then
            Exit Sub
        End If

        '
        Select Case True
            ' Select Case True runs the first checked mode. If neither mode is checked, nothing is
            ' regenerated.
            Case rbHSV.Checked
                HSVcolorDivider(cH)
            Case rbHSL.Checked
                HSLcolorDivider(cH)
        End Select
        '
    End Sub
    '
    '***********************************************************************
    '
    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' Operating1 is set by Scroll and cleared on MouseUp, so only user drags are forwarded.
        ' Setting NumericUpDown1.Value then raises its ValueChanged, which triggers ReCalculation.
        If Operating1 = True Then   ' スクロール操作中のみ
            NumericUpDown1.Value = TrackBar1.Value
            NumericUpDown1.Refresh()
            PictureBoxGradiation()

        End If
    End Sub
    '
    '***********************************************************************
    '
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        '
        ' 操作する直前にフラグをセット
        '
        Operating1 = True
    End Sub
    '
    '**********************************************************************
    '
    Private Sub TrackBar1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBar1.MouseUp
        '
        Operating1 = False
    End Sub
    '
    '***********************************************************************
    '
    Private Sub TrackBar1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.MouseLeave
        ' キー操作のためフォーカスを設定
        DataGridViewSC.Focus()
    End Sub
    '
    '***********************************************************************
    '
    Private Sub CheckBoxPattern_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFeedBack.CheckedChanged
        ' Toggling feedback only refreshes the preview; the grid is not rebuilt.
        PictureBoxGradiation()  ' feedback
    End Sub
    '
    '***********************************************************************
    '
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        '
        ContextMenuStrip1.Enabled = True
        '
        If Not DGVrowsOut Then
            ' 範囲外ではメニューを無効にする
            ContextMenuStrip1.Enabled = False
            ' The menu is re-enabled at the top of each opening, so one outside click does not
            ' leave it disabled.
            Exit Sub
        End If
        '
        If Form1.CheckBoxHint.Checked = True Then
            ' Copying the full tooltip text is offered only while Form1's hint option is on.
            ToolStripMenuItemCopy.Enabled = True
        Else
            ToolStripMenuItemCopy.Enabled = False
        End If

    End Sub
    '
    '   copy text の一般化
    '**************************************************************************
    '
    Private Sub ToolStripMenuItemCopyRGB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyRGB.Click
        '
        If Not Initialized Then Exit Sub
        ' Each copy item runs only after initialization and then closes the menu explicitly.
        RGB_TextCopy()
        ContextMenuStrip1.Close()
    End Sub
    '
    '***************************************************************************
    '
    Private Sub ToolStripMenuItemCopyHexSharp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyHexSharp.Click
        '
        If Not Initialized Then Exit Sub
        Hex_TextCopy(True)
        ContextMenuStrip1.Close()
    End Sub
    '
    Private Sub ToolStripMenuItemCopyHexOnly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyHexOnly.Click
        '
        If Not Initialized Then Exit Sub
        Hex_TextCopy(False)
        ContextMenuStrip1.Close()
    End Sub
    '
    Private Sub ToolStripMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy.Click
        ' The whole multi-line tooltip text is copied as-is.
        If Not String.IsNullOrEmpty(tooltiptext) Then Clipboard.SetText(tooltiptext)
        ContextMenuStrip1.Close()
    End Sub
    '
    Private Sub ToolStripMenuItemCopyKnown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyKnown.Click
        '
        If Not Initialized Then Exit Sub
        Known_TextCopy()
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyBitMap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyBitMap.Click
        '
        If Not Initialized Then Exit Sub
        BitMapColorCopy()
        ContextMenuStrip1.Close()
    End Sub
    '***************************************************************************
    '
    Private Sub ToolStripMenuItemAddCollection_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAddCollection.Click
        AddCollection()
        ContextMenuStrip1.Close()
    End Sub
    '***************************************************************************
    '
    Private Sub RGB_TextCopy()
        ' RGB部分をクリップボードへコピー

        If Not ShownCompleted Then Exit Sub
        ' Nothing is copied until a cell has been hovered at least once, which fills tooltiptext.
        If tooltiptext = "" Then Exit Sub
        '
        Dim str, value As String
        Dim arr() As String

        str = tooltiptext
        ' Splitting on Cr alone leaves the Lf at the start of each later piece; Trim removes it.
        ' Index 1 is the "R, G, B" line.
        arr = str.Split(ControlChars.Cr)
        value = arr(1).Trim   ' return code RGB取り出し   \r

        If value = "" Or
                IsDBNull(value) Or
                value Is Nothing Then
        Else
            Clipboard.SetText(value)
        End If
        '
    End Sub
    '
    '************************************************************************
    '
    Private Sub Hex_TextCopy(ByVal sw As Boolean)
        ' HEX部分をクリップボードへコピー
        '
        If Not ShownCompleted Then Exit Sub
        If tooltiptext = "" Then Exit Sub
        '
        Dim str, value As String
        Dim arr() As String

        str = tooltiptext
        arr = str.Split(ControlChars.Cr)
        ' Index 2 is the "#RRGGBB" line. When sw is False, the '#' is stripped, for example
        ' "#FF8000" becomes "FF8000".
        value = arr(2).Trim   ' return code HEX部分取り出し

        If value = "" Or
                IsDBNull(value) Or
                value Is Nothing Then
        Else
            If sw = False Then
                value = value.Trim("#"c)
            End If
            Clipboard.SetText(value)
        End If
        '
    End Sub
    '
    '************************************************************************
    '
    Private Sub Known_TextCopy()
        ' 色名部分をクリップボードへコピー
        '
        If Not ShownCompleted Then Exit Sub
        If tooltiptext = "" Then Exit Sub
        '
        Dim str, value As String
        Dim arr() As String

        str = tooltiptext
        arr = str.Split(ControlChars.Cr)
        ' Index 3 is the color-name line.
        value = arr(3).Trim   ' return code Color nm 部分取り出し

        If value = "" Or
                IsDBNull(value) Or
                value Is Nothing Then
        Else
            Clipboard.SetText(value)
        End If
        '
    End Sub
    '*************************************************************************
    '
    Private Sub BitMapColorCopy()
        ' 色の画像をクリップボードへコピー
        '
        If Not ShownCompleted Then Exit Sub
        If tooltiptext = "" Then Exit Sub
        '
        Dim str, value As String
        Dim arr() As String

        str = tooltiptext
        arr = str.Split(ControlChars.Cr)
        value = arr(1).Trim   ' return code red green blue part

        If value = "" Or
                IsDBNull(value) Or
                value Is Nothing Then
        Else
            '
            Dim arr2() As String
            ' The "R, G, B" line is split on commas, and each part is trimmed before conversion.
            ' For example, "255, 128, 0" gives an orange swatch.
            arr2 = arr(1).Split(","c)
            '
            Dim c1 As Color = Color.FromArgb(CInt(arr2(0).Trim),
                                             CInt(arr2(1).Trim),
                                             CInt(arr2(2).Trim))
            ' The color is copied to the clipboard as a 40x20 solid swatch image.
            Dim bmp1 As New Bitmap(40, 20)
            '
            Dim g As Graphics = Graphics.FromImage(bmp1)
            '
            Dim sb As New SolidBrush(c1)
            Dim r1 As RectangleF = New Rectangle(0, 0, 40, 20)
            g.FillRectangle(sb, r1)
            '
            Clipboard.SetImage(bmp1)    ' clip boardのセット
            bmp1.Dispose()
            sb.Dispose()
            g.Dispose()
        End If
    End Sub
    '
    '*************************************************************************
    '
    Private Sub AddCollection()
        ' HEX部分をform1の色コレクションに追加する
        '
        If Not Initialized Then Exit Sub
        ' Like the copy routines, this needs a hovered cell, but it is gated on Initialized rather
        ' than ShownCompleted.
        If tooltiptext = "" Then Exit Sub
        '
        Dim str, value As String
        Dim arr() As String
        str = tooltiptext
        arr = str.Split(ControlChars.Cr)
        value = arr(2).Trim   ' return code HEX部分取り出し

        If value = "" Or
                IsDBNull(value) Or
                value Is Nothing Then
        Else
            '
            ' form1の色名コレクションに追加する
            Form1.dtRowCC = Form1.dtTblCC.NewRow ' 作り
            Form1.dtRowCC(0) = value           ' 値の設定
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)
            '
        End If
        '
    End Sub

#End Region

End Class
