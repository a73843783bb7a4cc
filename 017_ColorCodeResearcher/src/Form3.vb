''' <summary>
''' Turns one or two chosen colors into a square table of gradient steps. It paints a horizontal
''' gradient strip into PictureBox1 and samples it at TrackBar1.Value evenly spaced x positions.
''' Each sample is blended vertically toward the color of a second strip at the same x, and the
''' results are written as #RRGGBB text into a reused DataTable bound to DataGridViewSC.
''' OneColorDivider draws the 明暗 and 濃淡 modes and TwoColorsDivider2 the 混色 mode; each records the
''' mode in svsw and its colors in svc0, svc1 and svc2, so ReCalculation can redraw the same view
''' when the size, a checkbox, the brightness position or the window changes. Hovering or clicking a
''' cell hands its color to Form1 and stores a multi-line description in tooltiptext, which the
''' context menu items split by line to copy parts of it. The flags Initialized, THRU,
''' NumericH_Operation and OperatingH decide whether handlers react, where the brightness position
''' comes from and whether a value change redraws.
''' </summary>
Public Class Form3

#Region "変数"

    ''' <summary>
    ''' One DataSet whose single table is cleared and refilled on every redraw; the grid is bound to
    ''' a fresh DataView over it each time.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    Dim dt As DataTable = ds.Tables.Add("テーブル")
    ''' <summary>
    ''' Row being filled, shared by the divider methods, which assign a new row from dt before each
    ''' use.
    ''' </summary>
    Dim dr As DataRow
    Dim dv As DataView

    ''' <summary>
    ''' Color last passed to OneColorDivider; ReCalculation and Label1_Click redraw 明暗 or 濃淡 mode
    ''' from it.
    ''' </summary>
    Private svc0 As Color = Color.Black
    ''' <summary>
    ''' svc1 and svc2 are the two colors last passed to TwoColorsDivider2 for 混色 mode.
    ''' </summary>
    Private svc1 As Color = Color.Black
    Private svc2 As Color = Color.Black

    ''' <summary>
    ''' Mode text copied from Label1 by each divider. ReCalculation and Label1_Click choose the
    ''' redraw by comparing it with 明暗, 濃淡 and 混色, and while it is still empty neither of them draws
    ''' anything.
    ''' </summary>
    Private svsw As String = ""
    ''' <summary>
    ''' Multi-line description of the cell the pointer last entered, written by
    ''' DataGridViewSC_CellMouseEnter. After splitting on vbCr, piece 1 holds "R, G, B", piece 2 the
    ''' hex code and piece 3 the parsed color name, and the copy menu items read those pieces by
    ''' index.
    ''' </summary>
    Private tooltiptext As String = ""
    ''' <summary>
    ''' Set True only at the end of Form3_Load; the handlers that check it ignore every event raised
    ''' before that point.
    ''' </summary>
    Private Initialized = False
    ''' <summary>
    ''' When True, the next OneColorDivider call takes the brightness position from the color itself
    ''' and writes it into NumericUpDown2; when False it reads the position from NumericUpDown2.
    ''' Every divider sets it back to False when it finishes.
    ''' </summary>
    Public THRU As Boolean = False

#End Region

#Region "コンストラクタ"

    Public Sub New()

        ' この呼び出しは、デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' Undoes the increment made in Form3_Load, so Form1.HoriVertiCNT rises and falls once per
    ''' instance of this form.
    ''' </summary>
    Private Sub Form3_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.HoriVertiCNT -= 1
    End Sub
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Form1.HoriVertiCNT += 1

        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        LabelSelectedColor.BackColor = Color.Red
        ' The rows and the filled columns are sized to the grid, so it never scrolls. Under Mono a
        ' grid sized exactly to fit keeps showing and hiding its scroll bars and never finishes
        ' painting.
        DataGridViewSC.ScrollBars = ScrollBars.None

        ' From here on ReCalculation and the guarded handlers respond, but nothing is drawn until
        ' a divider method has also set svsw.
        Initialized = True

    End Sub

    ''' <summary>
    ''' The bitmap widths and the grid row height both depend on control sizes, so every resize
    ''' rebuilds the current view. THRU is cleared so the position already held in NumericUpDown2 is
    ''' kept rather than recomputed from the color.
    ''' </summary>
    Private Sub Form3_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        THRU = False
        ReCalculation()
    End Sub

#End Region


