' Shows a hue-wheel palette built from one named group of key colors in BasicColors.txt and turns
' it into a clickable grid of sampled colors. ReadBasicColors fills ComboBox2 with the group
' names. Each redraw then runs three steps in order: ReadMyColors collects the selected group's
' hex codes into PCH, PAL_Generator blends them into 360 per-degree colors in PAL, and
' DispPalette360 paints the wheel off-screen and samples it into the DataTable bound to
' DataGridViewSC. IroMihon colors each visible cell from its stored hex text, and the mouse
' handlers read those cell colors back to drive Form1 and to build tooltiptext. The context-menu
' copy commands parse tooltiptext by line, so they act on the cell the pointer last entered.
Imports System.IO

Public Class Form5
    ''' <summary>
    ''' Holds the single table dt; its columns and rows are rebuilt on every DispPalette360 call,
    ''' and dv looks the table up again by the same name.
    ''' </summary>
    Dim ds As DataSet = New DataSet()
    Dim dt As DataTable = ds.Tables.Add("テーブル")
    Dim dr As DataRow
    Dim dv As DataView

    ''' <summary>
    ''' Stays False until Form5_Load has filled ComboBox2 and copied Form1's settings; the numeric
    ''' control and the copy commands do nothing before then.
    ''' </summary>
    Private initialized As Boolean = False
    ''' <summary>
    ''' Text for the cell the pointer last entered: a header line, then "R, G, B", "#RRGGBB", a
    ''' color name, and HSV, HSL and HSI lines. Copy commands index into it by line, and it stays ""
    ''' until a cell is entered.
    ''' </summary>
    Private tooltiptext As String = ""
    ''' <summary>
    ''' Key colors of the selected group in file order. It is Nothing until the file has been read
    ''' once, and a single Color.Empty element when no line matches.
    ''' </summary>
    Private PCH() As Color
    ''' <summary>
    ''' One color per degree of the wheel, indexes 0 to 359; entries the generator never reaches
    ''' stay Color.Empty and are skipped when painting.
    ''' </summary>
    Private PAL() As Color
    ''' <summary>
    ''' Set on a right mouse-down; True only when the point lies over the header or a displayed row,
    ''' which is what lets the context menu enable.
    ''' </summary>
    Private DGVrowsOut As Boolean = False

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' ReadBasicColors must run first because ComboBox2 is empty until then. Setting
        ' SelectedIndex fires ComboBox2_SelectedIndexChanged, which already draws once while
        ' initialized is still False; the index is copied as a number, so it picks whatever name
        ' sits at that position here.
        ReadBasicColors()
        ComboBox2.SelectedIndex = Form1.ComboBox2.SelectedIndex
        CheckBoxWB.Checked = Form1.CheckBoxWB.Checked
        ' Assigning Checked fires CheckedChanged only when the value changes, so the label is also
        ' set explicitly here.
        CheckBoxWB_TextChanger()
        initialized = True
        PictureBoxGradiation()
    End Sub

    ''' <summary>
    ''' Full refresh pipeline in a fixed order: PAL_Generator needs PCH from ReadMyColors, and
    ''' DispPalette360 needs PAL. The file is reread on every call, including each resize.
    ''' </summary>
    Private Sub PictureBoxGradiation()
        ReadMyColors()
        ' PCH is still Nothing only when the file has never been read successfully; then nothing
        ' is drawn.
        If PCH Is Nothing Then Exit Sub
        PAL_Generator()
        DispPalette360()
    End Sub

    ''' <summary>
    ''' Paints the wheel into a bitmap that is never shown, then samples an N by N grid of its
    ''' pixels into dt, where N is TrackBar1.Value.
    ''' </summary>
    Private Sub DispPalette360()
        Dim rad, cR, cG, cB As Single
        Dim tmpR, tmpG, tmpB As Single
        Dim rectSide As Integer = 0
        ' The side is the smaller form dimension, inset by 2 px on each side; for example, a 400
        ' by 300 form gives Waku (2, 2, 296, 296) and a 296 by 296 bitmap.
        If Me.Width < Me.Height Then
            rectSide = Me.Width
        Else
            rectSide = Me.Height
        End If
        Dim Waku As RectangleF = New RectangleF(0, 0, rectSide, rectSide)
        Waku.X += 2
        Waku.Y += 2
        Waku.Width -= 4
        Waku.Height -= 4
        Dim bmp1 As Bitmap = New Bitmap(CInt(Waku.Width), CInt(Waku.Height))
        Dim g1 As Graphics = Graphics.FromImage(bmp1)
        ' ControlDark is the background, and it is what samples outside the disc return.
        g1.Clear(Color.FromKnownColor(KnownColor.ControlDark))
        Dim b As SolidBrush = New SolidBrush(Color.FromKnownColor(KnownColor.ControlDark))
        Dim p As Pen = New Pen(b, 2)
        Dim path1 As Drawing2D.GraphicsPath = New Drawing2D.GraphicsPath()
        path1.AddEllipse(Waku)
        g1.FillRectangle(b, Waku)
        Dim pgb As Drawing2D.PathGradientBrush = New Drawing2D.PathGradientBrush(path1)
        Dim w As Integer = 0
        Dim cx As Integer = 0
        Dim cy As Integer = 0
        ' Waku is square here, so the Else branch runs with w equal to its height and cx = cy = 0.
        If Waku.Width < Waku.Height Then
            w = Waku.Width
            cx = 0
            cy = (Waku.Height - w) / 2
        Else
            w = Waku.Height
            cx = (Waku.Width - w) / 2
            cy = 0
        End If
        ' Using w - 1 keeps the ellipse within the bitmap's last pixel row and column.
        Dim r As Integer = w - 1
        Dim angle As Single = 1
        Dim color2 As Color = Color.Black
        '■■■円形グラデーション塗りつぶし
        Dim cBlend As Drawing2D.ColorBlend
        ' Each pass fills a wedge one degree wide, centered on degree j by starting at j - 0.5;
        ' GDI+ measures angles clockwise from the positive x-axis.
        For j As Integer = 0 To PAL.Length - 1
            ' Comparing with Nothing tests for Color.Empty, so degrees the generator left unset
            ' keep the background.
            If PAL(j) = Nothing Then
                Continue For
            End If
            Dim ee As RectangleF = New RectangleF(cx, cy, r, r)
            ' The previous brush and path are disposed before new ones are made; those from the
            ' last pass are disposed after the sampling.
            pgb.Dispose()
            path1.Dispose()
            path1 = New Drawing2D.GraphicsPath()
            path1.AddEllipse(ee)
            If CheckBoxWB.Checked = True Then
                color2 = Color.Black
            Else
                color2 = Color.White
            End If
            ' In a PathGradientBrush's InterpolationColors, position 0 is the path outline and 1
            ' is the center point, so the rim gets PAL(j) and the center fades to black or white
            ' depending on CheckBoxWB.
            cBlend = New Drawing2D.ColorBlend With {
                .Colors = {PAL(j), color2},
                .Positions = {0.0F, 1.0F}
            }
            pgb = New Drawing2D.PathGradientBrush(path1) With {
                .InterpolationColors = cBlend,
                .CenterPoint = New PointF(Waku.Width / 2, Waku.Height / 2)
            }
            ' The wedge is filled with smoothing off, and only the one-pixel arc in the same color
            ' is drawn anti-aliased, so smoothing touches just the rim.
            g1.SmoothingMode = Drawing2D.SmoothingMode.None
            g1.FillPie(pgb, New Rectangle(cx, cy, r, r), j * angle - 0.5F, angle)
            g1.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using arcPen As New Pen(PAL(j))
                g1.DrawArc(arcPen, New Rectangle(cx, cy, r, r), j * angle - 0.5F, angle)
            End Using
        Next j
        cR = Waku.Width / 2
        cG = Waku.Height / 2
        DataGridViewSC.AllowUserToAddRows = False
        DataGridViewSC.AllowUserToResizeRows = False
        DataGridViewSC.Columns.Clear()
        DataGridViewSC.ShowCellToolTips = False
        DataGridViewSC.MultiSelect = False
        ' Row height is the usable height divided by N. For example, 300 px and 7 columns gives
        ' 42.86, which converts to 43; since 43 × 7 = 301 exceeds 300, it drops to 42. It never
        ' goes below 1.
        Dim Scols As Integer = TrackBar1.Value
        Dim Shght As Integer = DataGridViewSC.Height - DataGridViewSC.ColumnHeadersHeight - 5
        Dim Srows As Integer = (Shght / Scols)
        If Srows * Scols > Shght Then Srows -= 1
        If Srows < 1 Then Srows = 1
        DataGridViewSC.RowTemplate.Height = Srows
        tmpR = 0
        tmpG = 0
        ' The table is rebuilt from scratch; its columns are named "1" to "N" from a + 1.
        dt.Rows.Clear()
        dt.Columns.Clear()
        For a = 0 To Scols - 1
            dt.Columns.Add(New DataColumn(a + 1, GetType(String)))
        Next
        Dim PLAT(Scols)() As Color
        For aa As Integer = 0 To Scols - 1
            ReDim Preserve PLAT(aa)(Scols)
            dr = dt.NewRow
            ' Sample rows run from the top edge to the bottom edge: a 296 px bitmap with N = 5
            ' gives 0, 74, 148, 222 and 296, and the last is clamped to 295. Corner samples lie
            ' outside the disc and read ControlDark.
            tmpG = (bmp1.Height * aa) / (Scols - 1)
            Dim ty As Integer = CType(tmpG, Integer)
            If ty >= bmp1.Height Then ty = bmp1.Height - 1
            If ty < 0 Then ty = 0
            For ab As Integer = 0 To Scols - 1
                tmpR = Waku.Width * ab / (Scols - 1)
                Dim tx As Integer = CType(tmpR, Integer)
                If tx >= Waku.Width Then tx = Waku.Width - 1
                If tx < 0 Then tx = 0
                ' Alpha is dropped, and each cell stores "#RRGGBB" text, which IroMihon later
                ' parses back into the cell's color.
                Dim getC As Color = bmp1.GetPixel(tx, ty)
                PLAT(aa)(ab) = Color.FromArgb(getC.R, getC.G, getC.B)
                dr(ab) = $"#{getC.R:X2}{getC.G:X2}{getC.B:X2}"
            Next
            dt.Rows.Add(dr)
        Next
        ' The view has no filter or sort and shows current rows, so grid rows match sample order.
        dv = New DataView(ds.Tables("テーブル"), "", "", DataViewRowState.CurrentRows)
        DataGridViewSC.DataSource = dv
        '***********************列ヘッダースタイル(1/2)*******************
        For Each Col As DataGridViewColumn In DataGridViewSC.Columns
            ' Sorting is disabled so row order keeps matching the vertical sample position.
            Col.SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        '***********************列ヘッダースタイル(2/2)*******************
        DataGridViewSC.CurrentCell = Nothing
        ' The brush, path and bitmap are released here on every redraw; only the sampled text
        ' survives in dt.
        pgb.Dispose()
        path1.Dispose()
        p.Dispose()
        b.Dispose()
        g1.Dispose()
        bmp1.Dispose()
    End Sub

#Region "■■■色パレット作成関係"
    ''' <summary>
    ''' Blends around a closed loop: segment j runs from PCH(j) to the next key color, and the last
    ''' segment wraps to PCH(0), so the wheel's start and end meet. Each segment gets dp degrees.
    ''' </summary>
    Private Sub PAL_Generator()
        Dim R As Single = 0.0F
        Dim G As Single = 0.0F
        Dim b As Single = 0.0F
        Dim cA As Integer = 255
        ReDim PAL(359)
        ' The Integer conversion rounds: 7 colors give 51.43, which becomes 51 and covers 357
        ' degrees, leaving 357 to 359 Empty; 11 colors give 33, or 363 slots, and the guard below
        ' drops the last three. A single color gives dp = 360 and a uniform wheel.
        Dim dp As Integer = 360 / PCH.Length
        For j As Integer = 0 To PCH.Length - 1
            Dim c2 As Color = PCH(j)
            Dim c3 As Color
            If j = PCH.Length - 1 Then
                c3 = PCH(0)
            Else
                c3 = PCH(j + 1)
            End If
            For i As Integer = 0 To dp - 1
                ' Each branch subtracts the smaller channel from the larger, so the difference
                ' term is never negative. The factor i/dp runs from 0 up to just under 1, so a
                ' segment starts exactly at c2 and stops one step short of c3, which opens the
                ' next segment. Example: c2.R = 255, c3.R = 0, dp = 60, i = 30 gives 127.5, which
                ' CInt turns into 128.
                If c2.R < c3.R Then
                    R = c2.R + (c3.R - c2.R) * i / dp
                Else
                    R = c2.R - (c2.R - c3.R) * i / dp
                End If
                If c2.G < c3.G Then
                    G = c2.G + (c3.G - c2.G) * i / dp
                Else
                    G = c2.G - (c2.G - c3.G) * i / dp
                End If
                If c2.B < c3.B Then
                    b = c2.B + (c3.B - c2.B) * i / dp
                Else
                    b = c2.B - (c2.B - c3.B) * i / dp
                End If
                ' The clamps keep every channel inside FromArgb's 0 to 255 range.
                If R > 255 Then R = 255
                If R < 0 Then R = 0
                If G > 255 Then G = 255
                If G < 0 Then G = 0
                If b > 255 Then b = 255
                If b < 0 Then b = 0
                ' Drops slots beyond 359 when rounding made dp × PCH.Length exceed 360.
                If i + (j * dp) < 360 Then
                    PAL(i + (j * dp)) = Color.FromArgb(cA, CInt(R), CInt(G), CInt(b))
                End If
            Next i
        Next j
    End Sub
#End Region
#Region "■■■ラボのデータ取り込み（パレット）"
    ''' <summary>
    ''' TrackBar1_Scroll writes into this control, which raises this handler, so a redraw from
    ''' either control happens here; changes are ignored before initialized is set.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        If initialized = False Then
            Exit Sub
        End If
        ' TrackBar.Value throws for a value outside its Minimum to Maximum, so both controls need
        ' matching ranges.
        TrackBar1.Value = NumericUpDown1.Value
        NumericUpDown1.Refresh()
        PictureBoxGradiation()
    End Sub

    ''' <summary>
    ''' Only mirrors the value; the redraw comes from NumericUpDown1_ValueChanged.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        NumericUpDown1.Value = TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Reads the UTF-16, tab-separated BasicColors.txt from the user's ApplicationData folder. From
    ''' lines whose first field equals the selected group name, it takes the fourth field as
    ''' "#RRGGBB".
    ''' </summary>
    Private Sub ReadMyColors()
        Dim TextBasicColors As String
        Dim ThisFile As String = "BasicColors.txt"
        Dim MyFolderPath1 As String
        MyFolderPath1 = Path.Combine(
      Environment.GetFolderPath(
        Environment.SpecialFolder.ApplicationData),
        (Application.CompanyName & "\" & Application.ProductName & "\FILES"))
        TextBasicColors = MyFolderPath1 & "\" & ThisFile
        Dim retry As Boolean = False
        ' If the file is missing, a message is shown and PCH is left as it was.
        If File.Exists(TextBasicColors) = False Then
            MessageBox.Show("'" & ThisFile & "'" & "が存在しません。今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If
        ' Opens and closes a trial reader until it succeeds; each failure shows a message and
        ' tries again, so the loop ends only once the file can be opened.
        Do
            Try
                Dim testReader As StreamReader = New StreamReader(TextBasicColors, System.Text.Encoding.GetEncoding("UTF-16"))
                retry = False
                testReader.Close()
                testReader.Dispose()
            Catch ex As Exception
                MessageBox.Show("'" & ThisFile & "'" & "が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                retry = True
            End Try
        Loop While retry = True
        ' Resets PCH to one Empty element; if no line matches, that element remains and the wheel
        ' is drawn from it.
        ReDim PCH(0)
        Dim cnt2 As Integer = 0
        Dim DataArray() As String
        Dim textData As String
        Dim reader As StreamReader = New StreamReader(TextBasicColors, System.Text.Encoding.GetEncoding("UTF-16"))
        textData = reader.ReadLine
        Do Until IsNothing(textData)
            DataArray = textData.Split(vbTab)
            If DataArray(0) = ComboBox2.SelectedItem Then
                ReDim Preserve PCH(cnt2)
                Dim HexCode As String = DataArray(3)
                ' Positions 1, 3 and 5 skip the leading '#', and the "&H" prefix makes CType read
                ' hex, so "#FF8000" gives 255, 128, 0.
                Dim R As Integer = CType("&H" & HexCode.Substring(1, 2), Integer)
                Dim G As Integer = CType("&H" & HexCode.Substring(3, 2), Integer)
                Dim b As Integer = CType("&H" & HexCode.Substring(5, 2), Integer)
                PCH(cnt2) = Color.FromArgb(255, R, G, b)
                cnt2 += 1
            Else
                ' Stops at the first non-matching line once at least two colors are collected,
                ' which relies on each group's lines being adjacent; with only one collected,
                ' reading continues.
                If cnt2 > 1 Then Exit Do
            End If
            textData = reader.ReadLine
        Loop
        reader.Close()
        reader.Dispose()
    End Sub
#End Region

    ''' <summary>
    ''' Fills ComboBox2 with group names from the first field. A name is added whenever it differs
    ''' from the previous line's, so repeats collapse only when adjacent: A, A, B, A lists A, B, A.
    ''' </summary>
    Private Sub ReadBasicColors()
        Dim TextBasicColors As String
        Dim ThisFile As String = "BasicColors.txt"
        Dim MyFolderPath1 As String
        MyFolderPath1 = Path.Combine(
      Environment.GetFolderPath(
        Environment.SpecialFolder.ApplicationData),
        (Application.CompanyName & "\" & Application.ProductName & "\FILES"))
        TextBasicColors = MyFolderPath1 & "\" & ThisFile
        Dim retry As Boolean = False
        If File.Exists(TextBasicColors) = False Then
            MessageBox.Show("'" & ThisFile & "'" & "が存在しません。今回は利用できません。", "ファイルエラー")
            Exit Sub
        End If
        Do
            Try
                Dim testReader As StreamReader = New StreamReader(TextBasicColors, System.Text.Encoding.GetEncoding("UTF-16"))
                retry = False
                testReader.Close()
                testReader.Dispose()
            Catch ex As Exception
                MessageBox.Show("'" & ThisFile & "'" & "が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                retry = True
            End Try
        Loop While retry = True
        Dim anyWord As String = ""
        ComboBox2.Items.Clear()
        Dim DataArray() As String
        Dim textData As String
        Dim reader As StreamReader = New StreamReader(TextBasicColors, System.Text.Encoding.GetEncoding("UTF-16"))
        textData = reader.ReadLine
        Do Until IsNothing(textData)
            DataArray = textData.Split(vbTab)
            If DataArray(0) <> anyWord Then
                anyWord = DataArray(0)
                ComboBox2.Items.Add(anyWord)
            End If
            textData = reader.ReadLine
        Loop
        reader.Close()
        reader.Dispose()
    End Sub

    ''' <summary>
    ''' Redraws with the new center color, then updates the label.
    ''' </summary>
    Private Sub CheckBoxWB_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxWB.CheckedChanged
        PictureBoxGradiation()
        CheckBoxWB_TextChanger()
    End Sub
    ''' <summary>
    ''' The label reflects the center color DispPalette360 uses: black when checked, white
    ''' otherwise.
    ''' </summary>
    Private Sub CheckBoxWB_TextChanger()
        If CheckBoxWB.Checked = True Then
            CheckBoxWB.Text = "中黒（暗）"
        Else
            CheckBoxWB.Text = "中白（明）"
        End If
    End Sub

    ''' <summary>
    ''' Each row's pre-paint recolors all displayed rows.
    ''' </summary>
    Private Sub DataGridViewSC_RowPrePaint(sender As Object, e As Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewSC.RowPrePaint
        IroMihon()
    End Sub

    ''' <summary>
    ''' Parses each visible cell's "#RRGGBB" text and sets fore, back and selection colors all to
    ''' that color, so the text is hidden and selection does not change the look. The mouse handlers
    ''' read Style.BackColor as the cell's color, so they depend on this having run.
    ''' </summary>
    Public Sub IroMihon()
        Dim score As Color = Color.Black
        Dim val As String
        ' Starts at the first displayed row and stops at the first row that is not displayed.
        For p As Integer = DataGridViewSC.FirstDisplayedScrollingRowIndex To DataGridViewSC.RowCount - 1
            If DataGridViewSC.Rows(p).Displayed = False Then
                Exit For
            End If
            For q As Integer = 0 To DataGridViewSC.ColumnCount - 1
                val = DataGridViewSC.Item(q, p).Value
                Dim tmpR As Integer = CType(("&H" & val.Substring(1, 2)), Integer)
                Dim tmpG As Integer = CType(("&H" & val.Substring(3, 2)), Integer)
                Dim tmpB As Integer = CType(("&H" & val.Substring(5, 2)), Integer)
                score = Color.FromArgb(tmpR, tmpG, tmpB)
                DataGridViewSC.Item(q, p).Style.ForeColor = score
                DataGridViewSC.Item(q, p).Style.BackColor = score
                DataGridViewSC.Item(q, p).Style.SelectionBackColor = score
                DataGridViewSC.Item(q, p).Style.SelectionForeColor = score
            Next q
        Next p
    End Sub

    '******************************グリッドビューセル上ツールチップ****************

    Private Sub DataGridViewSC_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewSC.CellMouseDown
        ' Only body cells are handled; header clicks have an index of -1.
        Dim DGV As DataGridView = CType(sender, DataGridView)
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' The current cell moves before the right-button exit, so a right-click also targets
            ' the clicked cell.
            DGV.CurrentCell = DGV(e.ColumnIndex, e.RowIndex)
            If e.Button = MouseButtons.Right Then Exit Sub
            If DGV(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
            If IsDBNull(DGV(e.ColumnIndex, e.RowIndex).Value) = True Then Exit Sub
            ' A click sets Picking to False, while hovering in DataGridViewSC_CellMouseEnter sets
            ' it to True.
            Form1.Picking = False
            Dim Code As String
            Dim Iro As Color
            Code = DGV(1, e.RowIndex).Value
            If DGV.ColumnCount < 3 OrElse DGV(2, e.RowIndex).Value Is Nothing Then
            Else
                Code = Code & "　" & DGV(2, e.RowIndex).Value
            End If
            ' The color comes from the cell style that IroMihon set, not from the text.
            Iro = DGV(e.ColumnIndex, e.RowIndex).Style.BackColor
            Form1.PickingColorChange(Iro)
            ' PickingColorFixing runs only when CheckBoxFeedBack is checked; CopyProc runs on
            ' every left or middle click.
            If CheckBoxFeedBack.Checked = True Then
                Form1.PickingColorFixing(Iro)
            End If
            Form1.CopyProc()
        End If
    End Sub

    ''' <summary>
    ''' Each entered cell sends its color to Form1 and rebuilds tooltiptext even when hints are off;
    ''' only the visible tooltip depends on CheckBoxHint. For example, row 3, column 2 of a 7 by 7
    ''' grid gives the header "[ 3-2 ] of 7x7".
    ''' </summary>
    Private Sub DataGridViewSC_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewSC.CellMouseEnter
        Dim DGV As DataGridView = CType(sender, DataGridView)
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Form1.Picking = True
        Dim c2 As Color = DGV(e.ColumnIndex, e.RowIndex).Style.BackColor
        Form1.PickingColorChange(c2)
        tooltiptext = "[ " & e.RowIndex + 1 & "-" & e.ColumnIndex + 1 & " ] of " &
            DGV.Rows.Count.ToString & "x" & DGV.Columns.Count.ToString & vbCrLf &
            ToolTipTextEditer(c2)

        If Form1.CheckBoxHint.Checked = True Then
            ToolTip1.SetToolTip(DGV, tooltiptext)
        Else
            ToolTip1.SetToolTip(DGV, "")
        End If

    End Sub

    ''' <summary>
    ''' Records whether a right-click landed on grid content; ContextMenuStrip1_Opening reads the
    ''' flag.
    ''' </summary>
    Private Sub DataGridViewSC_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridViewSC.MouseDown
        Dim DGV As DataGridView = CType(sender, DataGridView)
        If e.Button = MouseButtons.Right Then
            Dim pp As Point = New Point(e.X, e.Y)
            Dim RcDgv As Rectangle = DGV.DisplayRectangle
            ' The rectangle spans the display width, and its height is the header plus the
            ' displayed rows. With a 23 px header and seven 42 px rows, the height is 317, so a
            ' click at y = 350 sets the flag to False.
            Dim rcDgv2 As Rectangle = New Rectangle(RcDgv.X, DGV.DisplayRectangle.Y, DGV.DisplayRectangle.Width, DGV.Rows.GetRowsHeight(DataGridViewElementStates.Displayed) + DGV.ColumnHeadersHeight)
            If rcDgv2.Contains(pp) Then
                DGVrowsOut = True
            Else
                DGVrowsOut = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the pointer enters, any tooltip is cleared, the form is activated and the grid takes
    ''' focus.
    ''' </summary>
    Private Sub DataGridViewSC_MouseEnter(sender As Object, e As EventArgs) Handles DataGridViewSC.MouseEnter
        Dim DGV As DataGridView = CType(sender, DataGridView)
        ToolTip1.SetToolTip(DGV, "")
        Activate()
        DataGridViewSC.Select()
    End Sub

    Private Sub DataGridViewSC_MouseLeave(sender As Object, e As EventArgs) Handles DataGridViewSC.MouseLeave
        Form1.PickingColorReset()
    End Sub

    ''' <summary>
    ''' Handles row header cells only (column -1): they get default painting plus a 1-based row
    ''' number, right-aligned inside the bounds inset by 2 px.
    ''' </summary>
    Private Sub DataGridViewSC_CellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs) Handles DataGridViewSC.CellPainting
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then
            e.Paint(e.ClipBounds, Windows.Forms.DataGridViewPaintParts.All)
            Dim r As Rectangle = e.CellBounds
            r.Inflate(-2, -2)
            TextRenderer.DrawText(
                e.Graphics,
                (e.RowIndex + 1).ToString(),
                e.CellStyle.Font,
                r,
                e.CellStyle.ForeColor,
                (TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            )
            ' Marking the event handled stops the default painting from drawing over the number.
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Bitmap size and row heights depend on the form size, so each resize rereads the file and
    ''' rebuilds the wheel and the grid.
    ''' </summary>
    Private Sub Form5_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        PictureBoxGradiation()
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        PictureBoxGradiation()
    End Sub
    ''' <summary>
    ''' Focus moves to the combo box as soon as the pointer enters it.
    ''' </summary>
    Private Sub ComboBox2_MouseEnter(sender As Object, e As EventArgs) Handles ComboBox2.MouseEnter
        ComboBox2.Focus()
    End Sub

    ''' <summary>
    ''' Builds the lines that follow the header in tooltiptext: "R, G, B", "#RRGGBB", a name, then
    ''' HSV, HSL and HSI values from HsvColor, HslColor and HsiColor. The copy commands depend on
    ''' this line order.
    ''' </summary>
    Private Function ToolTipTextEditer(c As Color) As String
        Dim C2 As Color
        Dim R, G, B As Single
        Dim HEX As String
        Dim GSC As String
        Dim IROHUKA As String
        Dim HSI As String

        R = c.R
        G = c.G
        B = c.B
        HEX = $"#{c.R:X2}{c.G:X2}{c.B:X2}"
        C2 = ColorTranslator.FromHtml(HEX.Replace("#", "0x"))
        ' Hue is formatted with two decimals; the other two values use percent format, which
        ' multiplies by 100 ("p2" and "P2" behave alike).
        GSC = "HSV: " & HsvColor.FromRgb(c).H.ToString("F2") & " | " & HsvColor.FromRgb(c).S.ToString("P2") & " | " & HsvColor.FromRgb(c).V.ToString("p2")
        IROHUKA = "HSL: " & HslColor.FromRgb(c).H.ToString("F2") & " | " & HslColor.FromRgb(c).S.ToString("P2") & " | " & HslColor.FromRgb(c).L.ToString("p2")
        HSI = "HSI: " & HsiColor.FromRgb(c).H.ToString("F2") & " | " & HsiColor.FromRgb(c).S.ToString("P2") & " | " & HsiColor.FromRgb(c).I.ToString("p2")

        Dim strText As String =
        c.R.ToString & ", " & c.G.ToString & ", " & c.B.ToString & vbCrLf &
        HEX & vbCrLf &
        C2.Name & vbCrLf &
        GSC & vbCrLf &
        IROHUKA & vbCrLf &
         HSI
        '            ＲＧＢ、 ＲＧＢ、 ＲＧＢ
        '            #FFFFFF
        '            ColorName
        '            HSV: 170.87 | 96.59% | 98.04%
        '            HSL: 170.87 | 96.59% | 49.02%
        '            HSI: 170.61 | 98.50% | 34.64%

        Return strText
    End Function

    ''' <summary>
    ''' The whole menu is disabled unless the last right mouse-down was over rows. The copy-all item
    ''' is enabled only when Form1's hint checkbox is on.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Enabled = True
        If Not DGVrowsOut Then
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If
        If Form1.CheckBoxHint.Checked Then
            ToolStripMenuItemCopy.Enabled = True
        Else
            ToolStripMenuItemCopy.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers copies one field of tooltiptext and then closes the menu.
    ''' </summary>
    Private Sub ToolStripMenuItemCopyRGB_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyRGB.Click
        If initialized = False Then
            Exit Sub
        End If
        Call RGB_TextCopy()
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyHexSharp_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyHexSharp.Click
        If initialized = False Then
            Exit Sub
        End If
        Call Hex_TextCopy(True)
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyHexOnly_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyHexOnly.Click
        If initialized = False Then
            Exit Sub
        End If
        Call Hex_TextCopy(False)
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyKnown_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyKnown.Click
        If initialized = False Then
            Exit Sub
        End If
        Call Known_TextCopy()
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Copies the whole text, including the header line.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopy.Click
        Clipboard.SetText(tooltiptext)
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyBitMap_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyBitMap.Click
        If initialized = False Then
            Exit Sub
        End If
        Call BitMapColorCopy()
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemAddCollection_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemAddCollection.Click
        Call AddCollection()
        ContextMenuStrip1.Close()
    End Sub

    Private Sub RGB_TextCopy()
        If initialized = False Then
            Exit Sub
        End If
        If tooltiptext = "" Then
            Exit Sub
        End If
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        Dim CpText As String = TTEXT(1).Trim()
        If CpText = "" Or IsDBNull(CpText) = True Or CpText Is Nothing Then Exit Sub
        Clipboard.SetText(CpText)
    End Sub

    Private Sub Hex_TextCopy(sw As Boolean)
        If initialized = False Then
            Exit Sub
        End If
        If tooltiptext = "" Then
            Exit Sub
        End If
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        Dim CpText As String = TTEXT(2).Trim()
        If CpText = "" Or IsDBNull(CpText) = True Or CpText Is Nothing Then Exit Sub
        If sw = False Then
            CpText = CpText.Trim("#")
        End If
        Clipboard.SetText(CpText)
    End Sub

    Private Sub Known_TextCopy()
        If initialized = False Then
            Exit Sub
        End If
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        Dim CpText As String = TTEXT(3).Trim()
        If CpText = "" Or IsDBNull(CpText) = True Or CpText Is Nothing Then Exit Sub
        Clipboard.SetText(CpText)
    End Sub

    ''' <summary>
    ''' Rebuilds the color from the "R, G, B" line and places a 40 by 20 solid swatch image on the
    ''' clipboard.
    ''' </summary>
    Private Sub BitMapColorCopy()
        If initialized = False Then
            Exit Sub
        End If
        If tooltiptext = "" Then
            Exit Sub
        End If
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        Dim CpText As String = TTEXT(1).Trim()
        If CpText = "" Or IsDBNull(CpText) = True Or CpText Is Nothing Then Exit Sub
        Dim RGBtext() As String = TTEXT(1).Split(",")
        Dim TTECN As Color = Color.FromArgb(CType(RGBtext(0).Trim(), Integer), CType(RGBtext(1).Trim(), Integer), CType(RGBtext(2).Trim(), Integer))
        Dim SkelB As Bitmap = New Bitmap(40, 20)
        Dim SkelG As Graphics = Graphics.FromImage(SkelB)
        Dim SkelBr As SolidBrush = New SolidBrush(TTECN)
        Dim SkelRec As RectangleF = New Rectangle(0, 0, 40, 20)
        SkelG.FillRectangle(SkelBr, SkelRec)
        Clipboard.SetImage(SkelB)
        SkelB.Dispose()
        SkelBr.Dispose()
        SkelG.Dispose()
    End Sub

    ''' <summary>
    ''' Appends the hex line as a new row in Form1.dtTblCC, stored in its first column.
    ''' </summary>
    Private Sub AddCollection()
        If initialized = False Then
            Exit Sub
        End If
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        Dim CpText As String = TTEXT(2).Trim()
        If CpText = "" Or IsDBNull(CpText) = True Or CpText Is Nothing Then
            Exit Sub
        Else
            Form1.dtRowCC = Form1.dtTblCC.NewRow
            Form1.dtRowCC.Item(0) = CpText
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)
        End If
    End Sub

    ''' <summary>
    ''' Copies only the red value; an empty tooltiptext splits to one element and fails the length
    ''' check.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_R_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy_R.Click
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        If TTEXT.Length < 2 OrElse (TTEXT(1) = "" Or IsDBNull(TTEXT(1)) = True Or TTEXT(1) Is Nothing) Then
        Else
            Dim RGBtext() As String = TTEXT(1).Split(",")
            Dim cR = RGBtext(0).Trim()
            Clipboard.SetText(cR)
        End If
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Same as ToolStripMenuItemCopy_R_Click but copies the second value, green.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_G_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy_G.Click
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        If TTEXT.Length < 2 OrElse (TTEXT(1) = "" Or IsDBNull(TTEXT(1)) = True Or TTEXT(1) Is Nothing) Then
        Else
            Dim RGBtext() As String = TTEXT(1).Split(",")
            Dim cG = RGBtext(1).Trim()
            Clipboard.SetText(cG)
        End If
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Same as ToolStripMenuItemCopy_R_Click but copies the third value, blue.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_B_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy_B.Click
        Dim TTEXT() As String = tooltiptext.Split(vbCrLf)
        If TTEXT.Length < 2 OrElse (TTEXT(1) = "" Or IsDBNull(TTEXT(1)) = True Or TTEXT(1) Is Nothing) Then
        Else
            Dim RGBtext() As String = TTEXT(1).Split(",")
            Dim cB = RGBtext(2).Trim()
            Clipboard.SetText(cB)
        End If
        ContextMenuStrip1.Close()
    End Sub

End Class
