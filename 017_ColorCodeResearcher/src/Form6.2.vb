' Form6 keeps twelve UI settings in the sett string array. It restores them from slots 21 to 32 of
' Form1.settei on load and writes them back there on close. HSVcolorDivider renders a 256-by-256
' colour square, either an HSV plane at the chosen hue or a gradient from white, a given colour
' and black. It then samples that square on an evenly spaced grid whose size comes from TrackBar1.
' Each sample becomes a hex code in a data table shown in DataGridViewSC, and the square is scaled
' into PictureBox2.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Windows.Forms
Imports System.Threading.Thread

Imports System.IO.Path
Imports System.IO.Directory
Imports System.IO.File


Partial Public Class Form6
    Inherits System.Windows.Forms.Form


    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Defaults by index: 0 is the HSV/HSL choice, 1 the gradient centre mode, 2 to 5 the check
        ' boxes, 6 the hue, 7 the hue list index, 8 the grid divisions, 9 and 10 the window
        ' position, and 11 the OUT option. ControlSett replaces them with any saved values.
        sett = {"0", "1", "0", "0", "0", "0", "0", "0", "17", "745", "50", "0"}

        CheckBoxRGB.Font = New Font(SystemInformation.MenuFont.Name, 9, FontStyle.Bold)


        ' Double buffering, all painting in WM_PAINT and redraw on resize keep the form from
        ' flickering while it is repainted.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' Form1.form6sw stays True while this form is open and is cleared again in FormClosing.
        Form1.form6sw = True

        ReadBasicColors()

        ControlSett()

        ' Initialized becomes True only after ControlSett has pushed the saved values into the
        ' controls, and the first drawing follows it.
        Initialized = True

        PictureBoxGradiation()

    End Sub

    Private Sub Form6_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ShownCompleted = True
    End Sub

    Private Sub Form6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Settings are read back before the form goes away, while the controls still hold their
        ' values.
        ControlBack()

        Form1.form6sw = False


    End Sub

    Private Sub Form6_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        PictureBoxGradiation()
    End Sub

    Private Sub ControlSett()

        Dim iPoint As Point

        Dim c1 As Boolean = False

        ' Stored settings occupy Form1.settei(21) through (32), and a shorter array is ignored so
        ' the defaults stand. Empty slots keep their default, and c1 records whether any slot held
        ' a value.
        If Form1.settei.Length >= 33 Then

            For i As Integer = 0 To 11
                If Form1.settei(i + 21) <> "" Then
                    sett(i) = Form1.settei(i + 21)
                    c1 = True
                End If
            Next

        End If


        If sett(0) = "0" Then
            rbHSV.Checked = True
        Else
            rbHSL.Checked = True
        End If


        Select Case sett(1)

            Case "0"
                RBcenter1.Checked = True
            Case "1"
                RBcenter2.Checked = True
            Case "2"
                RBcenter3.Checked = True

        End Select


        If sett(2) = "0" Then
            CheckBoxShift.Checked = False
        Else
            CheckBoxShift.Checked = True
        End If

        If sett(3) = "0" Then
            CheckBoxMyHue.Checked = False
        Else
            CheckBoxMyHue.Checked = True
        End If

        If sett(4) = "0" Then
            CheckBoxRGB.Checked = False
        Else
            CheckBoxRGB.Checked = True
        End If

        If sett(5) = "0" Then
            CheckBoxHSV.Checked = False
        Else
            CheckBoxHSV.Checked = True
        End If

        If sett(11) = "0" Then
            RadioButtonOUT.Checked = False
        Else
            RadioButtonOUT.Checked = True
        End If


        ' The NumericUpDown Value setter throws if a saved number lies outside the control's
        ' Minimum..Maximum. Each TrackBar is given the same value so both controls agree.
        NumericUpDownH.Value = CDbl(sett(6))
        TrackBarH.Value = NumericUpDownH.Value

        ComboBoxMyHue.SelectedIndex = sett(7)


        NumericUpDown1.Value = CInt(sett(8))
        TrackBar1.Value = NumericUpDown1.Value

        iPoint = New Point(sett(9), sett(10))


        ' With no saved settings at all, the form is placed flush with the right edge of the
        ' primary screen, at the Y from sett(10).
        If c1 = False Then
            iPoint = New Point(Screen.PrimaryScreen.Bounds.Width - Me.Width, sett(10))
        End If

        Me.Location = iPoint

    End Sub

    ''' <summary>
    ''' Mirrors ControlSett: each control state becomes "0"/"1" or a number string in the same sett
    ''' slot, then all twelve are copied into Form1.settei(21..32).
    ''' </summary>
    Public Sub ControlBack()

        If rbHSV.Checked = True Then
            sett(0) = "0"
        Else
            sett(0) = "1"
        End If

        Select Case True

            Case RBcenter1.Checked
                sett(1) = "0"
            Case RBcenter2.Checked
                sett(1) = "1"
            Case RBcenter3.Checked
                sett(1) = "2"

        End Select


        If CheckBoxShift.Checked = False Then
            sett(2) = "0"
        Else
            sett(2) = "1"
        End If

        If CheckBoxMyHue.Checked = False Then
            sett(3) = "0"
        Else
            sett(3) = "1"
        End If

        If CheckBoxRGB.Checked = False Then
            sett(4) = "0"
        Else
            sett(4) = "1"
        End If

        If CheckBoxHSV.Checked = False Then
            sett(5) = "0"
        Else
            sett(5) = "1"
        End If

        If RadioButtonOUT.Checked = False Then
            sett(11) = "0"
        Else
            sett(11) = "1"
        End If

        sett(6) = NumericUpDownH.Value.ToString()
        sett(7) = ComboBoxMyHue.SelectedIndex.ToString()

        sett(8) = NumericUpDown1.Value.ToString()

        sett(9) = Me.Location.X.ToString()
        sett(10) = Me.Location.Y.ToString()

        ' ReDim Preserve grows settei to 33 entries so slot 32 exists, keeping the earlier
        ' entries.
        If Form1.settei.Length < 33 Then ReDim Preserve Form1.settei(32)

        For i As Integer = 0 To 11
            Form1.settei(i + 21) = sett(i)
        Next


    End Sub


    ''' <summary>
    ''' c2 colours the top-right corner in the gradient branch, Label1's background and the selected
    ''' cell. In the HSV branch the square depends only on the hue box, not on c2.
    ''' </summary>
    Private Sub HSVcolorDivider(ByVal c2 As Color)


        Dim c3 As System.Drawing.Color
        c3 = Color.Black

        Dim pHSV1 As PictureBox = Me.PictureBox2

        Dim canvas As New Bitmap(256, 256)

        If CheckBoxMyHue.Checked = False Then

            Dim tHue As Double = CDbl(NumericUpDownH.Value)

            ' Hue is brought into 0..<360: -30 becomes 330 and 360 becomes 0.
            If tHue < 0 Then tHue += 360
            If 360 = tHue Then tHue = 0

            Dim deg As Double = 0.0

            deg60(tHue, deg)

            Dim i1 As Integer = 0
            Dim j1 As Integer = 0
            Dim k1 As Integer = 0
            Dim ni As Single = 0.0
            Dim nj As Single = 0.0
            Dim nk As Single = 0.0

            For py As Integer = 0 To canvas.Height - 1
                For px As Integer = 0 To canvas.Width - 1
                    ' Column px gives the second HsvColor argument, from 0 at the left to 1 at the
                    ' right. Row py gives the third, from 1 at the top to 0 at the bottom, so
                    ' pixel (255, 0) gets (tHue, 1, 1).
                    Dim v As Single = px / 255
                    Dim b As Single = (255 - py) / 255

                    Dim hs As HsvColor = New HsvColor(tHue, v, b)
                    c3 = HsvColor.ToRgb(hs)

                    canvas.SetPixel(px, py, c3)
                Next
            Next

        Else

            Dim r1 As Single
            Dim g1 As Single
            Dim b1 As Single
            Dim cB As System.Drawing.Color = Color.Black
            r1 = cB.R
            g1 = cB.G
            b1 = cB.B
            Dim r2 As Single
            Dim gw2 As Single
            Dim b2 As Single
            Dim cW As System.Drawing.Color = Color.White
            r2 = cW.R
            gw2 = cW.G
            b2 = cW.B
            Dim r3 As Single
            Dim g3 As Single
            Dim b3 As Single
            r3 = c2.R
            g3 = c2.G
            b3 = c2.B
            Dim rect As New Rectangle(0, 0, canvas.Width, canvas.Height)
            ' The path rectangle is one pixel smaller than the bitmap, so FillRectangle covers x
            ' and y from 0 to 254 and the last column and row are drawn separately below.
            Dim rect2 As New Rectangle(rect.Left, rect.Top, CInt(rect.Width - 1), CInt(rect.Height - 1))
            Dim gpct As Drawing2D.GraphicsPath

            Dim g As Graphics

            g = Graphics.FromImage(canvas)
            g.Clear(Color.Transparent)

            gpct = New Drawing2D.GraphicsPath()
            gpct.AddRectangle(rect2)
            Dim pgb As New Drawing2D.PathGradientBrush(gpct)
            ' AddRectangle adds the corners top-left, top-right, bottom-right, bottom-left, so the
            ' surround colours put white at top-left, c2 at top-right and black along the bottom.
            pgb.SurroundColors = {Color.White, c2, Color.Black, Color.Black}

            If RBcenter1.Checked = True Then
                pgb.CenterColor = Color.White
                pgb.CenterPoint = New PointF(0, 0)
            ElseIf RBcenter2.Checked = True Then
                ' The middle centre colour is the channel average of black, white and c2; for c2 =
                ' (255, 0, 0) it is (170, 85, 85).
                Dim cC As Color = Color.FromArgb(255, CInt(CSng((r1 + r2 + r3) / 3)), CInt(CSng((g1 + gw2 + g3) / 3)), CInt(CSng((b1 + b2 + b3) / 3)))
                pgb.CenterColor = cC
                pgb.CenterPoint = New PointF(CSng(rect2.Width / 2.0), CSng(rect2.Height / 2.0))
            ElseIf RBcenter3.Checked = True Then
                pgb.CenterColor = c2
                pgb.CenterPoint = New PointF(rect2.Width, 0)
            End If

            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.SmoothingMode = SmoothingMode.None
            g.PixelOffsetMode = PixelOffsetMode.None

            g.FillRectangle(pgb, rect2)
            pgb.Dispose()
            gpct.Dispose()

            ' These lines paint column 255 (c2 fading to black) and row 255 (black), which the
            ' fill left transparent but the grid sampling reads at canvas.Width - 1 and
            ' canvas.Height - 1.
            Dim brush As Brush = New LinearGradientBrush(New Point(rect2.Width, 0), New Point(rect2.Width, rect2.Height), c2, Color.Black)
            ' Create pen.
            Dim pen1 As New Pen(brush)
            g.DrawLine(pen1, rect2.Width, 0, rect2.Width, rect2.Height)
            g.DrawLine(Pens.Black, 0, rect2.Height, rect2.Width, rect2.Height)

            pen1.Dispose()
            brush.Dispose()


            g.Dispose()

        End If

        DataGridViewSC.AllowUserToAddRows = False
        DataGridViewSC.AllowUserToResizeRows = False

        DataGridViewSC.Columns.Clear()

        DataGridViewSC.ShowCellToolTips = False

        DataGridViewSC.MultiSelect = False

        Dim g2 As Integer

        g2 = TrackBar1.Value
        Dim i5 As Integer
        Dim s5 As Integer

        ' Row height shares the grid's height, minus headers and a 5-pixel margin, among g2 rows.
        ' CInt rounds to nearest, so the check steps down when rounding went up: 300 / 17 = 17.65
        ' rounds to 18, and 18 * 17 = 306 > 300, so 17 is used; the minimum is 1.
        i5 = (DataGridViewSC.Height - DataGridViewSC.ColumnHeadersHeight - 5)

        s5 = CInt(i5 / g2)
        If s5 * g2 > i5 Then s5 -= 1
        If s5 < 1 Then s5 = 1
        DataGridViewSC.RowTemplate.Height = s5


        dt.Rows.Clear()
        dt.Columns.Clear()

        Dim i As Integer
        ' One string column per division, named "1" to g2.
        For i = 0 To g2 - 1
            dt.Columns.Add(New DataColumn(CStr(i + 1), GetType(String)))
        Next i

        ' colors2(i) holds row i's samples as opaque colours alongside the hex strings.
        Dim colors2(g2)() As Color

        Dim x As Single = 0, y As Single = 0


        For i = 0 To g2 - 1

            ReDim Preserve colors2(i)(g2)

            dr = dt.NewRow()


            ' Row i samples y = 256 * i / (g2 - 1), except the first and last rows, which are
            ' pinned to 0 and 255 so the edges are hit exactly. With g2 = 17, row 8 gives 128, or
            ' 127 when RadioButtonOUT is checked.
            Select Case i
                Case 0
                    y = 0
                Case g2 - 1
                    y = canvas.Height - 1
                Case Else
                    y = CSng(canvas.Height * i / (g2 - 1))
                    If RadioButtonOUT.Checked = True Then y -= 1
            End Select


            For j As Integer = 0 To g2 - 1

                Select Case j
                    Case 0
                        x = 0
                    Case g2 - 1
                        x = canvas.Width - 1
                    Case Else
                        x = CSng(canvas.Width * j / (g2 - 1))
                        If RadioButtonOUT.Checked = True Then x -= 1
                End Select


                c3 = canvas.GetPixel(CInt(x), CInt(y))

                colors2(i)(j) = Color.FromArgb(c3.R, c3.G, c3.B)
                ' Each cell holds the sample as an uppercase "#RRGGBB" string, with alpha dropped.
                dr(j) = String.Format("#{0:X2}{1:X2}{2:X2}", c3.R, c3.G, c3.B)
            Next


            dt.Rows.Add(dr)
        Next

        ' The grid is bound through a fresh DataView, and sorting is turned off below so rows keep
        ' their top-to-bottom sample order.
        dv = New DataView(ds.Tables("テーブル"), "", "", DataViewRowState.CurrentRows)

        DataGridViewSC.DataSource = dv

        For Each column As DataGridViewColumn In DataGridViewSC.Columns
            column.SortMode = DataGridViewColumnSortMode.NotSortable
        Next column

        ' The selected cell is the top-right one, column g2 - 1 of row 0, which in the gradient
        ' branch is the sample taken at c2's corner.
        DataGridViewSC.CurrentCell = DataGridViewSC(g2 - 1, 0)
        DGVcellPoint(0, g2 - 1, c2)

        ToolTipTextEditer(c2)

        Label1.BackColor = c2
        Label1.Refresh()

        Label1ColorSave()

        ' The 256-pixel square is stretched onto a new bitmap sized to PictureBox2 over the
        ' Control colour. The previous image is disposed only after the new one is assigned.
        Dim c As Bitmap = New Bitmap(pHSV1.Width, pHSV1.Height)
        Dim g5 As Graphics = Graphics.FromImage(c)
        g5.Clear(Color.FromKnownColor(KnownColor.Control))
        g5.DrawImage(canvas, 0.0F, 0.0F, CSng(pHSV1.Width), CSng(pHSV1.Height))
        g5.Dispose()
        Dim oldImage As Image = pHSV1.Image
        pHSV1.Image = c
        If oldImage IsNot Nothing Then oldImage.Dispose()

        canvas.Dispose()

    End Sub

    ''' <summary>
    ''' Clamps to 0..255, then rounds with CInt, which rounds halves to even: -3 gives 0, 300 gives
    ''' 255, and 12.5 gives 12.
    ''' </summary>
    Private Function range0255(ByVal n As Single) As Integer
        If n < 0 Then n = 0
        If 255 < n Then n = 255
        Return CInt(n)
    End Function

    ''' <summary>
    ''' Folds the hue onto its distance from the nearest of 0, 120 and 240 degrees, then divides by
    ''' 60 to get 0..1. For example, hue 90 gives 120 - 90 = 30, so d = 0.5. A hue outside
    ''' 0..&lt;360 matches no case, leaving the incoming d to be divided by 60.
    ''' </summary>
    Private Sub deg60(ByVal hue As Double, ByRef d As Double)

        Select Case True

            Case 300 <= hue And hue < 360
                d = 360 - hue
            Case 0 <= hue And hue < 60
                d = hue
            Case 60 <= hue And hue < 120
                d = 120 - hue
            Case 120 <= hue And hue < 180
                d = hue - 120
            Case 180 <= hue And hue < 240
                d = 240 - hue
            Case 240 <= hue And hue < 300
                d = hue - 240

        End Select

        d /= 60

    End Sub



End Class