#Region "縦横描画"

    ''' <summary>
    ''' Draws one selected color in 明暗 mode (swMN False: a strip from black through c to white) or
    ''' 濃淡 mode (swMN True: a strip between the two tints from KeitouSyokuInt), with c at horizontal
    ''' position h from 0 to 1. The top strip BMP is shown in PictureBox1 and BMP2 is a second
    ''' strip. Each grid column is a vertical blend from BMP's color to BMP2's color at the same x,
    ''' and TrackBar1.Value gives the number of columns and rows.
    ''' </summary>
    Public Sub OneColorDivider(c As Color, swMN As Boolean)

        Dim h As Single
        Dim F1Hval1 As Single
        Dim F1Hval3 As Single, F1Hval4 As Single

        Dim toolTip1MEMO As String
        toolTip1MEMO = "ここをクリックすると" & vbCrLf & _
                "[明暗]と[濃淡]を切り替えできます。"
        ToolTip1.SetToolTip(Label1, toolTip1MEMO)

        If swMN = False Then
            Label1.Text = "明暗"
        Else
            Label1.Text = "濃淡"
        End If

        '見本表示内容
        Dim cHex As String = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
        ' The hex text is parsed back with a 0x prefix in place of #, and the Name of the parsed
        ' color becomes the third line of LabelText.
        Dim cFind As Color = ColorTranslator.FromHtml(cHex.Replace("#", "0x"))
        LabelText.Text = c.R.ToString & ", " & c.G.ToString & ", " & c.B.ToString & vbCrLf & cHex & vbCrLf & cFind.Name
        ToolTip1.SetToolTip(LabelText, "<< Selected Color >>" & vbCrLf & ToolTipTextEditer(c))
        ToolTip1.SetToolTip(LabelSelectedColor, "<< Selected Color >>" & vbCrLf & ToolTipTextEditer(c))

        ' Recorded before drawing so ReCalculation and Label1_Click can replay this mode with
        ' svc0.
        svsw = Label1.Text
        svc0 = c

        SplitContainer1.Panel2Collapsed = False
        ' Leaves Panel2 exactly as tall as the one-color option panel; e.g. a 400 pixel container,
        ' a 60 pixel panel and a 4 pixel splitter give a distance of 336.
        SplitContainer1.SplitterDistance = SplitContainer1.Height - TableLayoutPanelOneColor.Height - SplitContainer1.SplitterWidth

        ' Only one option panel is docked and visible at a time; TwoColorsDivider swaps them the
        ' other way.
        TableLayoutPanelTwoColors.Dock = DockStyle.None
        TableLayoutPanelTwoColors.Visible = False
        TableLayoutPanelOneColor.Visible = True
        TableLayoutPanelOneColor.Dock = DockStyle.Fill
        CheckBoxTwist.Visible = True

        LabelSelectedColor.BackColor = c

        With PictureBox1
            F1Hval1 = c.R
            F1Hval3 = c.G
            F1Hval4 = c.B

            'ここの点の値だけを変更する
            Dim pointX As Single = 0.0!
            Dim pointY As Single = 0.0!

            ' GetBrightness is the HSL lightness from 0 to 1; it is kept only when THRU is set
            ' below.
            h = c.GetBrightness

            Dim rect0 As New Rectangle(0, 0, .Width, .Height)
            Dim rect2 As New Rectangle(0, 0, .Width, .Height)     'ガンマ補正用

            'ガンマ補正処理 Start
            Dim rectGamma As New Rectangle(rect0.X, rect0.Y, rect0.Height, rect0.Width)
            Dim BMP As New Bitmap(.Width, .Height)
            Dim BMP2 As New Bitmap(.Width, .Height)
            ' BMP3 and rectGamma swap width and height: a column's vertical blend is drawn down a
            ' bitmap whose height equals the PictureBox width, so it is sampled over as many
            ' pixels as the top strip is wide.
            Dim BMP3 As New Bitmap(.Height, .Width)
            Dim g As Graphics = Graphics.FromImage(BMP)
            Dim g2 As Graphics = Graphics.FromImage(BMP2)
            Dim g3 As Graphics = Graphics.FromImage(BMP3)
            ' Cleared to transparent; the gradient fills below then cover the whole of each
            ' bitmap.
            g.Clear(Color.Transparent)
            g2.Clear(Color.Transparent)
            g3.Clear(Color.Transparent)

            'Pathオブジェクトを作成
            Dim path As New Drawing2D.GraphicsPath()
            Dim path2 As New Drawing2D.GraphicsPath()     'ガンマ補正用
            Dim pathGamma As New Drawing2D.GraphicsPath()

            path.AddRectangle(rect0)
            path2.AddRectangle(rect2)     'ガンマ補正用
            pathGamma.AddRectangle(rectGamma)

            ' cb sets the colors of the top strip BMP, and cb2 those of the strip BMP2 that each
            ' column blends down toward.
            Dim cb As New Drawing2D.ColorBlend()
            Dim cb2 As New Drawing2D.ColorBlend() 'ガンマ補正用

            ' With THRU set, the position is the color's own lightness, written back so
            ' NumericUpDown2 shows it; e.g. pure red (255,0,0) has lightness 0.5 and gives 50.
            ' Otherwise the user's value is used, e.g. 30 gives h = 0.3.
            ' NumericUpDown2_ValueChanged redraws only while NumericH_Operation is set.
            If THRU Then
                NumericUpDown2.Value = h * 100
                NumericUpDown2.Refresh()
            Else
                h = CSng(NumericUpDown2.Value / 100)
            End If
            ' Keeps TrackBar2 on the same value; TrackBar2_ValueChanged ignores this change unless
            ' the user is scrolling the bar.
            TrackBar2.Value = NumericUpDown2.Value

            Dim color_tmp1 As Color
            Dim color_tmp2 As Color

            Dim color_tmpY1 As Color
            Dim color_tmpY2 As Color

            Dim color_ChangeH_D As Color
            Dim color_ChangeH_L As Color
            Dim color_Hokan_H_D As Color
            Dim color_Hokan_H_L As Color

            ' Untwisted: the top strip carries c and the bottom strip is plain black to white, so
            ' each column fades from its top color into the gray at the same horizontal position.
            If CheckBoxTwist.Checked = False Then

                If swMN = False Then
                    ' When h is exactly 0 or 1, c sits at an end of the strip, so a two-stop blend
                    ' is used instead of a three-stop blend whose middle stop would share a
                    ' position with an end stop. Otherwise c sits at h between the ends; e.g. h =
                    ' 0.25 in a 200 pixel box puts c at x = 50, and pointX = 50.
                    Select Case h
                        Case 0.0F
                            color_tmp1 = c
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 0.0F
                        Case 1.0F
                            color_tmp1 = Color.Black
                            color_tmp2 = c
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 1.0F
                        Case Else
                            color_tmp1 = Color.Black
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, c, color_tmp2}
                            cb.Positions = New Single() {0.0F, h, 1.0F}
                            pointX = .Width * h
                    End Select
                Else
                    ' 濃淡 mode replaces black and white by the darkest and lightest colors that
                    ' keep c's differences between channels, so the strip changes lightness while
                    ' keeping c's hue.
                    KeitouSyokuInt(c, color_ChangeH_D, color_ChangeH_L)
                    Select Case h
                        Case 0.0F
                            color_tmp1 = c
                            color_tmp2 = color_ChangeH_L
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 0.0F
                        Case 1.0F
                            color_tmp1 = color_ChangeH_D
                            color_tmp2 = c
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 1.0F
                        Case Else
                            color_tmp1 = color_ChangeH_D
                            color_tmp2 = color_ChangeH_L
                            cb.Colors = New Color() {color_tmp1, c, color_tmp2}
                            cb.Positions = New Single() {0.0F, h, 1.0F}
                            pointX = .Width * h
                    End Select
                End If

                color_tmpY1 = Color.Black
                color_tmpY2 = Color.White
                cb2.Colors = New Color() {color_tmpY1, color_tmpY2}
                cb2.Positions = New Single() {0.0F, 1.0F}
            Else
                If swMN = False Then
                    Select Case h
                        Case 0.0F
                            color_tmp1 = c
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 0.0F
                            color_tmpY1 = Color.Black
                            color_tmpY2 = Color.White
                            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}  'Yを変更
                            cb2.Positions = New Single() {0.0F, 1.0F}
                        ' At h = 1 the top strip is plain black to white and c moves to the right
                        ' end of the bottom strip, so the bottom-right cell approaches c.
                        Case 1.0F
                            color_tmp1 = Color.Black
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 1.0F
                            color_tmpY1 = Color.Black
                            color_tmpY2 = c
                            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}  'Yを変更
                            cb2.Positions = New Single() {0.0F, 1.0F}
                        Case Else
                            color_tmp1 = Color.Black
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, c, color_tmp2}
                            cb.Positions = New Single() {0.0F, h, 1.0F}
                            pointX = .Width * h
                            color_tmpY1 = Color.Black
                            color_tmpY2 = Color.White
                            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}  'Yを変更
                            cb2.Positions = New Single() {0.0F, 1.0F}
                    End Select
                Else
                    ' Twisted 濃淡: the dark tint starts the top strip, and the bottom strip runs
                    ' from black to the light tint.
                    KeitouSyokuInt(c, color_Hokan_H_D, color_Hokan_H_L)
                    Select Case h
                        Case 0.0F
                            color_tmp1 = c
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 0.0F
                            color_tmpY1 = Color.Black
                            color_tmpY2 = color_Hokan_H_L
                            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}  'Yを変更
                            cb2.Positions = New Single() {0.0F, 1.0F}
                        Case 1.0F
                            color_tmp1 = color_Hokan_H_D
                            color_tmp2 = c
                            cb.Colors = New Color() {color_tmp1, color_tmp2}
                            cb.Positions = New Single() {0.0F, 1.0F}
                            pointX = .Width * 1.0F
                            color_tmpY1 = Color.Black
                            color_tmpY2 = color_Hokan_H_L
                            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}  'Yを変更
                            cb2.Positions = New Single() {0.0F, 1.0F}
                        Case Else
                            color_tmp1 = color_Hokan_H_D
                            color_tmp2 = Color.White
                            cb.Colors = New Color() {color_tmp1, c, color_tmp2}
                            cb.Positions = New Single() {0.0F, h, 1.0F}
                            pointX = .Width * h
                            color_tmpY1 = Color.Black
                            color_tmpY2 = color_Hokan_H_L
                            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}  'Yを変更
                            cb2.Positions = New Single() {0.0F, 1.0F}
                    End Select
                End If
            End If

            ' The Black and White given here are replaced by InterpolationColors; gb paints BMP
            ' and gb2 paints BMP2, both horizontally across the full box.
            Dim gb As New Drawing2D.LinearGradientBrush(rect0, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
            Dim gb2 As New Drawing2D.LinearGradientBrush(rect2, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
            'ColorBlend オブジェクトをグラデーションにも設定します。
            gb.InterpolationColors = cb
            gb2.InterpolationColors = cb2
            ' GDI+ gamma correction changes how the blend is interpolated, so CheckBoxGammaH1
            ' alters both strips and therefore every sampled column color.
            If CheckBoxGammaH1.Checked = True Then
                gb.GammaCorrection = True
                gb2.GammaCorrection = True
            Else
                gb.GammaCorrection = False
                gb2.GammaCorrection = False
            End If

            ' BMP is the image that is shown; BMP2 is only sampled.
            g.FillRectangle(gb, rect0)
            g2.FillRectangle(gb2, rect2)    'gameでないもの（縦線部分の描画）


            Dim cbGamma As New Drawing2D.ColorBlend()
            ' Replaced for each column in the loop below; this first brush exists so the loop can
            ' dispose it before creating the next.
            Dim gbGamma As New Drawing2D.LinearGradientBrush(rectGamma, Color.Black, Color.White, Drawing2D.LinearGradientMode.Vertical)


            ' Marker triangle drawn in the bottom 11 pixel rows of the strip. It is drawn before
            ' sampling, but the samples are read at y = 1, so for a box taller than 12 pixels it
            ' never enters the grid colors.
            If Form1.settei(15) Then  'ドラッグ指示枠の表示
                Dim OKB As New SolidBrush(c)
                ' Rounded to a pixel and clamped to 0 through Width - 1 so GetPixel stays inside
                ' BMP; e.g. h = 1 in a 200 pixel box gives 200, which is clamped to 199.
                Dim OKPointX As Integer = pointX     'ビットマップに合わせて調整をする（実測値だとマーク位置はサンプルと合っている）
                If OKPointX >= .Width Then
                    OKPointX = .Width - 1
                End If
                If OKPointX < 0 Then OKPointX = 0
                ' The marker color is Form1.ColorReverser applied to the strip pixel under the
                ' marker.
                Dim Randamcolor As Color = BMP.GetPixel(OKPointX, 1)
                Randamcolor = Form1.ColorReverser(Randamcolor)
                OKB = New SolidBrush(Randamcolor)
                ' A triangle 10 pixels wide and 10 tall, with its tip on the bottom row at
                ' OKPointX, cut off at the left edge and at the box width.
                Dim wleft As Integer = OKPointX - 5
                Dim wright As Integer = OKPointX + 5
                If wleft < 0 Then
                    wleft = 0
                End If
                If wright > .Width Then
                    wright = .Width
                End If
                Dim mPoints As Point() = {New Point(wleft, .Height - 11), New Point(OKPointX, .Height - 1), New Point(wright, .Height - 11)}
                g.FillPolygon(OKB, mPoints)
                OKB.Dispose()
            End If

            ' The new bitmap stays in use by the PictureBox and is not disposed here; the next
            ' redraw disposes it when it becomes oldImage.
            Dim oldImage As Image = .Image
            .Image = BMP
            If oldImage IsNot Nothing Then oldImage.Dispose()

            'DataGridViewSC と TableLayoutPanel を同期
            DataGridViewSC.AllowUserToAddRows = False
            DataGridViewSC.AllowUserToResizeRows = False
            ' Columns are regenerated from the DataTable when the grid is rebound below, because
            ' the column count follows TrackBar1.
            DataGridViewSC.Columns.Clear()
            DataGridViewSC.ShowCellToolTips = False
            DataGridViewSC.MultiSelect = False

            Dim row As Integer
            ' Size of the square grid: row columns by row rows.
            row = TrackBar1.Value

            Dim RowSpare As Integer
            ' Row height is the space below the header, less a 5 pixel margin, divided by the row
            ' count and rounded down so all rows fit. E.g. 272 spare pixels and 7 rows:
            ' CInt(38.857) = 39, and 39 * 7 = 273 > 272, so the height becomes 38. It never goes
            ' below 1 pixel.
            RowSpare = DataGridViewSC.Height - DataGridViewSC.ColumnHeadersHeight - 5
            '1画面の行数より多いとバーが出てしまうので
            Dim Ratio As Integer
            Ratio = CInt(RowSpare / row)
            If (Ratio * row) > RowSpare Then
                Ratio -= 1
            End If
            If Ratio < 1 Then
                Ratio = 1
            End If
            DataGridViewSC.RowTemplate.Height = Ratio

            ' The table is rebuilt with columns named 1 to row.
            dt.Rows.Clear()
            dt.Columns.Clear()

            For i As Integer = 0 To row - 1
                dt.Columns.Add(New DataColumn((i + 1), GetType(String)))
            Next

            Dim str_ratio As String = ""

            'Color[,] 二次元配列の宣言(Hまづ次に横はV)
            Dim col2TwoDim(row)() As Color
            Dim col2TwoDim_D, col2TwoDim_L As Color

            Dim ratio_f As Single = 0.0F

            ' col2TwoDim is indexed (column)(step): entry i is the x sample and j the step down
            ' its vertical blend. It has row + 1 entries, of which only 0 to row - 1 are filled.
            For i As Integer = 0 To row - 1

                '２次元初期化(これを行わない場合、呼び出し中にスタックするNull参照がある)
                '行ごとしか初期化してくれないReDim col2TwoDim(row,row) D-cord
                ReDim Preserve col2TwoDim(i)(row)

                ' Samples are spread from 0 to 1 inclusive; e.g. row = 5 on a 200 pixel strip
                ' gives x = 0, 50, 100, 150 and 200, the last clamped to 199.
                ratio_f = CType(i / (row - 1), Single)       '選択レンジでの倍数を計算
                Dim ratioW As Integer = CType(BMP.Width * ratio_f, Single)     '１あたりのドット数で必要な座標数（表示域内を分割する位置）を出す

                If ratioW >= BMP.Width Then ratioW = BMP.Width - 1
                If ratioW < 0 Then ratioW = 0
                ' Top color from BMP and bottom color from BMP2, both at y = 1, above the marker
                ' rows.
                col2TwoDim_D = BMP.GetPixel(ratioW, 1)
                col2TwoDim_L = BMP2.GetPixel(ratioW, 1)
                str_ratio = str_ratio & " " & ratioW.ToString

                ' Cleared on each pass so nothing from the previous column's blend remains in
                ' BMP3.
                g3.Clear(Color.Transparent)

                cbGamma.Colors = New Color() {col2TwoDim_D, col2TwoDim_L}
                cbGamma.Positions = New Single() {0.0F, 1.0F}

                gbGamma.Dispose()
                gbGamma = New Drawing2D.LinearGradientBrush(rectGamma, col2TwoDim_D, col2TwoDim_L, Drawing2D.LinearGradientMode.Vertical)

                ' Vertical blend from this column's top sample to its bottom sample;
                ' CheckBoxGammaV1 sets gamma for this blend only, separately from the horizontal
                ' strips.
                gbGamma.InterpolationColors = cbGamma

                'ガンマ補正処理(横から選んだ色で)
                If CheckBoxGammaV1.Checked = True Then
                    gbGamma.GammaCorrection = True
                Else
                    gbGamma.GammaCorrection = False
                End If
                g3.FillRectangle(gbGamma, rectGamma)

                For j As Integer = 0 To row - 1

                    ratio_f = CType(j / (row - 1), Single)       '選択レンジでの倍数を計算
                    ' The steps down the blend use the same inclusive spacing over BMP3.Height,
                    ' which equals the PictureBox width.
                    Dim ratiol As Integer = CType(BMP3.Height * ratio_f, Single)     '１あたりのドット数で必要な座標数（表示域内を分割する位置）を出す

                    If ratiol >= BMP3.Height Then ratiol = BMP3.Height - 1
                    If ratiol < 0 Then ratiol = 0

                    ' The parameter c is reused here as scratch; the selected color was already
                    ' saved in svc0 and LabelSelectedColor.
                    c = BMP3.GetPixel(1, ratiol)     'ここも注意　逆です！！　Wの方で描かれたのをHを軸に座標を計算しているから
                    ' Rebuilt from R, G and B only, so every sampled color is fully opaque.
                    col2TwoDim(i)(j) = Color.FromArgb(c.R, c.G, c.B)
                Next
            Next

            ' グラデーション色を明確にするための処理
            If CheckBoxClarification.Checked Then
                ' Overwrites the four corner cells with the exact end colors, because sampling at
                ' pixel Width - 1 and at rounded positions gives colors close to, but not always
                ' equal to, those ends. Grid cell (row r, column k) is col2TwoDim(k)(r), so
                ' (0)(endp) is the bottom-left cell and (endp)(0) the top-right.
                Dim endp As Integer = row - 1
                col2TwoDim(0)(0) = color_tmp1
                col2TwoDim(0)(endp) = color_tmpY1
                col2TwoDim(endp)(0) = color_tmp2
                col2TwoDim(endp)(endp) = color_tmpY2
                ' In 明暗 mode with a position strictly between 0 and 100, the whole left column
                ' becomes color_tmp1 and the whole right column color_tmp2, which in both twist
                ' states are black and white.
                If swMN = False And 0 < CType(NumericUpDown2.Value, Single) And CType(NumericUpDown2.Value, Single) < 100 Then
                    For i2 As Integer = 0 To row - 1
                        col2TwoDim(0)(i2) = color_tmp1
                        col2TwoDim(endp)(i2) = color_tmp2
                    Next
                End If
            End If

            'DataGridViewSC にレコードを追加します。
            For i As Integer = 0 To row - 1
                ' Transposes while writing: table row i, column j gets col2TwoDim(j)(i), so each
                ' grid column shows one vertical blend from top to bottom.
                dr = dt.NewRow

                For j As Integer = 0 To row - 1

                    c = col2TwoDim(j)(i)
                    ' Each cell stores only the text #RRGGBB; IroMihon parses it back to color the
                    ' cell, so this exact seven-character format has to stay.
                    dr(j) = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)

                Next
                dt.Rows.Add(dr)
            Next

            ' A new DataView over the same table with no filter or sort; binding it generates one
            ' grid column per table column.
            dv = New DataView(ds.Tables("テーブル"), _
                                  "", "", DataViewRowState.CurrentRows)
            DataGridViewSC.DataSource = dv

            ' Header clicks must not reorder the rows, which are in gradient order.
            For Each col As DataGridViewColumn In DataGridViewSC.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' BMP is not disposed here because the PictureBox now shows it.
            BMP2.Dispose()
            BMP3.Dispose()

            path.Dispose()
            path2.Dispose()
            pathGamma.Dispose()

            gb.Dispose()
            gb2.Dispose()
            gbGamma.Dispose()

            g.Dispose()
            g2.Dispose()
            g3.Dispose()
        End With

        ' Cleared so the next redraw reads the position from NumericUpDown2 again unless a caller
        ' sets THRU first.
        THRU = False

    End Sub

#Region "混色時のグラデーション配色"

    ''' <summary>
    ''' Public entry for 混色 mode: labels it, stores both colors for ReCalculation and draws.
    ''' Label1's tooltip is emptied because clicking Label1 does nothing in this mode.
    ''' </summary>
    Public Sub TwoColorsDivider2(c1 As Color, c2 As Color)
        ToolTip1.SetToolTip(Label1, "")

        Label1.Text = "混色"

        svc1 = c1
        svc2 = c2

        TwoColorsDivider(c1, c2)

    End Sub

    ''' <summary>
    ''' Builds the grid the same way as OneColorDivider, but with no brightness position and no
    ''' marker. Untwisted, the top strip runs from c1 to c2 and the bottom strip from black to
    ''' white; twisted, the top runs from c1 to white and the bottom from black to c2. Each column
    ''' blends from its top-strip color down to its bottom-strip color.
    ''' </summary>
    Private Sub TwoColorsDivider(c1 As Color, c2 As Color)

        ' Label1 already holds 混色, set by TwoColorsDivider2 on the first call and unchanged when
        ' ReCalculation repeats the call.
        svsw = Label1.Text

        SplitContainer1.Panel2Collapsed = False
        ' Sized for the two-color panel, the counterpart of the one-color layout in
        ' OneColorDivider.
        SplitContainer1.SplitterDistance = SplitContainer1.Height - TableLayoutPanelTwoColors.Height - SplitContainer1.SplitterWidth

        TableLayoutPanelOneColor.Dock = DockStyle.None
        TableLayoutPanelOneColor.Visible = False
        TableLayoutPanelTwoColors.Visible = True
        TableLayoutPanelTwoColors.Dock = DockStyle.Fill
        LabelOriginalColorL.BackColor = c1
        LabelOriginalColorR.BackColor = c2
        ToolTip1.SetToolTip(LabelOriginalColorL, "<< String Color >>" & vbCrLf & ToolTipTextEditer(c1))
        ToolTip1.SetToolTip(LabelOriginalColorR, "<< Base Color >>" & vbCrLf & ToolTipTextEditer(c2))
        CheckBoxTwist.Visible = True

        Dim F1Hval1 As Single, F1Hval3 As Single, F1Hval4 As Single
        Dim F2Hval1 As Single, F2Hval3 As Single, F2Hval4 As Single
        Dim c As Color
        With PictureBox1

            F1Hval1 = c1.R
            F1Hval3 = c1.G
            F1Hval4 = c1.B

            F2Hval1 = c2.R
            F2Hval3 = c2.G
            F2Hval4 = c2.B

            'ここの点の値だけを変更する
            Dim pointX As Single = 0.0!
            Dim pointY As Single = 0.0!

            Dim rect0 As New Rectangle(0, 0, .Width, .Height)
            Dim rect2 As New Rectangle(0, 0, .Width, .Height)     'ガンマ補正用
            ' A square as wide as the PictureBox. Drawn into BMP3, which is as wide as the box is
            ' tall and as tall as the box is wide, it covers the full height that the loop
            ' samples.
            Dim rect1 As New Rectangle(rect0.X, rect0.Y, rect0.Width, rect0.Width)

            Dim BMP As New Bitmap(.Width, .Height)
            Dim BMP2 As New Bitmap(.Width, .Height)
            Dim BMP3 As New Bitmap(.Height, .Width)
            Dim g As Graphics = Graphics.FromImage(BMP)
            Dim g2 As Graphics = Graphics.FromImage(BMP2)
            Dim g3 As Graphics = Graphics.FromImage(BMP3)
            g.Clear(Color.Transparent)
            g2.Clear(Color.Transparent)
            g3.Clear(Color.Transparent)

            'Pathオブジェクトを作成
            Dim path As New Drawing2D.GraphicsPath()
            Dim path2 As New Drawing2D.GraphicsPath()
            Dim path3 As New Drawing2D.GraphicsPath()
            path.AddRectangle(rect0)
            path2.AddRectangle(rect2)
            path3.AddRectangle(rect1)

            Dim cb As New Drawing2D.ColorBlend()
            Dim cb2 As New Drawing2D.ColorBlend()

            Dim color_tmp1 As Color
            Dim color_tmp2 As Color
            Dim color_tmpY1 As Color
            Dim color_tmpY2 As Color

            ' These four end colors also supply CheckBoxClarification's corner cells.
            If CheckBoxTwist.Checked = False Then
                color_tmp1 = c1
                color_tmp2 = c2
                color_tmpY1 = Color.Black
                color_tmpY2 = Color.White
            Else
                color_tmp1 = c1
                color_tmp2 = Color.White
                color_tmpY1 = Color.Black
                color_tmpY2 = c2
            End If

            cb.Colors = New Color() {color_tmp1, color_tmp2}
            cb.Positions = New Single() {0.0F, 1.0F}
            cb2.Colors = New Color() {color_tmpY1, color_tmpY2}
            cb2.Positions = New Single() {0.0F, 1.0F}

            Dim gb As New Drawing2D.LinearGradientBrush(rect0, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
            Dim gb2 As New Drawing2D.LinearGradientBrush(rect2, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
            'ColorBlend オブジェクトをグラデーションにも設定します。
            gb.InterpolationColors = cb
            gb2.InterpolationColors = cb2
            ' Gamma settings work as in OneColorDivider: CheckBoxGammaH1 for both strips here and
            ' CheckBoxGammaV1 for each column's blend below.
            If CheckBoxGammaH1.Checked = True Then
                gb.GammaCorrection = True
                gb2.GammaCorrection = True
            Else
                gb.GammaCorrection = False
                gb2.GammaCorrection = False
            End If

            g.FillRectangle(gb, rect0)
            g2.FillRectangle(gb2, rect2)

            Dim cb3 As New Drawing2D.ColorBlend()
            ' Disposed and replaced at the start of each column's pass.
            Dim gb3 As New Drawing2D.LinearGradientBrush(rect1, Color.Black, Color.White, Drawing2D.LinearGradientMode.Vertical)

            Dim oldImage As Image = .Image
            .Image = BMP
            If oldImage IsNot Nothing Then oldImage.Dispose()

            'DataGridViewSC と TableLayoutPanel を同期
            DataGridViewSC.AllowUserToAddRows = False
            DataGridViewSC.AllowUserToResizeRows = False
            DataGridViewSC.Columns.Clear()
            DataGridViewSC.ShowCellToolTips = False
            DataGridViewSC.MultiSelect = False

            Dim row As Integer
            ' Grid dimension; the row height below follows the same rule as in OneColorDivider.
            row = TrackBar1.Value

            Dim RowSpare As Integer
            RowSpare = DataGridViewSC.Height - DataGridViewSC.ColumnHeadersHeight - 5
            '1画面の行数より多いとバーが出てしまうので
            Dim Ratio As Integer
            Ratio = CInt(RowSpare / row)
            If (Ratio * row) > RowSpare Then
                Ratio -= 1
            End If
            If Ratio < 1 Then
                Ratio = 1
            End If
            DataGridViewSC.RowTemplate.Height = Ratio

            dt.Rows.Clear()
            dt.Columns.Clear()

            For i As Integer = 0 To row - 1
                dt.Columns.Add(New DataColumn((i + 1), GetType(String)))
            Next

            Dim str_ratio As String = ""

            'Color[,] 二次元配列の宣言(Hまづ次に横はV)
            Dim col2TwoDim(row)() As Color

            Dim ratio_f As Single = 0.0F

            For i As Integer = 0 To row - 1

                '２次元初期化(これを行わない場合、呼び出し中にスタックするNull参照がある)
                '行ごとしか初期化してくれないReDim col2TwoDim(row,row) D-cord
                ReDim Preserve col2TwoDim(i)(row)

                ratio_f = CType(i / (row - 1), Single)       '選択レンジでの倍数を計算
                Dim ratioW As Integer = CType(BMP.Width * ratio_f, Single)     '１あたりのドット数で必要な座標数（表示域内を分割する位置）を出す

                If ratioW >= BMP.Width Then ratioW = BMP.Width - 1
                If ratioW < 0 Then ratioW = 0
                ' c1 and c2 are reused here for the sampled top and bottom colors; the original
                ' colors are already in svc1, svc2 and the two swatch labels.
                c1 = BMP.GetPixel(ratioW, 1)
                c2 = BMP2.GetPixel(ratioW, 1)
                str_ratio = str_ratio & " " & ratioW.ToString

                g3.Clear(Color.Transparent)

                cb3.Colors = New Color() {c1, c2}
                cb3.Positions = New Single() {0.0F, 1.0F}

                gb3.Dispose()
                gb3 = New Drawing2D.LinearGradientBrush(rect1, c1, c2, Drawing2D.LinearGradientMode.Vertical)

                gb3.InterpolationColors = cb3

                'ガンマ補正処理(横から選んだ色で)
                If CheckBoxGammaV1.Checked = True Then
                    gb3.GammaCorrection = True
                Else
                    gb3.GammaCorrection = False
                End If
                g3.FillRectangle(gb3, rect1)

                For j As Integer = 0 To row - 1

                    ratio_f = CType(j / (row - 1), Single)       '選択レンジでの倍数を計算
                    Dim ratiol As Integer = CType(BMP3.Height * ratio_f, Single)     '１あたりのドット数で必要な座標数（表示域内を分割する位置）を出す

                    If ratiol >= BMP3.Height Then ratiol = BMP3.Height - 1
                    If ratiol < 0 Then ratiol = 0

                    c = BMP3.GetPixel(1, ratiol)       'ここも注意　逆です！！　Wの方で描かれたのをHを軸に座標を計算しているから
                    col2TwoDim(i)(j) = Color.FromArgb(c.R, c.G, c.B)
                Next
            Next


            ' グラデーション色を明確にするための処理
            If CheckBoxClarification.Checked Then
                ' Corners only; unlike OneColorDivider, no whole column is overridden in this
                ' mode.
                Dim endp As Integer = row - 1
                col2TwoDim(0)(0) = color_tmp1
                col2TwoDim(0)(endp) = color_tmpY1
                col2TwoDim(endp)(0) = color_tmp2
                col2TwoDim(endp)(endp) = color_tmpY2
            End If


            'グラデーションの軸となる横一列のカラーを表示
            For i As Integer = 0 To row - 1
                ' Same transposition as OneColorDivider: table cell (i, j) comes from
                ' col2TwoDim(j)(i).
                dr = dt.NewRow

                For j As Integer = 0 To row - 1

                    c = col2TwoDim(j)(i)
                    dr(j) = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
                Next
                dt.Rows.Add(dr)
            Next

            dv = New DataView(ds.Tables("テーブル"), _
                                  "", "", DataViewRowState.CurrentRows)
            DataGridViewSC.DataSource = dv


            For Each col As DataGridViewColumn In DataGridViewSC.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next


            BMP2.Dispose()
            BMP3.Dispose()
            path.Dispose()
            path2.Dispose()
            path3.Dispose()
            gb.Dispose()
            gb2.Dispose()
            gb3.Dispose()
            g.Dispose()
            g2.Dispose()
            g3.Dispose()
        End With

        ' Cleared although this mode never reads THRU, so a later switch to a one-color mode
        ' starts from NumericUpDown2.
        THRU = False

    End Sub


    ''' <summary>
    ''' Two-color layout that fills a square bitmap with a PathGradientBrush instead of stacking two
    ''' linear strips: the rectangle's corners take the surround colors and the center takes the
    ''' channel average of c1 and c2. Grid cells are sampled straight from that square, with row i
    ''' at height i/(row-1) and column j at width j/(row-1), and no transposition.
    ''' </summary>
    Private Sub TwoColorsDivider_OLDer(c1 As Color, c2 As Color)

        svsw = Label1.Text

        SplitContainer1.Panel2Collapsed = False
        SplitContainer1.SplitterDistance = SplitContainer1.Height - TableLayoutPanelTwoColors.Height - SplitContainer1.SplitterWidth

        TableLayoutPanelOneColor.Dock = DockStyle.None
        TableLayoutPanelOneColor.Visible = False
        TableLayoutPanelTwoColors.Visible = True
        TableLayoutPanelTwoColors.Dock = DockStyle.Fill
        LabelOriginalColorL.BackColor = c1
        LabelOriginalColorR.BackColor = c2
        CheckBoxTwist.Visible = True

        Dim F1Hval1 As Single, F1Hval3 As Single, F1Hval4 As Single
        Dim F2Hval1 As Single, F2Hval3 As Single, F2Hval4 As Single
        With PictureBox1

            F1Hval1 = c1.R
            F1Hval3 = c1.G
            F1Hval4 = c1.B

            F2Hval1 = c2.R
            F2Hval3 = c2.G
            F2Hval4 = c2.B


            ' Per-channel average; the Double results are rounded by the implicit conversion, e.g.
            ' red (255,0,0) and blue (0,0,255) give (128,0,128).
            Dim c As Color = Color.FromArgb(255, (F1Hval1 + F2Hval1) / 2, (F1Hval3 + F2Hval3) / 2, (F1Hval4 + F2Hval4) / 2)


            'ここの点の値だけを変更する
            Dim pointX As Single = 0.0!
            Dim pointY As Single = 0.0!

            Dim rect0 As New Rectangle(0, 0, .Width, .Height)
            Dim rect1 As New Rectangle(rect0.X, rect0.Y, rect0.Width, rect0.Width)

            Dim BMP As New Bitmap(.Width, .Height)
            Dim BMP2 As New Bitmap(.Width, .Width)
            Dim g As Graphics = Graphics.FromImage(BMP)
            Dim g2 As Graphics = Graphics.FromImage(BMP2)
            g.Clear(Color.Transparent)
            g2.Clear(Color.Transparent)

            'Pathオブジェクトを作成
            Dim path As New Drawing2D.GraphicsPath()
            Dim path2 As New Drawing2D.GraphicsPath()
            path.AddRectangle(rect0)
            path2.AddRectangle(rect1)

            Dim cb As New Drawing2D.ColorBlend()


            cb.Colors = New Color() {c1, c, c2}
            cb.Positions = New Single() {0.0F, 0.5F, 1.0F}


            Dim gb As New Drawing2D.LinearGradientBrush(rect0, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
            Dim gb2 As New Drawing2D.PathGradientBrush(path2)
            'ColorBlend オブジェクトをグラデーションにも設定します。
            gb.InterpolationColors = cb

            ' Surround colors follow the rectangle path's corner order: top-left, top-right,
            ' bottom-right, bottom-left. Twisted puts white at the top-right and c2 at the
            ' bottom-right; untwisted puts c2 at the top-right and white at the bottom-right, with
            ' black at the bottom-left either way.
            gb2.SurroundColors = New Color() {c1, Color.White, c2, Color.Black}
            If CheckBoxTwist.CheckState = CheckState.Unchecked Then
                gb2.SurroundColors = New Color() {c1, c2, Color.White, Color.Black}
            End If

            gb2.CenterColor = c
            ' Center of the square, which is as wide as the PictureBox.
            gb2.CenterPoint = (New Point(CType(rect1.Width / 2, Integer), CType(rect1.Height / 2, Integer)))

            g.FillRectangle(gb, rect0)
            g2.FillRectangle(gb2, rect1)

            Dim oldImage As Image = .Image
            .Image = BMP
            If oldImage IsNot Nothing Then oldImage.Dispose()

            'DataGridViewSC と TableLayoutPanel を同期
            DataGridViewSC.AllowUserToAddRows = False
            DataGridViewSC.AllowUserToResizeRows = False
            DataGridViewSC.Columns.Clear()
            DataGridViewSC.ShowCellToolTips = False
            DataGridViewSC.MultiSelect = False

            Dim row As Integer
            row = TrackBar1.Value

            Dim RowSpare As Integer
            RowSpare = DataGridViewSC.Height - DataGridViewSC.ColumnHeadersHeight - 5
            '1画面の行数より多いとバーが出てしまうので
            Dim Ratio As Integer
            Ratio = CInt(RowSpare / row)
            If (Ratio * row) > RowSpare Then
                Ratio -= 1
            End If
            If Ratio < 1 Then
                Ratio = 1
            End If
            DataGridViewSC.RowTemplate.Height = Ratio

            dt.Rows.Clear()
            dt.Columns.Clear()

            For i As Integer = 0 To row - 1
                dt.Columns.Add(New DataColumn((i + 1), GetType(String)))
            Next

            Dim str_ratio As String = ""

            'Color[,] 二次元配列の宣言(Hまづ次に横はV)
            Dim col2TwoDim(row)() As Color

            Dim Gasyou As Color = Color.Black

            For i As Integer = 0 To row - 1

                '２次元初期化(これを行わない場合、呼び出し中にスタックするNull参照がある)
                '行ごとしか初期化してくれないReDim col2TwoDim(row,row) D-cord
                ReDim Preserve col2TwoDim(i)(row)

                'DataGridViewSC にレコードを追加します。
                dr = dt.NewRow

                ' Height position for grid row i, spread from 0 to the bitmap height inclusive and
                ' clamped to the last pixel.
                Dim ratio_f As Single = CType((BMP2.Height * i) / (row - 1), Single)       '選択レンジでの倍数を計算
                Dim ratioH As Integer = CType(ratio_f, Integer)     '１あたりのドット数で必要な座標数（表示域内を分割する位置）を出す

                If ratioH >= BMP2.Height Then
                    ratioH = BMP2.Height - 1
                End If

                If ratioH < 0 Then ratioH = 0

                For j As Integer = 0 To row - 1
                    ' Width position for column j with the same spacing; BMP2 is square, so .Width
                    ' also bounds its x coordinate.
                    Dim ratioL_f As Single = CType((.Width * j) / (row - 1), Single)       '選択レンジでの倍数を計算
                    Dim ratioL As Integer = CType(ratioL_f, Integer)     '１あたりのドット数で必要な座標数（表示域内を分割する位置）を出す

                    If ratioL >= .Width Then
                        ratioL = .Width - 1
                    End If
                    If ratioL < 0 Then ratioL = 0
                    Gasyou = BMP2.GetPixel(ratioL, ratioH)

                    If i = 15 Then str_ratio = str_ratio & " " & ratioL.ToString

                    ' The table row is filled in the same pass, so table cell (i, j) is the pixel
                    ' at column j's x and row i's y.
                    col2TwoDim(i)(j) = Color.FromArgb(Gasyou.R, Gasyou.G, Gasyou.B)

                    'DataGridViewSC にレコードを追加します。

                    dr(j) = String.Format("#{0:X2}{1:X2}{2:X2}", Gasyou.R, Gasyou.G, Gasyou.B)

                Next
                dt.Rows.Add(dr)
            Next

            dv = New DataView(ds.Tables("テーブル"), _
                                  "", "", DataViewRowState.CurrentRows)
            DataGridViewSC.DataSource = dv


            For Each col As DataGridViewColumn In DataGridViewSC.Columns
                col.SortMode = DataGridViewColumnSortMode.NotSortable
            Next


            BMP2.Dispose()
            path.Dispose()
            path2.Dispose()
            gb.Dispose()
            gb2.Dispose()
            g.Dispose()
            g2.Dispose()
        End With

        THRU = False

    End Sub

#End Region

    ''' <summary>
    ''' Returns in c1 the darkest and in c2 the lightest color that keep c's differences between
    ''' channels: c1 subtracts the smallest channel from every channel, and c2 then adds enough to
    ''' lift the largest channel to 255. E.g. c = (200,100,50): min 50, max 200, c1 = (150,50,0), c2
    ''' = 255 - 150 + (150,50,0) = (255,155,105). Both stay within 0 to 255 for any input, and a
    ''' gray gives black and white.
    ''' </summary>
    Private Sub KeitouSyokuInt(c As Color, ByRef c1 As Color, ByRef c2 As Color)
        Dim R0, G0, B0 As Integer
        Dim Min As Integer
        Dim CI0, CI1, CI2, CI3 As Integer

        CI0 = c.R
        CI1 = c.G
        CI2 = c.B

        R0 = 0
        G0 = 0
        B0 = 0
        CI3 = 0
        If CI0 > CI3 Then CI3 = CI0
        If CI1 > CI3 Then CI3 = CI1
        If CI2 > CI3 Then CI3 = CI2
        Min = 255
        If CI0 < Min Then Min = CI0
        If CI1 < Min Then Min = CI1
        If CI2 < Min Then Min = CI2

        R0 = CI0 - Min
        G0 = CI1 - Min
        B0 = CI2 - Min       '輝度値0の時

        c1 = Color.FromArgb(R0, G0, B0)

        R0 = 255 - (CI3 - Min) + (CI0 - Min)
        G0 = 255 - (CI3 - Min) + (CI1 - Min)
        B0 = 255 - (CI3 - Min) + (CI2 - Min)        '輝度値255の時

        c2 = Color.FromArgb(R0, G0, B0)

    End Sub

