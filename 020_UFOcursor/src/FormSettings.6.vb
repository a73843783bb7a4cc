Imports System.ComponentModel.Design
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Media
Imports System.Timers
Imports System.Threading
Imports System.Runtime.InteropServices

Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    '          '          '          '
    ' 設定フォーム関連
    '          '          '          '

#Region "全般設定"

#Region "メトロノーム表示"

    ''' <summary>
    ''' Draws the macro preview for the step held in repeat and does nothing until Initialized is
    ''' True.
    ''' </summary>
    Private Sub LabelMacroSample_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Initialized = False Then Return
        Dim LB As Label = LabelMacroSample
        ' opacity6 is a 0 to 100 percentage scaled to alpha 0 to 255; 40 gives 102.
        Dim BR1 As New SolidBrush(Color.FromArgb(CInt(opacity6 * 2.55), _
                                                 MacroColor.R, MacroColor.G, MacroColor.B))
        ' BR2 and BR3 keep only the RGB part, so digits and arrows are always opaque.
        Dim BR2 As New SolidBrush(Color.FromArgb(MacroForeColor.R, MacroForeColor.G, MacroForeColor.B))
        Dim BR3 As New SolidBrush(Color.FromArgb(MacroLineColor.R, MacroLineColor.G, MacroLineColor.B))
        Dim PN As Pen = New Pen(Brushes.Black, 1)
        Dim PN3 As Pen = New Pen(BR3, CSng(NumericUpDownMacroLineWidth.Value))
        PN3.StartCap = LineCap.Round
        PN3.EndCap = LineCap.ArrowAnchor
        Dim rectHeight As Integer = LB.Height
        Dim rectWidth As Integer = LB.Width
        If rectHeight Mod 2 = 0 Then '偶数なら
        End If
        ' DrawRectangle covers one pixel more than its width and height, so one is taken off to
        ' keep the right and bottom edges inside the label.
        rectHeight -= 1
        If rectWidth Mod 2 = 0 Then '偶数なら
        End If
        rectWidth -= 1
        Dim FN2 As Font = LabelMacroSample.Font '数字のフォントを得る
        Const sw As FontStyle = FontStyle.Bold
        Dim sz2 As Single = FN2.Size
        ' A 9 pt label font with MacroCharPts 4 gives 36 pt bold digits.
        sz2 = CSng(sz2 * MacroCharPts)       '約(vbA=1,vb-Arrowcharact=4)倍の大きさにする
        FN2 = New Font(FN2.FontFamily, sz2, sw)
        LB.BackColor = Color.Transparent

        Dim top As Integer
        Dim bottom As Integer
        Dim left As Integer
        Dim right As Integer

        Dim topY As Integer
        Dim botY As Integer
        Dim leftY As Integer
        Dim rightY As Integer
        '番号の矢印の先の頭座標
        Const X0I = 0   '頭(外)
        Const Y0I = 0   '頭(外)
        Const X1I = 0   '頭(内)
        Const Y1I = 16  '頭(内)
        Const X2L = 4   '左肘
        Const Y2L = 12  '左肘
        Const X3L = 8   '左足先
        Const Y3L = 21  '左足先
        Const X4R = 10  '右足先
        Const Y4R = 20  '右足先
        Const X5R = 6  '右肘
        Const Y5R = 11  '右肘
        Const X6R = 11
        Const Y6R = 11

        ' Pointer outline with its tip at (0,0); each step moves the origin to a target point so
        ' the tip lands on it.
        Dim ArrowCharGraphPts As Point() = {New Point(X0I, Y0I), New Point(X1I, Y1I), New Point(X2L, Y2L), _
                                            New Point(X3L, Y3L), New Point(X4R, Y4R), New Point(X5R, Y5R), _
                                            New Point(X6R, Y6R)}

        If CheckBoxMacroWarpSW.Checked = True Then
            'マクロ変化枠を表示  
            If repeat < 5 Then
                PN.Dispose()
                PN = New Pen(BR1, 1)
                LB.Text = "（記録中）　扱いたい位置と順番を記録"
            Else
                BR1.Dispose()
                BR1 = New SolidBrush(Color.Transparent) '黒い枠を表示に変更
                PN.DashStyle = DashStyle.Dash
                LB.Text = "【実行中】　別ソフトの操作・タイミング"
            End If
            ' Step n reads RP(n - 1), so RP must hold four points by step 4.
            Select Case repeat
                Case 1
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                    End If
                    ' top and bottom hold the X bounds and left and right the Y bounds of a 40 px
                    ' cross on the newest point.
                    top = RP(0).X - 20
                    bottom = RP(0).X + 20
                    left = RP(0).Y - 20
                    right = RP(0).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(0).X, left, RP(0).X, right)
                    e.Graphics.DrawLine(Pens.Black, top, RP(0).Y, bottom, RP(0).Y)
                Case 2
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                        e.Graphics.DrawString("2", FN2, BR2, RP(1))
                    End If
                    e.Graphics.DrawLine(PN3, RP(0), RP(1))
                    topY = RP(1).X - 20
                    botY = RP(1).X + 20
                    leftY = RP(1).Y - 20
                    rightY = RP(1).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(1).X, leftY, RP(1).X, rightY)
                    e.Graphics.DrawLine(Pens.Black, topY, RP(1).Y, botY, RP(1).Y)
                Case 3
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                        e.Graphics.DrawString("2", FN2, BR2, RP(1))
                        e.Graphics.DrawString("3", FN2, BR2, RP(2))
                    End If
                    e.Graphics.DrawLine(PN3, RP(0), RP(1))
                    e.Graphics.DrawLine(PN3, RP(1), RP(2))
                    topY = RP(2).X - 20
                    botY = RP(2).X + 20
                    leftY = RP(2).Y - 20
                    rightY = RP(2).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(2).X, leftY, RP(2).X, rightY)
                    e.Graphics.DrawLine(Pens.Black, topY, RP(2).Y, botY, RP(2).Y)
                Case 4
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                        e.Graphics.DrawString("2", FN2, BR2, RP(1))
                        e.Graphics.DrawString("3", FN2, BR2, RP(2))
                        e.Graphics.DrawString("4", FN2, BR2, RP(3))
                    End If
                    e.Graphics.DrawLine(PN3, RP(0), RP(1))
                    e.Graphics.DrawLine(PN3, RP(1), RP(2))
                    e.Graphics.DrawLine(PN3, RP(2), RP(3))
                    topY = RP(3).X - 20
                    botY = RP(3).X + 20
                    leftY = RP(3).Y - 20
                    rightY = RP(3).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(3).X, leftY, RP(3).X, rightY)
                    e.Graphics.DrawLine(Pens.Black, topY, RP(3).Y, botY, RP(3).Y)
                Case 5
                    ' With jumping on, steps 5 to 8 show the pointer straight at RP(0) to RP(3).
                    e.Graphics.TranslateTransform(CSng(RP(0).X), CSng(RP(0).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    ' The transform is reset after each pointer so the frame drawn at the end
                    ' stays in label coordinates.
                    e.Graphics.ResetTransform()
                Case 6
                    e.Graphics.TranslateTransform(CSng(RP(1).X), CSng(RP(1).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case 7
                    e.Graphics.TranslateTransform(CSng(RP(2).X), CSng(RP(2).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case 8
                    e.Graphics.TranslateTransform(CSng(RP(3).X), CSng(RP(3).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case Else
            End Select

        Else '非マクロ時
            'マクロ変化枠を表示  
            If repeat < 5 Then
                PN.Dispose()
                PN = New Pen(BR1, 1)
                LB.Text = "（記録中）　扱いたい位置と順番を記録"
            Else
                BR1.Dispose()
                BR1 = New SolidBrush(Color.Transparent) '黒い枠を表示に変更
                PN.DashStyle = DashStyle.Dash
                LB.Text = "【実行中】　別ソフトの操作・タイミング"
            End If
            ' Without jumping, the odd steps 5 to 11 stop at RP(0) to RP(3), and the even steps 6,
            ' 8 and 10 draw the pointer at trail point MP(mi) between them.
            Select Case repeat
                Case 1
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                    End If
                    top = RP(0).X - 20
                    bottom = RP(0).X + 20
                    left = RP(0).Y - 20
                    right = RP(0).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(0).X, left, RP(0).X, right)
                    e.Graphics.DrawLine(Pens.Black, top, RP(0).Y, bottom, RP(0).Y)
                Case 2
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                        e.Graphics.DrawString("2", FN2, BR2, RP(1))
                    End If
                    e.Graphics.DrawLine(PN3, RP(0), RP(1))
                    topY = RP(1).X - 20
                    botY = RP(1).X + 20
                    leftY = RP(1).Y - 20
                    rightY = RP(1).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(1).X, leftY, RP(1).X, rightY)
                    e.Graphics.DrawLine(Pens.Black, topY, RP(1).Y, botY, RP(1).Y)
                Case 3
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                        e.Graphics.DrawString("2", FN2, BR2, RP(1))
                        e.Graphics.DrawString("3", FN2, BR2, RP(2))
                    End If
                    e.Graphics.DrawLine(PN3, RP(0), RP(1))
                    e.Graphics.DrawLine(PN3, RP(1), RP(2))
                    topY = RP(2).X - 20
                    botY = RP(2).X + 20
                    leftY = RP(2).Y - 20
                    rightY = RP(2).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(2).X, leftY, RP(2).X, rightY)
                    e.Graphics.DrawLine(Pens.Black, topY, RP(2).Y, botY, RP(2).Y)
                Case 4
                    If CheckBoxMacroNumberingSW.Checked = True Then
                        e.Graphics.DrawString("1", FN2, BR2, RP(0))
                        e.Graphics.DrawString("2", FN2, BR2, RP(1))
                        e.Graphics.DrawString("3", FN2, BR2, RP(2))
                        e.Graphics.DrawString("4", FN2, BR2, RP(3))
                    End If
                    e.Graphics.DrawLine(PN3, RP(0), RP(1))
                    e.Graphics.DrawLine(PN3, RP(1), RP(2))
                    e.Graphics.DrawLine(PN3, RP(2), RP(3))
                    topY = RP(3).X - 20
                    botY = RP(3).X + 20
                    leftY = RP(3).Y - 20
                    rightY = RP(3).Y + 20
                    e.Graphics.DrawLine(Pens.Black, RP(3).X, leftY, RP(3).X, rightY)
                    e.Graphics.DrawLine(Pens.Black, topY, RP(3).Y, botY, RP(3).Y)
                Case 5
                    e.Graphics.TranslateTransform(CSng(RP(0).X), CSng(RP(0).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case 6, 8, 10
                    ' The bound check skips the pointer once mi has passed the end of MP. MP must
                    ' be assigned by then, since Length on Nothing throws.
                    If mi <= MP.Length - 1 Then '競合があった時エラーになる
                        e.Graphics.TranslateTransform(MP(mi).X, MP(mi).Y)
                        e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                        e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                        e.Graphics.ResetTransform()
                    End If
                Case 7
                    e.Graphics.TranslateTransform(CSng(RP(1).X), CSng(RP(1).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case 9
                    e.Graphics.TranslateTransform(CSng(RP(2).X), CSng(RP(2).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case 11
                    e.Graphics.TranslateTransform(CSng(RP(3).X), CSng(RP(3).Y))
                    e.Graphics.FillPolygon(Brushes.White, ArrowCharGraphPts)
                    e.Graphics.DrawPolygon(Pens.Black, ArrowCharGraphPts)
                    e.Graphics.ResetTransform()
                Case Else
            End Select
        End If
        ' The frame is filled after the marks, so during recording the marks lie under the
        ' translucent colour.
        e.Graphics.FillRectangle(BR1, 0, 0, rectWidth, rectHeight)
        e.Graphics.DrawRectangle(PN, 0, 0, rectWidth, rectHeight)
        ' The brushes and pens held at this point are released on every paint.
        BR1.Dispose()
        BR2.Dispose()
        BR3.Dispose()
        PN.Dispose()
        PN3.Dispose()
        FN2.Dispose()
    End Sub

    Private Sub TrackBar_miliSec_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_miliSec.Scroll
        ' Setting Value from code raises ValueChanged but not Scroll, so the two bars never bounce
        ' between each other, and the timing update still runs through
        ' HScrollBar_miliSec_ValueChanged. Both ranges must map onto each other under 240 minus
        ' value, or the assignment throws ArgumentOutOfRangeException.
        HScrollBar_miliSec.Value = 240 - TrackBar_miliSec.Value
    End Sub

    Private Sub HScrollBar_miliSec_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_miliSec.Scroll
        ' The track bar runs opposite to the scroll bar, so its value grows as the tempo slows;
        ' the metronome weight reads it.
        TrackBar_miliSec.Value = 240 - HScrollBar_miliSec.Value
    End Sub

    Private Sub HScrollBar_miliSec_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar_miliSec.ValueChanged
        ' The offset of 10 keeps Tempo at 10 or more, so the division below never divides by zero.
        ' A bar value of 110 gives 120 beats and 500 ms.
        Tempo = 10 + HScrollBar_miliSec.Value
        miliSec = CInt(60000 / Tempo)
        Label_miliSec.Text = (miliSec / 1000).ToString("0.000")
        Label_miliSec2.Text = (miliSec / 1000).ToString("0.000")
        ' Each effect label shows one beat stretched by its own factor; 500 ms with LineSlower 2
        ' reads 1.000.
        Label_miliSecAreaLine.Text = (miliSec * LineSlower / 1000).ToString("0.000")
        Label_miliSecAreaCarpet.Text = (miliSec * BrinkSlower / 1000).ToString("0.000")
        Label_miliSecUFO.Text = (miliSec * UFOSlower / 1000).ToString("0.000")
        Label_miliSecMacro.Text = (miliSec * MacroSlower / 1000).ToString("0.000")
        Timer1_miliSec.Interval = miliSec
        Timer1_miliSecDX.Interval = miliSec
        ' The beat count is read back from the rounded interval so the label agrees with the
        ' timers: 210 beats give 286 ms, which rounds back to 210.
        Tempo = CInt(60 / miliSec * 1000)
        Label_MetroTempo.Text = Tempo.ToString & "拍"
        ' Pixels the pendulum moves per Timer2 tick so it crosses the label in one beat: width
        ' 200, a 500 ms beat and a 50 ms tick give 10 ticks of 20 px. It takes Timer2's interval
        ' as it stands at this moment.
        d = CSng(LabelMetronome.Width / (miliSec / Timer2_nanoSec.Interval))


    End Sub

    Private Sub LabelMetronome_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Initialized = False Then Return
        Dim LB As Label = LabelMetronome
        e.Graphics.ResetTransform()

        Dim PN As Pen
        Dim PN0 As Pen
        Dim PN1 As Pen

        ' The pendulum runs from metroMove on the top edge to a fixed pivot 7 px above the bottom
        ' centre.
        Dim cX As Single = metroMove
        Dim cY As Single = 0
        Dim cvx As Single = LB.Width / 2
        Dim cvy As Single = LB.Height - 7
        Dim ccp As New PointF(cvx, cvy)
        Dim ccp0 As New PointF(cX, cY)

        Dim pointarray0() As Point = New Point() {New Point(CInt(LB.Width / 2 - 20), 20), _
                                                   New Point(CInt(LB.Width / 2 + 20), 20), _
                                                   New Point(CInt(LB.Width - 20), CInt(LB.Height - 3)), _
                                                   New Point(CInt(20), CInt(LB.Height - 3))}
        Dim PT8Arr2() As Point = {New Point(CInt(LB.Width / 2 - 15), 30), _
                                  New Point(CInt(LB.Width / 2 + 15), 30), _
                                  New Point(CInt(LB.Width / 2 + 15), CInt(LB.Height - 5)), _
                                  New Point(CInt(LB.Width / 2 - 15), CInt(LB.Height - 5))}
        Dim usetomei(1) As Point
        usetomei(0) = New Point(CInt(LB.Width / 2), 40)
        usetomei(1) = New Point(CInt(LB.Width / 2), CInt(LB.Height - 5))

        Dim x2 As Integer
        ' The weight height is Value as a share of the range, times the rod length less 10. With a
        ' range of 0 to 240, a value of 120 and a label height of 200, the rod runs from 40 to
        ' 195, x2 is 72 and the weight sits at y 113. The share matches the bar only when Minimum
        ' is 0.
        x2 = CInt(TrackBar_miliSec.Value / (TrackBar_miliSec.Maximum - TrackBar_miliSec.Minimum) * _
                  (usetomei(1).Y - usetomei(0).Y - 10))

        Dim pointarray3(1) As Point
        pointarray3(0) = New Point(CInt(LB.Width / 2 - 10), usetomei(1).Y - x2 - 10)
        pointarray3(1) = New Point(CInt(LB.Width / 2 + 10), usetomei(1).Y - x2 - 10)

        ' Fills come before the 3 px outlines so the outlines stay visible, and the pendulum is
        ' drawn last so it stays on top.
        e.Graphics.FillPolygon(Brushes.DarkRed, pointarray0)
        e.Graphics.FillPolygon(Brushes.Goldenrod, PT8Arr2)

        PN = New Pen(Brushes.Black, 3)
        PN0 = New Pen(Brushes.Gray, 8)
        e.Graphics.DrawPolygon(PN, pointarray0)
        e.Graphics.DrawPolygon(PN, PT8Arr2)
        e.Graphics.DrawLine(PN, usetomei(0), usetomei(1))
        e.Graphics.DrawLine(PN0, pointarray3(0), pointarray3(1))

        PN1 = New Pen(Brushes.Gainsboro, 5)
        e.Graphics.DrawLine(PN1, ccp0, ccp) '振り子の軸
        PN1.Dispose()
        PN.Dispose()
        PN0.Dispose()

    End Sub


#End Region

#Region "フィルム設定"
    Private Sub HScrollBar_nanoSec_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_nanoSec.Scroll
        Frames = HScrollBar_nanoSec.Value
        ' Frames must be at least 1, since CInt of 1000 / 0 throws OverflowException. At 2000
        ' frames or more nanoSec rounds to 0, and the Interval assignment below throws.
        nanoSec = CInt(1000 / Frames)
        Label_nanoSec.Text = nanoSec.ToString
        Label_nanoSec2.Text = (nanoSec / 1000).ToString("0.000")
        Label_nanoSecScanner.Text = (nanoSec * ScannerSlower / 1000).ToString("0.000")
        ' A Windows Forms timer needs an interval of 1 or more, so Transmission must be positive.
        Timer2_nanoSec.Interval = nanoSec * Transmission
        ' Frames is read back from the rounded frame time: 60 gives 17 ms and is shown as 59.
        Frames = CInt(1000 / nanoSec)
        Label_filmFrames.Text = Frames.ToString & "ｺﾏ"
    End Sub

    Private Sub HScrollBar_idouRyou_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_idouRyou.Scroll
        Label_idouRyou.Text = HScrollBar_idouRyou.Value.ToString
        idouRyou = HScrollBar_idouRyou.Value
        ' The sample bar is as wide as one movement step in pixels, and SampleEnd sits that far to
        ' the right of SampleBegin.
        SampleEnd.X = SampleBegin.X + idouRyou
        LabelLengthSample.Width = idouRyou
    End Sub

    Private Sub LabelLengthSample_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        If Initialized = False Then Return
        Dim LB As Label = LabelLengthSample
        Dim PT9 As Pen = New Pen(Brushes.Black, 2)

        Dim PT9Arr() As Point = {New Point(0, LB.Height), New Point(0, 0), _
                                 New Point(LB.Width, 0), New Point(LB.Width, LB.Height)}

        e.Graphics.DrawLine(PT9, 0, 0, 0, LB.Height)
        e.Graphics.DrawLine(PT9, 0, 4, LB.Width, 4)
        e.Graphics.DrawLine(PT9, LB.Width, 0, LB.Width, LB.Height)
        PT9.Dispose()
    End Sub

    Private Sub HScrollBar_UFOsize_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_UFOsize.Scroll
        Label_UFOsize.Text = HScrollBar_UFOsize.Value.ToString
        ' The label shows the raw bar value, while UFOsizeCompute may lower UFOsize, for example
        ' from 100 to 99.
        UFOsize = HScrollBar_UFOsize.Value
        UFOsizeCompute()
        UFOsizeSampleDisp()
    End Sub

    ''' <summary>
    ''' Derives the pointer and button measurements from UFOsize, the UFOcenter percentage and the
    ''' shape code, and may lower UFOsize so the parts add up. Shape codes not listed here keep the
    ''' values from the previous call, but the panel is still resized.
    ''' </summary>
    Private Sub UFOsizeCompute()
        If Initialized = False Then Return
        Dim Check As String
        Dim purezero As Double
        Dim purezero1 As Double
        Dim purezero2 As Double
        Check = UFOshape
        Select Case Check
            Case "4"
                ' UFOsize is snapped down to a multiple of 3, so 100 gives UFOpt3 33 and UFOsize
                ' 99. BTNpt3 uses the size before the snap: (100 - 6) / 3 gives 31.
                UFOpt3 = CInt(UFOsize / 3)
                UFOrt2 = 0
                BTNpt3 = CInt((UFOsize - 6) / 3)
                BTNrt2 = 0
                UFOsize = UFOpt3 * 3
                ' With UFOsize 99, BTNpt3 31 and UFOcenter 50, 49.5 + 12.4 gives BTNsize 62,
                ' BTNmargin 18 (18.5 rounds to even) and BTNdiffer 13.
                BTNsize = CInt(UFOsize * UFOcenter / 100 + BTNpt3 * _
                                             (100 - UFOcenter - 10) / 100)
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = BTNpt3 - BTNmargin

            Case "5", "9"
                BTNsize = CInt(UFOsize * UFOcenter / 100)
                purezero = 0
                ' Dividing by 2 + √2 makes two UFOpt3 and one UFOrt2 add up to about half of
                ' UFOsize: 100 gives 15 and 21, a total of 51.
                purezero = UFOsize / 2 / (2 + 1.41421356)
                UFOpt3 = CInt(purezero)
                UFOrt2 = CInt(purezero * 1.41421356)
                purezero = BTNsize / 2 / (2 + 1.41421356)
                BTNpt3 = CInt(purezero)
                BTNrt2 = CInt(purezero * 1.41421356)
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = CInt((UFOrt2 - BTNrt2) / 2)

            Case "8"
                BTNsize = CInt(UFOsize * UFOcenter / 100)
                purezero1 = 0
                ' Here the full size is split: 100 gives UFOpt3 29 and UFOrt2 41.
                purezero1 = UFOsize / (2 + 1.41421356)
                UFOpt3 = CInt(purezero1)
                UFOrt2 = CInt(purezero1 * 1.41421356)
                purezero1 = BTNsize / (2 + 1.41421356)
                BTNpt3 = CInt(purezero1)
                BTNrt2 = CInt(purezero1 * 1.41421356)
                ' Both sizes are rebuilt from the rounded parts so each equals their sum. 100
                ' becomes 99, and with UFOcenter 50 a BTNsize of 50 becomes 51, with BTNmargin 24
                ' and BTNdiffer 10.
                UFOsize = UFOpt3 * 2 + UFOrt2
                BTNsize = BTNpt3 * 2 + BTNrt2
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = CInt((UFOrt2 - BTNrt2) / 2)
            Case "0"
                BTNsize = CInt(UFOsize * UFOcenter / 100)
                purezero2 = 0
                purezero2 = UFOsize / (2 + 1.41421356)
                UFOpt3 = CInt(purezero2)
                UFOrt2 = CInt(purezero2 * 1.41421356)
                purezero2 = BTNsize / (2 + 1.41421356)
                BTNpt3 = CInt(purezero2)
                BTNrt2 = CInt(purezero2 * 1.41421356)
                UFOsize = UFOpt3 * 2 + UFOrt2
                BTNsize = BTNpt3 * 2 + BTNrt2
                BTNmargin = CInt((UFOsize - BTNsize) / 2)
                BTNdiffer = CInt((UFOrt2 - BTNrt2) / 2)
                ' Only this shape sets BTNdiffRnd and BTNstringH, at 3.8% and 30.9% of BTNsize; 51
                ' gives 2 and 16.
                BTNdiffRnd = CInt(BTNsize * 0.038)
                BTNstringH = CInt(BTNsize * 0.309)

        End Select


        ' The sample panel is square, with each side equal to UFOsize after any snapping.
        PanelUFOsizeSample.Height = UFOsize
        PanelUFOsizeSample.Width = UFOsize

        ArrowCharGraphPoints()

    End Sub

#End Region

#End Region

End Class