#End Region

#Region "DataGridViewの内容の色見本表示"

    ''' <summary>
    ''' Each row's pre-paint recolors every displayed row, so cell colors follow the cell text after
    ''' each rebind.
    ''' </summary>
    Private Sub DataGridViewSC_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles DataGridViewSC.RowPrePaint
        IroMihon()
    End Sub

    ''' <summary>
    ''' Parses each visible cell's #RRGGBB text and sets its fore, back and both selection colors to
    ''' that color, which hides the text and keeps a selected cell showing its own color. E.g.
    ''' #C86432 gives (200, 100, 50). Starts at the first displayed row and stops at the first row
    ''' that is not displayed. Every cell must hold a seven-character # string, as the divider
    ''' methods write.
    ''' </summary>
    Sub IroMihon()
        Dim tasaci, iro, gosei As Integer
        Dim rgb_Spare As String
        Dim col_tmp As Color = Color.Black
        Dim Fyouj As Integer = DataGridViewSC.FirstDisplayedScrollingRowIndex

        For i As Integer = Fyouj To DataGridViewSC.RowCount - 1

            If DataGridViewSC.Rows(i).Displayed = False Then
                Exit For
            End If

            For j As Integer = 0 To DataGridViewSC.ColumnCount - 1

                rgb_Spare = DataGridViewSC.Item(j, i).Value
                ' CInt of an &H-prefixed string reads the two characters as a hexadecimal byte.
                iro = CInt("&H" & rgb_Spare.Substring(1, 2))
                gosei = CInt("&H" & rgb_Spare.Substring(3, 2))
                tasaci = CInt("&H" & rgb_Spare.Substring(5, 2))

                col_tmp = Color.FromArgb(iro, gosei, tasaci)

                DataGridViewSC.Item(j, i).Style.ForeColor = col_tmp
                DataGridViewSC.Item(j, i).Style.BackColor = col_tmp
                DataGridViewSC.Item(j, i).Style.SelectionForeColor = col_tmp
                DataGridViewSC.Item(j, i).Style.SelectionBackColor = col_tmp

            Next
        Next

    End Sub

#End Region

#Region "DataGridViewSC"

    ''' <summary>
    ''' A left click on a cell sends its color to Form1; a right click only makes the cell current
    ''' and leaves the rest to the context menu.
    ''' </summary>
    Private Sub DataGridViewSC_CellMouseDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
        Handles DataGridViewSC.CellMouseDown

        Dim dGV As DataGridView = CType(sender, DataGridView)

        ' Header clicks have a negative index and are ignored.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            dGV.CurrentCell = dGV(e.ColumnIndex, e.RowIndex)

            If e.Button = Windows.Forms.MouseButtons.Right Then
                Exit Sub
            End If

            If dGV(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
            If IsDBNull(dGV(e.ColumnIndex, e.RowIndex).Value) Then Exit Sub

            ' Form1.Picking is False for a click here and True while hovering, as set in
            ' CellMouseEnter.
            Form1.Picking = False

            Dim copyText As String = dGV(1, e.RowIndex).Value
            If dGV.ColumnCount <= 2 OrElse dGV(2, e.RowIndex).Value Is Nothing Then
            Else
                copyText = copyText & "　" & dGV(2, e.RowIndex).Value
            End If
            ' The color is read from the cell style that IroMihon set, not parsed from the text
            ' again.
            Dim bw As Color = dGV(e.ColumnIndex, e.RowIndex).Style.BackColor

            Form1.PickingColorChange(bw)                'メイン画面の選択色変更
            ' With CheckBoxFeedBack1 checked the color also goes to Form1.PickingColorFixing;
            ' CheckBoxFeedBack2 mirrors this box.
            If CheckBoxFeedBack1.Checked Then
                Form1.PickingColorFixing(bw)
            End If
            'クリック時にクリップボードにコピー
            Form1.CopyProc()

        End If
    End Sub

    ''' <summary>
    ''' Hovering over a cell previews its color in Form1 and rebuilds tooltiptext, so the context
    ''' menu copy items act on the last cell entered.
    ''' </summary>
    Private Sub DataGridViewSC_CellMouseEnter(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles DataGridViewSC.CellMouseEnter

        Dim dGV As DataGridView = CType(sender, DataGridView)

        'ヘッダの上にマウスカーソルがある時は何もしない
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
            Exit Sub
        End If

        Form1.Picking = True

        Dim bw As Color = dGV(e.ColumnIndex, e.RowIndex).Style.BackColor
        Form1.PickingColorChange(bw)
        'マウスカーソルがある位置のセルの座標とコードを知りたい
        tooltiptext = "[ " & (e.RowIndex + 1) & "-" & (e.ColumnIndex + 1) & " ] of " & dGV.Rows.Count.ToString & "x" & dGV.Columns.Count.ToString & vbCrLf & ToolTipTextEditer(bw)

        ' tooltiptext begins e.g. "[ 3-5 ] of 16x16" for the third row and fifth column of a 16 by
        ' 16 grid. It is always stored; Form1.CheckBoxHint only decides whether it is shown as a
        ' tooltip.
        If Form1.CheckBoxHint.Checked Then
            ToolTip1.SetToolTip(dGV, tooltiptext)
        Else
            ToolTip1.SetToolTip(dGV, "")
        End If
    End Sub

    ''' <summary>
    ''' Set on each right mouse-button press in the grid: True when the press falls within the
    ''' header and the displayed rows. ContextMenuStrip1_Opening reads it.
    ''' </summary>
    Dim DGVrowsOut As Boolean = False
    Private Sub DataGridViewSC_MouseDown(sender As Object, e As MouseEventArgs) Handles  _
            DataGridViewSC.MouseDown

        Dim dgv As DataGridView = CType(sender, DataGridView)

        'クリック位置の座標
        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' The rows' rectangle spans the full display width and is as tall as the displayed
            ' rows plus the column header, so a right click in empty space below the last row
            ' leaves DGVrowsOut False.
            Dim pos As New Point(e.X, e.Y)
            '行の表示領域（右方向には続いているものとみなす）
            Dim rowsRect As New Rectangle(dgv.DisplayRectangle.X, _
                                          dgv.DisplayRectangle.Y, _
                                          dgv.DisplayRectangle.Width, _
                                          dgv.Rows.GetRowsHeight( _
                                              DataGridViewElementStates.Displayed) + _
                                          dgv.ColumnHeadersHeight)

            '行の表示領域にマウスポインタが存在するか調べる
            If rowsRect.Contains(pos) Then
                DGVrowsOut = True
            Else
                DGVrowsOut = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Entering the grid clears any leftover tooltip, then brings this form forward and focuses the
    ''' grid.
    ''' </summary>
    Private Sub DataGridViewSC_MouseEnter(sender As Object, e As EventArgs) Handles  _
            DataGridViewSC.MouseEnter

        Dim DGV As DataGridView = CType(sender, DataGridView)
        ToolTip1.SetToolTip(DGV, "")

        Activate()
        DataGridViewSC.Select()

    End Sub

    ''' <summary>
    ''' Counterpart of the Form1.PickingColorChange call made in CellMouseEnter.
    ''' </summary>
    Private Sub DataGridViewSC_MouseLeave(sender As Object, e As EventArgs) Handles  _
            DataGridViewSC.MouseLeave

        Form1.PickingColorReset()

    End Sub

    ''' <summary>
    ''' Builds the six-line color description used for tooltips and tooltiptext: "R, G, B", #RRGGBB,
    ''' the Name of the color parsed back from the hex text, then HSV, HSL and HSI lines from
    ''' HsvColor, HslColor and HsiColor. Hue is printed with two decimals and the other two
    ''' components with the percent format, which multiplies by 100. Lines are joined with vbCrLf,
    ''' which the copy routines split on vbCr.
    ''' </summary>
    Private Function ToolTipTextEditer(c As Color) As String
        Dim cTextMemo As String
        Dim r, g, b As Single
        Dim str_hsv, str_hsl, str_hsi As String
        r = c.R

        g = c.G
        b = c.B

        Dim cHex As String = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
        Dim cFind As Color = ColorTranslator.FromHtml(cHex.Replace("#", "0x"))

        str_hsv = "HSV: " & HsvColor.FromRgb(c).H.ToString("F2") &
                " | " & HsvColor.FromRgb(c).S.ToString("P2") &
                " | " & HsvColor.FromRgb(c).V.ToString("p2")

        str_hsl = "HSL: " & HslColor.FromRgb(c).H.ToString("F2") &
                " | " & HslColor.FromRgb(c).S.ToString("P2") &
                " | " & HslColor.FromRgb(c).L.ToString("p2")

        str_hsi = "HSI: " & HsiColor.FromRgb(c).H.ToString("F2") &
                " | " & HsiColor.FromRgb(c).S.ToString("P2") &
                " | " & HsiColor.FromRgb(c).I.ToString("p2")

        cTextMemo = c.R.ToString & ", " & c.G.ToString & ", " & c.B.ToString & vbCrLf & cHex & vbCrLf & cFind.Name _
                  & vbCrLf & str_hsv & vbCrLf & str_hsl & vbCrLf & str_hsi
        Return cTextMemo

    End Function

    ''' <summary>
    ''' Row header cells only: paints the default header, then draws the 1-based row number
    ''' right-aligned and vertically centered inside the cell shrunk by 2 pixels on each side.
    ''' Handled stops the grid from painting over it.
    ''' </summary>
    Private Sub DataGridViewSC_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs) Handles DataGridViewSC.CellPainting
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            Dim bounds As Rectangle = e.CellBounds
            bounds.Inflate(-2, -2)

            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, e.CellStyle.Font, bounds, _
                e.CellStyle.ForeColor, _
                TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
            e.Handled = True
        End If
    End Sub

#End Region

#Region "数値入力"

    ''' <summary>
    ''' Ignored until Load finishes. Moves TrackBar1, whose value is the grid size the dividers
    ''' read, and redraws with the position kept in NumericUpDown2.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        If Initialized = False Then Exit Sub

        TrackBar1.Value = NumericUpDown1.Value
        NumericUpDown1.Refresh()
        THRU = False
        ReCalculation()

    End Sub

    ''' <summary>
    ''' Dragging TrackBar1 sets NumericUpDown1, whose ValueChanged handler then redraws.
    ''' </summary>
    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        NumericUpDown1.Value = TrackBar1.Value

    End Sub

    ''' <summary>
    ''' Resets the position to the middle, h = 0.5.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        THRU = False
        NumericUpDown2.Value = 50
        NumericUpDown2.Refresh()
        ReCalculation()
    End Sub
    ''' <summary>
    ''' Uses the swatch color's own lightness, e.g. 0.4 gives 40; with THRU set, OneColorDivider
    ''' recomputes it from svc0 and writes it again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        THRU = True
        Dim bw As Single = LabelSelectedColor.BackColor.GetBrightness
        NumericUpDown2.Value = bw * 100
        NumericUpDown2.Refresh()
        ReCalculation()
    End Sub
    ''' <summary>
    ''' Raising NumericH_Operation makes the assignment below also redraw through
    ''' NumericUpDown2_ValueChanged; the position is the one colorAverage computes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        NumericH_Operation = True
        Dim rlt As Single = colorAverage()
        '＊＊＊残りの作業はここではなく、変更処理の方にある＊＊＊
        NumericUpDown2.Value = rlt * 100
        NumericUpDown2.Refresh()
        ReCalculation()
        NumericH_Operation = False
    End Sub

    ''' <summary>
    ''' Position from 0 to 1 at which the selected color lies on the straight line between
    ''' KeitouSyokuInt's dark and light tints. For each channel the tint at t = 0 is channel - min
    ''' and at t = 1 it is that plus 255 - (max - min), so each ratio reduces to min / (255 - max +
    ''' min). E.g. (200,100,50) gives 50 / 105, about 0.476. At that t the linear 濃淡 blend passes
    ''' through the color itself.
    ''' </summary>
    Private Function colorAverage() As Single
        Dim rlt As Single
        Dim rlt2 As Single
        Dim rlt3 As Single
        Dim t As Single '%(0～1)
        Dim c As Color = LabelSelectedColor.BackColor


        ' When the largest channel is 255 and the smallest 0, the denominator 255 - max + min is
        ' 0, so the middle value 0.5 is returned instead.
        If MaxMinimum(c) = True Then Return 0.5
        Dim col1 As Single = c.R
        Dim col2 As Single = c.G
        Dim col3 As Single = c.B
        t = 0
        Dim C1d0 As Single = 0
        Dim C2d0 As Single = 0
        Dim C3d0 As Single = 0
        Dim C1d255 As Single = 0
        Dim C2d255 As Single = 0
        Dim C3d255 As Single = 0

        Dim Cmax As Single = 0
        If col1 > Cmax Then Cmax = col1
        If col2 > Cmax Then Cmax = col2
        If col3 > Cmax Then Cmax = col3

        Dim Cmin As Single = 255
        If col1 < Cmin Then Cmin = col1
        If col2 < Cmin Then Cmin = col2
        If col3 < Cmin Then Cmin = col3

        'ハイライト部
        t = 0
        C1d0 = t * (255 - (Cmax - Cmin)) + (col1 - Cmin)
        C2d0 = t * (255 - (Cmax - Cmin)) + (col2 - Cmin)
        C3d0 = t * (255 - (Cmax - Cmin)) + (col3 - Cmin)

        '暗なる部分
        t = 1
        C1d255 = t * (255 - (Cmax - Cmin)) + (col1 - Cmin)
        C2d255 = t * (255 - (Cmax - Cmin)) + (col2 - Cmin)
        C3d255 = t * (255 - (Cmax - Cmin)) + (col3 - Cmin)
        ' The three ratios are equal, so their average equals each of them.
        rlt = (col1 - C1d0) / (C1d255 - C1d0)

        rlt2 = (col2 - C2d0) / (C2d255 - C2d0)
        rlt3 = (col3 - C3d0) / (C3d255 - C3d0)
        Return (rlt + rlt2 + rlt3) / 3

    End Function

    ''' <summary>
    ''' True only when the color has both a channel at 255 and a channel at 0, such as (255, 128,
    ''' 0); cl0 ends as the largest channel and cl255 as the smallest.
    ''' </summary>
    Private Function MaxMinimum(c As Color) As Boolean
        '2012.4.26
        Dim cl0, cl255 As Single
        Dim cl1, cl2, cl3 As Single

        cl1 = c.R
        cl2 = c.G
        cl3 = c.B
        cl0 = 0
        If cl1 > cl0 Then cl0 = cl1
        If cl2 > cl0 Then cl0 = cl2
        If cl3 > cl0 Then cl0 = cl3
        cl255 = 255
        If cl1 < cl255 Then cl255 = cl1
        If cl2 < cl255 Then cl255 = cl2
        If cl3 < cl255 Then cl255 = cl3
        If cl0 = 255 And cl255 = 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True while NumericUpDown2 is held with the mouse button or a key, or between two clicks on
    ''' PictureBox1. NumericUpDown2_ValueChanged and PictureBox1_MouseMove redraw only while it is
    ''' set, so values assigned in code do not start a redraw on their own.
    ''' </summary>
    Private NumericH_Operation As Boolean = False

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        If NumericH_Operation = True Then
            TrackBar2.Value = NumericUpDown2.Value
            NumericUpDown2.Refresh()
            ReCalculation()
        End If
    End Sub

    Private Sub NumericUpDown2_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown2.MouseDown
        NumericH_Operation = True
    End Sub

    Private Sub NumericUpDown2_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown2.MouseUp
        NumericH_Operation = False
    End Sub

    ''' <summary>
    ''' Wheel changes arrive without a mouse press, so they redraw directly instead of depending on
    ''' NumericH_Operation.
    ''' </summary>
    Private Sub NumericUpDown2_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown2.MouseWheel
        TrackBar2.Value = NumericUpDown2.Value
        ReCalculation()
    End Sub


    Private Sub NumericUpDown2_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown2.KeyDown
        NumericH_Operation = True
    End Sub

    ''' <summary>
    ''' Redraws once when the key is released, then lowers the flag raised in KeyDown.
    ''' </summary>
    Private Sub NumericUpDown2_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown2.KeyUp
        If NumericH_Operation = True Then
            TrackBar2.Value = NumericUpDown2.Value
            NumericUpDown2.Refresh()
            ReCalculation()
        End If
        NumericH_Operation = False
    End Sub
#End Region

#Region "TrackBar2"
    ''' <summary>
    ''' Set when the user scrolls TrackBar2 and cleared on mouse up. TrackBar2_ValueChanged redraws
    ''' only while it is set, so the TrackBar2 assignments made by OneColorDivider and the
    ''' NumericUpDown2 handlers do not redraw.
    ''' </summary>
    Dim OperatingH As Boolean = False

    Private Sub TrackBar2_ValueChanged(sender As Object, e As EventArgs) Handles TrackBar2.ValueChanged
        If OperatingH = False Then Exit Sub
        NumericUpDown2.Value = TrackBar2.Value
        NumericUpDown2.Refresh()
        ReCalculation()

    End Sub


    Private Sub TrackBar2_Scroll(sender As Object, e As EventArgs) Handles TrackBar2.Scroll
        OperatingH = True

    End Sub

    Private Sub TrackBar2_MouseUp(sender As Object, e As MouseEventArgs) Handles TrackBar2.MouseUp
        OperatingH = False
    End Sub

    ''' <summary>
    ''' Moves focus to NumericUpDown2, so further keys and wheel turns reach its handlers.
    ''' </summary>
    Private Sub TrackBar2_MouseLeave(sender As Object, e As EventArgs) Handles TrackBar2.MouseLeave
        NumericUpDown2.Focus()

    End Sub

#End Region

#Region "垂直ライン操作"

    ''' <summary>
    ''' Each click toggles tracking. The first click raises NumericH_Operation, sets the position at
    ''' the clicked point and redraws through NumericUpDown2_ValueChanged, after which
    ''' PictureBox1_MouseMove follows the pointer. The second click lowers the flag before
    ''' GetPointHorizontal, so its value change does not redraw.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

        Dim DebugMe As Boolean = True
        If Initialized = False Then Exit Sub
        Dim pcbox As PictureBox = CType(sender, PictureBox)
        Select Case NumericH_Operation
            Case Is = True
                NumericH_Operation = False
            Case Is = False
                NumericH_Operation = True
            Case Else

        End Select
        GetPointHorizontal(pcbox)

    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove
        If Initialized = False Then Exit Sub
        Dim pcbox As PictureBox = CType(sender, PictureBox)
        If NumericH_Operation = True Then
            GetPointHorizontal(pcbox)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the box stops tracking.
    ''' </summary>
    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        NumericH_Operation = False
    End Sub

    ''' <summary>
    ''' Converts the screen cursor position to PictureBox coordinates and sets NumericUpDown2 to x
    ''' as a percentage of the box width; e.g. x = 50 in a 200 pixel box gives 25. The redraw
    ''' happens in NumericUpDown2_ValueChanged if NumericH_Operation is set.
    ''' </summary>
    Private Sub GetPointHorizontal(PBX As PictureBox)

        Dim cachaHv As Double
        Dim BMP As System.Drawing.Bitmap
        BMP = CType(PBX.Image, System.Drawing.Bitmap)

        Dim pb As Point
        '①マウスカーソルの位置を取得する
        Dim p As Point = System.Windows.Forms.Cursor.Position
        'ヘキシドのラインの座標
        pb = New Point(p.X, System.Windows.Forms.Cursor.Position.Y)
        'ピクチャーボックスのクライアント座標に変換する
        pb = PBX.PointToClient(pb)
        cachaHv = (pb.X / PBX.Width) * 100

        NumericUpDown2.Value = cachaHv

    End Sub

#End Region

#Region "チェックボックスで明確化"

    Private Sub CheckBoxClarification_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxClarification.CheckedChanged
        If Initialized = False Then Exit Sub
        ReCalculation()
    End Sub

    ''' <summary>
    ''' FeedBack1 and FeedBack2 mirror each other; setting Checked to its current value raises no
    ''' event, so the exchange stops after one round.
    ''' </summary>
    Private Sub CheckBoxFeedBack1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFeedBack1.CheckedChanged
        If Initialized = False Then Exit Sub

        CheckBoxFeedBack2.Checked = CheckBoxFeedBack1.Checked

    End Sub

    Private Sub CheckBoxFeedBack2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFeedBack2.CheckedChanged
        If Initialized = False Then Exit Sub

        CheckBoxFeedBack1.Checked = CheckBoxFeedBack2.Checked

    End Sub

    ''' <summary>
    ''' Only the H2 handler redraws: toggling H1 sets H2, whose handler copies back (no change, so
    ''' no further event) and calls ReCalculation once.
    ''' </summary>
    Private Sub CheckBoxGammaH1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGammaH1.CheckedChanged
        If Initialized = False Then Exit Sub

        CheckBoxGammaH2.Checked = CheckBoxGammaH1.Checked

    End Sub

    Private Sub CheckBoxGammaH2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGammaH2.CheckedChanged
        If Initialized = False Then Exit Sub

        CheckBoxGammaH1.Checked = CheckBoxGammaH2.Checked

        ReCalculation()

    End Sub

    ''' <summary>
    ''' Same pattern as the H pair; the redraw happens in the V2 handler.
    ''' </summary>
    Private Sub CheckBoxGammaV1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGammaV1.CheckedChanged
        If Initialized = False Then Exit Sub

        CheckBoxGammaV2.Checked = CheckBoxGammaV1.Checked

    End Sub

    Private Sub CheckBoxGammaV2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGammaV2.CheckedChanged
        If Initialized = False Then Exit Sub

        CheckBoxGammaV1.Checked = CheckBoxGammaV2.Checked

        ReCalculation()

    End Sub


    ''' <summary>
    ''' Replays the view last chosen by a divider method, using svsw and the stored colors; the
    ''' current THRU value decides where OneColorDivider takes the brightness position from.
    ''' </summary>
    Private Sub ReCalculation()
        If Initialized = False Then Exit Sub

        Select Case svsw
            Case "明暗"
                OneColorDivider(svc0, False)
            Case "濃淡"
                OneColorDivider(svc0, True)
            Case "混色"
                TwoColorsDivider(svc1, svc2)
        End Select
    End Sub

    ''' <summary>
    ''' Handles CheckBoxTwist and relies on the Initialized check inside ReCalculation.
    ''' </summary>
    Private Sub CheckBoxPattern_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTwist.CheckedChanged
        ReCalculation()
    End Sub

#End Region

#Region "ContextMenuStrip"

    ''' <summary>
    ''' The menu is disabled rather than cancelled when the right click fell outside the rows. The
    ''' full-description copy item is enabled only when Form1.CheckBoxHint is checked, the same box
    ''' that decides whether that text is shown as a tooltip.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ContextMenuStrip1.Enabled = True
        If DGVrowsOut = False Then
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If
        If Form1.CheckBoxHint.Checked = True Then
            ToolStripMenuItemCopy.Enabled = True
        Else
            ToolStripMenuItemCopy.Enabled = False
        End If
    End Sub

    Private Sub ToolStripMenuItemCopyRGB_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyRGB.Click
        If Initialized = False Then Exit Sub
        RGB_TextCopy()
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemCopyHexSharp_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyHexSharp.Click
        If Initialized = False Then Exit Sub
        Hex_TextCopy(True)
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemCopyHexOnly_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyHexOnly.Click
        If Initialized = False Then Exit Sub
        Hex_TextCopy(False)
        ContextMenuStrip1.Close()
    End Sub
    ''' <summary>
    ''' Copies the whole description of the last hovered cell, every line included.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopy.Click
        If tooltiptext <> "" Then Clipboard.SetText(tooltiptext)
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemCopyKnown_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyKnown.Click
        If Initialized = False Then Exit Sub
        Known_TextCopy()
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemCopyBitMap_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopyBitMap.Click
        If Initialized = False Then Exit Sub
        BitMapColorCopy()
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemAddCollection_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemAddCollection.Click
        AddCollection()
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Every split piece after the first begins with the line feed left by splitting on vbCr alone,
    ''' and Trim removes it. Piece 1 is the "R, G, B" line, e.g. "200, 100, 50".
    ''' </summary>
    Private Sub RGB_TextCopy()
        If Initialized = False Then Exit Sub

        If tooltiptext = "" Then Exit Sub

        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)
        Dim bw As String = tooltiptext_f(1).Trim
        If bw = "" Or IsDBNull(bw) Or bw Is Nothing Then
        Else
            Clipboard.SetText(bw)
        End If

    End Sub
    ''' <summary>
    ''' Piece 2 is the hex code; with sw False the # is trimmed, e.g. #C86432 becomes C86432.
    ''' </summary>
    Private Sub Hex_TextCopy(sw As Boolean)
        If Initialized = False Then Exit Sub
        If tooltiptext = "" Then Exit Sub

        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        Dim bw As String = tooltiptext_f(2).Trim
        If bw = "" Or IsDBNull(bw) Or bw Is Nothing Then
        Else
            If sw = False Then bw = bw.Trim("#")

            Clipboard.SetText(bw)
        End If
    End Sub
    ''' <summary>
    ''' Piece 3 is the color name line written by ToolTipTextEditer.
    ''' </summary>
    Private Sub Known_TextCopy()
        If Initialized = False Then Exit Sub
        If tooltiptext = "" Then Exit Sub

        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        Dim bw As String = tooltiptext_f(3).Trim
        If bw = "" Or IsDBNull(bw) Or bw Is Nothing Then
        Else
            Clipboard.SetText(bw)
        End If
    End Sub
    ''' <summary>
    ''' Parses the "R, G, B" line and puts a solid 40 by 20 bitmap of that color on the clipboard.
    ''' </summary>
    Private Sub BitMapColorCopy()
        If Initialized = False Then Exit Sub

        If tooltiptext = "" Then Exit Sub

        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        Dim bw As String = tooltiptext_f(1).Trim
        If bw = "" Or IsDBNull(bw) Or bw Is Nothing Then
        Else
            Dim rgb_f As String() = tooltiptext_f(1).Split(",")

            Dim cCC As Color = Color.FromArgb(CInt(rgb_f(0).Trim), CInt(rgb_f(1).Trim), CInt(rgb_f(2).Trim))
            Dim bmp = New Bitmap(40, 20)
            Dim g = Graphics.FromImage(bmp)
            Dim brushradio As New SolidBrush(cCC)
            Dim rectBMP As New Rectangle(0, 0, 40, 20)
            Dim rectBMPf As RectangleF = CType(rectBMP, RectangleF)
            g.FillRectangle(brushradio, rectBMPf)

            Clipboard.SetImage(bmp)
            bmp.Dispose()
            brushradio.Dispose()
            g.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Adds the hex text of the last hovered cell as a new row of Form1.dtTblCC, in its first
    ''' column.
    ''' </summary>
    Private Sub AddCollection()
        If Initialized = False Then Exit Sub
        If tooltiptext = "" Then Exit Sub
        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        Dim bw As String = tooltiptext_f(2).Trim
        If bw = "" Or IsDBNull(bw) Or bw Is Nothing Then
        Else
            Form1.dtRowCC = Form1.dtTblCC.NewRow
            Form1.dtRowCC(0) = bw
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)
        End If
    End Sub

    ''' <summary>
    ''' Copies only the red value, the first comma-separated field of piece 1; Trim removes the
    ''' leading line feed and spaces. The G and B items below take fields 1 and 2. Before any cell
    ''' has been hovered, tooltiptext splits into one piece and nothing is copied.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_R_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopy_R.Click
        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        If tooltiptext_f.Length < 2 OrElse (tooltiptext_f(1) = "" Or IsDBNull(tooltiptext_f(1)) Or tooltiptext_f(1) Is Nothing) Then
        Else
            Dim rgb_f As String() = tooltiptext_f(1).Split(",")
            Dim bw As String = rgb_f(0).Trim
            Clipboard.SetText(bw)
        End If
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemCopy_G_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopy_G.Click
        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        If tooltiptext_f.Length < 2 OrElse (tooltiptext_f(1) = "" Or IsDBNull(tooltiptext_f(1)) Or tooltiptext_f(1) Is Nothing) Then
        Else
            Dim rgb_f As String() = tooltiptext_f(1).Split(",")
            Dim bw As String = rgb_f(1).Trim
            Clipboard.SetText(bw)
        End If
        ContextMenuStrip1.Close()
    End Sub
    Private Sub ToolStripMenuItemCopy_B_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemCopy_B.Click
        Dim tooltiptext_f As String() = tooltiptext.Split(vbCr)

        If tooltiptext_f.Length < 2 OrElse (tooltiptext_f(1) = "" Or IsDBNull(tooltiptext_f(1)) Or tooltiptext_f(1) Is Nothing) Then
        Else
            Dim rgb_f As String() = tooltiptext_f(1).Split(",")
            Dim bw As String = rgb_f(2).Trim
            Clipboard.SetText(bw)
        End If
        ContextMenuStrip1.Close()
    End Sub

#End Region
#Region "ラベルクリックイベント"

    ''' <summary>
    ''' Switches between 明暗 and 濃淡 for svc0, with THRU set so the new view places the color at its
    ''' own lightness; the called divider updates Label1 and svsw. In 混色 mode a click does nothing.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

        Select Case svsw
            Case "明暗"
                THRU = True
                OneColorDivider(svc0, True)
            Case "濃淡"
                THRU = True
                OneColorDivider(svc0, False)
            Case "混色"
        End Select
    End Sub
#End Region

End Class
