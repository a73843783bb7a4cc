' Runs a borderless, shaped cursor window that glides toward a target on a timer, alongside
' FormUFOshape and FormUFOcarpet, and maps clicks and keys on it to a shared set of actions.
' FormUFOcursor_Paint cuts the window region to the chosen outline. LabelGiji_Paint draws the
' matching outline plus a symbol or a rotated arrow picked by LabelGiji.Tag. Timer2_Tick steps p1
' toward p2 and q1 toward q2, moves both windows, places the mouse pointer, recentres the carpet,
' and ends the run when p1 equals p2. Most settings are read as text from labels on Form1, and the
' handlers that test Initialized do nothing until it is True.
Imports System.Drawing.Drawing2D
Imports UFOcursor.HongliangSoft.Utilities
Partial Public Class FormUFOcursor
    Private dispX As Integer                        'スクリーンサイズのｘ座標幅取得用
    Private dispY As Integer                        'スクリーンサイズのｙ座標幅取得用
    Private workX As Integer                        'ワークエリアサイズのｘ座標幅取得用
    Private workY As Integer                        'ワークエリアサイズのｙ座標幅取得用
    Private workW As Integer                        'ワークエリアサイズのｘ座標幅取得用
    Private workH As Integer                        'ワークエリアサイズのｙ座標幅取得用
    ''' <summary>
    ''' Gates Timer2_Tick, which does nothing while this is False. The tick clears it when p1
    ''' reaches p2, and UFOchange and ARRIVAL also clear it. WarpProc only acts while it is False.
    ''' </summary>
    Private TimerSW As Boolean                      'Timer0制御用
    ''' <summary>
    ''' While True, WarpProc, MacroStartExit and UFOchange return at once. Arrival in Timer2_Tick,
    ''' ARRIVAL and kbARRIVAL clear it.
    ''' </summary>
    Private swIdou As Boolean                       'スマートムーヴワープモードの印
    ''' <summary>
    ''' Current top-left of this window. Timer2_Tick steps it toward p2 and assigns it to
    ''' Me.Location.
    ''' </summary>
    Private p1 As Point                             'スマートムーヴコントロール
    ''' <summary>
    ''' Target top-left of this window. p2Check keeps it inside Hani1..Hani2, and a run ends on the
    ''' tick that finds p1 equal to it.
    ''' </summary>
    Private p2 As Point                             'スマートムーヴコントロール
    ''' <summary>
    ''' Current top-left of FormUFOshape, stepped toward q2 with the same speed as p1.
    ''' </summary>
    Private q1 As Point
    ''' <summary>
    ''' Target top-left of FormUFOshape, kept inside Han21..Han22 by q2Check.
    ''' </summary>
    Private q2 As Point
    ''' <summary>
    ''' Base tick interval. SpeedChange sets Timer2_nanoSec.Interval to this times Transmission.
    ''' </summary>
    Private nanoSec As Integer                      'Form1.Timer1と同じ
    ''' <summary>
    ''' Timer2_Tick reloads it from Form1.LabelidouRyou on every moving tick. UDLR_proc sets it to 1
    ''' when Alt alone is held.
    ''' </summary>
    Public idouRyou As Integer
    ''' <summary>
    ''' Pixels moved per step on each axis, for both p1 and q1.
    ''' </summary>
    Private speed As Integer
    ''' <summary>
    ''' Number of ticks skipped between steps; thruCNT counts toward it in Timer2_Tick.
    ''' </summary>
    Private through As Integer
    Private thruCNT As Integer
    ''' <summary>
    ''' Chooses CursorShapeL (True) or CursorShapeS (False) in both paint handlers. When True,
    ''' Timer2_Tick may also place the pointer at the arrow's edge instead of the centre.
    ''' </summary>
    Private GijiDekaSW As Boolean                   '形状変更 FormUFOshape
    Private CycleCROSS As Boolean                   '回転のUFOcursor外枠
    Private ClockWorkSW As Boolean
    Private WarpSW As Boolean
'カーソルの色（形状表示用）
    Private CursorShapeL As String
    ''' <summary>
    ''' Outline code used when GijiDekaSW is False; only "4", "5" and "0" are drawn.
    ''' </summary>
    Private CursorShapeS As String
    Private CursorColor As Color
    Private CursorForeColor As Color
    ''' <summary>
    ''' Set by WarpProc. On the next tick that moves, q1 and p1 jump straight to q2 and p2, and the
    ''' flag is then cleared.
    ''' </summary>
    Private DoTheWarp As Boolean
    ''' <summary>
    ''' Each holds a code "1".."6": "1", "2", "3" are single left, middle and right clicks, and "4",
    ''' "5", "6" the double clicks. Click1 runs ClickProc, Click2 SpeedChange, Click3 sets "Drive",
    ''' Click4 MacroStartExit, Click5 UFOchange and Click6 WarpProc. When codes repeat, the first
    ''' match in the order Click1, Click3, Click2, Click5, Click4, Click6 wins.
    ''' </summary>
    Private Click1, Click2, Click3, Click4, Click5, Click6 As String
    ''' <summary>
    ''' Interval multiplier cycled through 1, 2, 4 and 8 by SpeedChange; a larger value means slower
    ''' ticks.
    ''' </summary>
    Private Transmission As Integer
    ''' <summary>
    ''' Click count of the latest MouseDown. It lets MMTimerDoubleClick_Elapsed tell that a second
    ''' click already arrived.
    ''' </summary>
    Private Eclicks As Integer
    ''' <summary>
    ''' "L", "M" or "R" from the latest MouseDown. Other buttons leave the previous value in place.
    ''' </summary>
    Private mouseButton As String
    ''' <summary>
    ''' Top-left and bottom-right bounds that p2Check applies to p2.
    ''' </summary>
    Private Hani1 As System.Drawing.Point            'ワークエリアサイズ用　左上
    Private Hani2 As System.Drawing.Point            'ワークエリアサイズ用　右下
    ''' <summary>
    ''' Top-left and bottom-right bounds that q2Check applies to q2.
    ''' </summary>
    Private Han21 As System.Drawing.Point            'ワークエリアサイズ用　左上　半サイ
    Private Han22 As System.Drawing.Point            'ワークエリアサイズ用　右下　半サイ
    ''' <summary>
    ''' Gate checked first by the paint handlers and by most action methods; while False they return
    ''' without effect.
    ''' </summary>
    Private Initialized As Boolean                  'シークレット用印
    ''' <summary>
    ''' Stops both timers before disposing them, so no tick or elapsed event runs against a closing
    ''' form.
    ''' </summary>
    Private Sub FormUFOcursor_FormClosing(ByVal sender As Object, _
ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Timer2_nanoSec.Stop()
        Me.MMTimerDoubleClick.Stop()
        Me.Timer2_nanoSec.Dispose()
        Me.MMTimerDoubleClick.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the window Region from its current width on every paint, cutting the form to the
    ''' selected outline. gw serves as both width and height, so the form is treated as square. A
    ''' shape code with no matching case leaves the previous Region in place.
    ''' </summary>
    Private Sub FormUFOcursor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If Initialized = False Then Return
        Dim frm As Form = DirectCast(sender, Form)
        Dim border As Integer
        Dim gw3 As Integer
        Dim gw As Integer = frm.Width
        border = 0
        gw3 = 0
        ' A type byte of 1 marks a point as a line point; &H81 also closes the outline, without which
        ' libgdiplus makes an empty region. GraphicsPath needs one type per point,
        ' so sp serves the 8-point outlines and sp2 the 4-point ones.
        Dim sp As Byte() = {1, 1, 1, 1, 1, 1, 1, &H81} 'ダミー
        Dim sp2 As Byte() = {1, 1, 1, &H81} 'ダミー
        Dim gp As System.Drawing.Drawing2D.GraphicsPath
        '描画品質
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        If GijiDekaSW = False Then '//////////////////////////////////////////////////////////////////////////////
            Select Case CursorShapeS
                Case "4"                 '四角の外形
                    Dim ptf As Point() = {New Point(CInt(0), CInt(0)), _
                    New Point(CInt(0), CInt(gw)), _
                    New Point(CInt(gw), CInt(gw)), _
                    New Point(CInt(gw), CInt(0))}
                    gp = New GraphicsPath(ptf, sp2)
                    frm.Region = New Region(gp)
                    gp.Dispose()
                    Exit Select
                Case "5"                                        '丸いプラスの外形
                    ' CInt rounds halves to even, so for gw = 25 the midpoint coordinate is 12,
                    ' not 13.
                    Dim ptf As Point() = {New Point(CInt(gw / 2), CInt(0)), _
                    New Point(CInt(0), CInt(gw / 2)), _
                    New Point(CInt(gw / 2), CInt(gw)), _
                    New Point(CInt(gw), CInt(gw / 2))}
                    gp = New GraphicsPath(ptf, sp2)
                    frm.Region = New Region(gp)
                    gp.Dispose()
                    Exit Select
                Case "0"        '丸い外形
                    gp = New System.Drawing.Drawing2D.GraphicsPath
                    gp.AddEllipse(New Rectangle(0, 0, gw, gw))
                    frm.Region = New System.Drawing.Region(gp)
                    gp.Dispose()
                    Exit Sub
            End Select
        Else '//////////////////////////////////////////////////////////////////////////////
            ' First pass derives the octagon geometry. gw2 = side/(2+√2) is the corner cut, and
            ' gw3 = gw2·√2 is the straight edge, so border·2 + gw3 spans the side. For gw = 100 in
            ' case "8": gw2 ≈ 29.29, border = 29, gw3 = 41, and 29·2 + 41 = 99.
            Select Case CursorShapeL
                Case "4"                 '四角の外形
                    border = CInt(gw / 3)
                    gw3 = 0
                    Exit Select
                ' These two shapes work from half the side. For gw = 100: gw2 ≈ 14.64, border =
                ' 15, and gw3 = CInt(20.71) = 21.
                Case "5", "9"            '丸プラスの外形、丸十字の外形
                    Dim gw2 As Double = 0
                    gw2 = gw / 2
                    gw2 = gw2 / (2 + 1.41421356)
                    border = CInt(gw2)
                    gw3 = CInt(gw2 * 1.41421356)
                    Exit Select
                Case "8"                 '丸い外形
                    Dim gw2 As Double = 0
                    gw2 = gw
                    gw2 = gw2 / (2 + 1.41421356)
                    border = CInt(gw2)
                    gw3 = CInt(gw2 * 1.41421356)
                    Exit Select
                Case "0"        '丸い外形
                    Dim gw2 As Double = 0
                    gw2 = gw
                    gw2 = gw2 / (2 + 1.41421356)
                    border = CInt(gw2)
                    gw3 = CInt(gw2 * 1.41421356)
                    Exit Select
            End Select
            '内側

            Select Case CursorShapeL
                Case "4"                                                '四角の外形
                    Dim ptb As Point() = {New Point(CInt(0), CInt(0)), _
                    New Point(CInt(0), CInt(gw)), _
                    New Point(CInt(gw), CInt(gw)), _
                    New Point(CInt(gw), CInt(0))}
                    gp = New GraphicsPath(ptb, sp2)
                    frm.Region = New Region(gp)
                    gp.Dispose()
                    Exit Select
                Case "5"                 '丸プラスの外形
                    Dim ptb As Point() = {New Point(CInt(gw / 2), CInt(0)), _
                    New Point(CInt(0), CInt(gw / 2)), _
                    New Point(CInt(gw / 2), CInt(gw)), _
                    New Point(CInt(gw), CInt(gw / 2))}
                    gp = New GraphicsPath(ptb, sp2)
                    frm.Region = New Region(gp)
                    gp.Dispose()
                    Exit Select
                ' For gw = 100 (border 15, gw3 21) the vertices are (50,0), (15,15), (0,50),
                ' (15,86), (50,100), (86,86), (100,50), (86,15). The four edge midpoints alternate
                ' with four points pulled in toward the centre.
                Case "9"                 '丸十字の外形
                    Dim ptb As Point() = {New Point(CInt(gw / 2), CInt(0)), _
                    New Point(CInt(border), CInt(border)), _
                    New Point(CInt(0), CInt(gw / 2)), _
                    New Point(CInt(border), CInt(gw / 2 + border + gw3)), _
                    New Point(CInt(gw / 2), CInt(gw)), _
                    New Point(CInt(gw / 2 + border + gw3), CInt(gw / 2 + border + gw3)), _
                    New Point(CInt(gw), CInt(gw / 2)), _
                    New Point(CInt(gw / 2 + border + gw3), CInt(border))}
                    gp = New GraphicsPath(ptb, sp)
                    frm.Region = New Region(gp)
                    gp.Dispose()
                    Exit Select
                ' For gw = 100 (border 29, gw3 41) the octagon runs through (29,0), (0,29),
                ' (0,70), (29,99), (70,99), (99,70), (99,29), (70,0).
                Case "8"                 '丸い外形
                    Dim ptb As Point() = {New Point(CInt(border * 1), CInt(0)), _
                    New Point(CInt(0), CInt(border * 1)), _
                    New Point(CInt(0), CInt(border * 1 + gw3)), _
                    New Point(CInt(border * 1), CInt(border * 2 + gw3)), _
                    New Point(CInt(border * 1 + gw3), CInt(border * 2 + gw3)), _
                    New Point(CInt(border * 2 + gw3), CInt(border * 1 + gw3)), _
                    New Point(CInt(border * 2 + gw3), CInt(border * 1)), _
                    New Point(CInt(border * 1 + gw3), CInt(0))}
                    gp = New GraphicsPath(ptb, sp)
                    frm.Region = New Region(gp)
                    gp.Dispose()
                    Exit Select
                Case "0"        '丸い外形
                    gp = New System.Drawing.Drawing2D.GraphicsPath
                    gp.AddEllipse(New Rectangle(0, 0, gw, gw))
                    frm.Region = New System.Drawing.Region(gp)
                    gp.Dispose()
                    Exit Sub
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Draws what the user sees on the label: a 1-pixel outline matching the region that
    ''' FormUFOcursor_Paint cut, and in large mode a symbol or arrow. Coordinates stop at gw - 1 so
    ''' the line stays on the label's pixels 0..gw-1. lbl.Width serves as both width and height.
    ''' </summary>
    Private Sub LabelGiji_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        If Initialized = False Then Return
        Dim lbl As Label = DirectCast(sender, Label)
        ''''描画品質''''
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        Dim border, gw3 As Integer
        Dim gw As Integer = lbl.Width
        border = 0
        gw3 = 0
        ' The label's own border is turned off, so the only visible edge is the one drawn here.
        lbl.BorderStyle = BorderStyle.None
        ' Small mode draws only the outline of CursorShapeS, with no symbol.
        If GijiDekaSW = False Then '//////////////////////////////////////////////////////////////////////////////
            Dim pbords = New System.Drawing.Pen(System.Drawing.Brushes.Black)
            With pbords
                .Width = 1.0F
                .Alignment = System.Drawing.Drawing2D.PenAlignment.Inset
            End With
            e.Graphics.ResetTransform()
            Select Case CursorShapeS
                Case "4"
                    Dim ptb As System.Drawing.Point() = {New Point(CInt(0), CInt(0)), _
                   New Point(CInt(0), CInt(gw - 1)), _
                   New Point(CInt(gw - 1), CInt(gw - 1)), _
                   New Point(CInt(gw - 1), CInt(0))}
                    e.Graphics.DrawPolygon(pbords, ptb)
                    Exit Select
                Case "5"
                    Dim ptb As System.Drawing.Point() = {New Point(CInt(gw / 2), CInt(1)), _
                   New Point(CInt(1), CInt(gw / 2)), _
                   New Point(CInt(gw / 2), CInt(gw - 1)), _
                   New Point(CInt(gw - 1), CInt(gw / 2))}
                    e.Graphics.DrawPolygon(pbords, ptb)
                    Exit Select
                Case "0"        '丸い外形
                    ' The circle is inset by 1 on each side (size gw - 2) so the whole stroke fits
                    ' inside the elliptic region.
                    e.Graphics.DrawEllipse(pbords, 1, 1, gw - 2, gw - 2)
                    Exit Select
            End Select
            e.Graphics.ResetTransform()
            pbords.Dispose()
        Else '//////////////////////////////////////////////////////////////////////////////
            ' Same border and gw3 derivation as in FormUFOcursor_Paint, so the drawn outline
            ' follows the region.
            Select Case CursorShapeL
                Case "4"                        '四角の外形
                    border = CInt(gw / 3)
                    gw3 = 0
                    Exit Select
                Case "5", "9"                         '丸プラスの外形、丸十字の外形
                    Dim gw2 As Double = 0
                    gw2 = gw / 2
                    gw2 = gw2 / (2 + 1.41421356)
                    border = CInt(gw2)
                    gw3 = CInt(gw2 * 1.41421356)
                    Exit Select
                Case "8"                 '丸い外形
                    Dim gw2 As Double = 0
                    gw2 = gw
                    gw2 = gw2 / (2 + 1.41421356)
                    border = CInt(gw2)
                    gw3 = CInt(gw2 * 1.41421356)
                    Exit Select
                Case "0"        '丸い外形
                    Dim gw2 As Double = 0
                    gw2 = gw
                    gw2 = gw2 / (2 + 1.41421356)
                    border = CInt(gw2)
                    gw3 = CInt(gw2 * 1.41421356)
                    Exit Select
            End Select
            Dim pbord = New System.Drawing.Pen(System.Drawing.Brushes.Black)
            With pbord
                .Width = 1.0F
                .Alignment = System.Drawing.Drawing2D.PenAlignment.Inset
            End With
            e.Graphics.ResetTransform()
            ' The "9" and "8" outlines subtract 1 or 2 from their far coordinates so the stroke
            ' lands on pixels inside the label rather than on coordinate gw.
            Select Case CursorShapeL                                        '新しく描画
                Case "4"
                    Dim ptb As System.Drawing.Point() = {New Point(CInt(0), CInt(0)), _
                    New Point(CInt(0), CInt(gw - 1)), _
                    New Point(CInt(gw - 1), CInt(gw - 1)), _
                    New Point(CInt(gw - 1), CInt(0))}
                    e.Graphics.DrawPolygon(pbord, ptb)
                    Exit Select
                Case "5"
                    Dim ptb As System.Drawing.Point() = {New Point(CInt(gw / 2), CInt(1)), _
                    New Point(CInt(1), CInt(gw / 2)), _
                    New Point(CInt(gw / 2), CInt(gw - 1)), _
                    New Point(CInt(gw - 1), CInt(gw / 2))}
                    e.Graphics.DrawPolygon(pbord, ptb)
                    Exit Select
                Case "9"
                    Dim ptb As System.Drawing.Point() = {New Point(CInt(gw / 2), CInt(1)), _
                    New Point(CInt(0) + border, border + 1), _
                    New Point(CInt(1), CInt(gw / 2)), _
                    New Point(CInt(0) + border, CInt(gw / 2 + border + gw3 - 1)), _
                    New Point(CInt(gw / 2), CInt(gw - 1)), _
                    New Point(CInt(gw / 2 + border + gw3 - 1), CInt(gw / 2 + border + gw3 - 1)), _
                    New Point(CInt(gw - 1), CInt(gw / 2)), _
                    New Point(CInt(gw / 2 + border + gw3), CInt(border + 1))}
                    e.Graphics.DrawPolygon(pbord, ptb)
                    Exit Select
                Case "8"
                    Dim ptb As System.Drawing.Point() = {New Point(CInt(border * 1), CInt(0)), _
                    New Point(CInt(0), CInt(border * 1)), _
                    New Point(CInt(0), CInt(border * 1 + gw3 - 2)), _
                    New Point(CInt(border * 1 - 1), CInt(border * 2 + gw3 - 2)), _
                    New Point(CInt(border * 1 + gw3 - 1), CInt(border * 2 + gw3 - 2)), _
                    New Point(CInt(border * 2 + gw3 - 2), CInt(border * 1 + gw3 - 2)), _
                    New Point(CInt(border * 2 + gw3 - 2), CInt(border * 1)), _
                    New Point(CInt(border * 1 + gw3 - 1), CInt(0))}
                    e.Graphics.DrawPolygon(pbord, ptb)
                    Exit Select
                Case "0"        '丸い外形
                    e.Graphics.DrawEllipse(pbord, 1, 1, gw - 2, gw - 2)
                    Exit Select
            End Select
            pbord.Dispose()
            e.Graphics.ResetTransform()
            ' A symbol is drawn unless LabelCursorChar is "N" and Tag is empty. Or evaluates both
            ' sides, so a Tag of Nothing throws here even when the first test is already True.
            If Not Form1.LabelCursorChar.Text = "N" Or _
            Not lbl.Tag.ToString = "" Then
                Dim B As SolidBrush = New SolidBrush(lbl.ForeColor)
                ' Stroke width scales with the label: gw = 100 gives an 8-pixel pen, or 7.5 for
                ' the diamond outline "5", whose inside is narrower.
                Dim pbrs As System.Drawing.Pen = New System.Drawing.Pen(B, gw * 0.08F)
                If CursorShapeL = "5" Then pbrs.Dispose() : pbrs = New System.Drawing.Pen(B, gw * 0.075F)
                With pbrs
                    .Alignment = System.Drawing.Drawing2D.PenAlignment.Inset
                End With
                e.Graphics.ResetTransform()
                ' Each symbol has a smaller variant for the diamond outline "5" so that it fits
                ' between the sloping edges.
                Select Case lbl.Tag.ToString
                    Case "◎"
                        If CursorShapeL = "5" Then
                            ' Each offset is half the space the size leaves free, so the rings are
                            ' centred: 0.175 + 0.65 + 0.175 = 1. For gw = 100, CInt rounds 17.5 to
                            ' 18 and 12.5 to 12.
                            Dim rc As New Rectangle(0, 0, CInt(gw * 0.65F), CInt(gw * 0.65F))
                            rc.Offset(CInt(gw * 0.175F), CInt(gw * 0.175F))
                            e.Graphics.DrawEllipse(pbrs, rc)

                            Dim rc2 As New Rectangle(0, 0, CInt(gw * 0.35F), CInt(gw * 0.35F))
                            rc2.Offset(CInt(gw * 0.325F), CInt(gw * 0.325F))
                            e.Graphics.DrawEllipse(pbrs, rc2)
                        Else
                            Dim rc As New Rectangle(0, 0, CInt(gw * 0.75F), CInt(gw * 0.75F))
                            rc.Offset(CInt(gw * 0.125F), CInt(gw * 0.125F))
                            e.Graphics.DrawEllipse(pbrs, rc)

                            Dim rc2 As New Rectangle(0, 0, CInt(gw * 0.4F), CInt(gw * 0.4F))
                            rc2.Offset(CInt(gw * 0.3F), CInt(gw * 0.3F))
                            e.Graphics.DrawEllipse(pbrs, rc2)
                        End If
                    Case "□"
                        If CursorShapeL = "5" Then
                            Dim rc As New Rectangle(0, 0, CInt(gw * 0.5F), CInt(gw * 0.5F))
                            rc.Offset(CInt(gw * 0.25F), CInt(gw * 0.25F))
                            e.Graphics.DrawRectangle(pbrs, rc)
                        Else
                            Dim rc As New Rectangle(0, 0, CInt(gw * 0.6F), CInt(gw * 0.6F))
                            rc.Offset(CInt(gw * 0.2F), CInt(gw * 0.2F))
                            e.Graphics.DrawRectangle(pbrs, rc)
                        End If
                    Case "■"
                        If CursorShapeL = "5" Then
                            Dim rc As New Rectangle(0, 0, CInt(gw * 0.5F), CInt(gw * 0.5F))
                            rc.Offset(CInt(gw * 0.25F), CInt(gw * 0.25F))
                            e.Graphics.FillRectangle(B, rc)
                        Else
                            Dim rc As New Rectangle(0, 0, CInt(gw * 0.6F), CInt(gw * 0.6F))
                            rc.Offset(CInt(gw * 0.2F), CInt(gw * 0.2F))
                            e.Graphics.FillRectangle(B, rc)
                        End If
                    Case "◆"
                        If CursorShapeL = "5" Then
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.5F), CInt(gw * 0.3F)), _
New Point(CInt(gw * 0.3F), CInt(gw * 0.5F)), _
New Point(CInt(gw * 0.5F), CInt(gw * 0.7F)), _
New Point(CInt(gw * 0.7F), CInt(gw * 0.5F))}
                            e.Graphics.FillPolygon(B, pdf)
                        Else
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.5F), CInt(gw * 0.2F)), _
    New Point(CInt(gw * 0.2F), CInt(gw * 0.5F)), _
    New Point(CInt(gw * 0.5F), CInt(gw * 0.8F)), _
    New Point(CInt(gw * 0.8F), CInt(gw * 0.5F))}
                            e.Graphics.FillPolygon(B, pdf)
                        End If
                    Case "▼"
                        If CursorShapeL = "5" Then
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.25F), CInt(gw * 0.35F)), _
New Point(CInt(gw * 0.75F), CInt(gw * 0.35F)), _
New Point(CInt(gw * 0.5F), CInt(gw * 0.75F))}
                            e.Graphics.FillPolygon(B, pdf)
                        Else
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.2F), CInt(gw * 0.3F)), _
       New Point(CInt(gw * 0.8F), CInt(gw * 0.3F)), _
       New Point(CInt(gw * 0.5F), CInt(gw * 0.8F))}
                            e.Graphics.FillPolygon(B, pdf)
                        End If
                    Case "▽"
                        If CursorShapeL = "5" Then
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.25F), CInt(gw * 0.35F)), _
New Point(CInt(gw * 0.75F), CInt(gw * 0.35F)), _
New Point(CInt(gw * 0.5F), CInt(gw * 0.75F))}
                            e.Graphics.DrawPolygon(pbrs, pdf)
                        Else
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.2F), CInt(gw * 0.3F)), _
       New Point(CInt(gw * 0.8F), CInt(gw * 0.3F)), _
       New Point(CInt(gw * 0.5F), CInt(gw * 0.8F))}
                            e.Graphics.DrawPolygon(pbrs, pdf)
                        End If
                    ' The five points visit every second vertex of a pentagram. FillMode.Winding
                    ' also fills the central pentagon, which alternate filling would leave empty.
                    Case "★"
                        If CursorShapeL = "5" Then
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.5F), CInt(gw * 0.2F)), _
New Point(CInt(gw * 0.322F), CInt(gw * 0.742F)), _
New Point(CInt(gw * 0.784F), CInt(gw * 0.407F)), _
New Point(CInt(gw * 0.216F), CInt(gw * 0.407F)), _
New Point(CInt(gw * 0.678F), CInt(gw * 0.742F))}
                            e.Graphics.FillPolygon(B, pdf, FillMode.Winding)
                        Else
                            Dim pdf = New System.Drawing.Point() {New Point(CInt(gw * 0.5F), CInt(gw * 0.1F)), _
       New Point(CInt(gw * 0.263F), CInt(gw * 0.821F)), _
       New Point(CInt(gw * 0.88F), CInt(gw * 0.375F)), _
       New Point(CInt(gw * 0.12F), CInt(gw * 0.375F)), _
       New Point(CInt(gw * 0.737F), CInt(gw * 0.821F))}
                            e.Graphics.FillPolygon(B, pdf, FillMode.Winding)
                        End If
                    ' Two horizontal and two vertical strokes, placed symmetrically about the
                    ' centre.
                    Case "♯"
                        If CursorShapeL = "5" Then
                            e.Graphics.DrawLine(pbrs, gw * 0.25F, gw * 0.4F, gw * 0.75F, gw * 0.4F)
                            e.Graphics.DrawLine(pbrs, gw * 0.25F, gw * 0.6F, gw * 0.75F, gw * 0.6F)
                            e.Graphics.DrawLine(pbrs, gw * 0.4F, gw * 0.25F, gw * 0.4F, gw * 0.75F)
                            e.Graphics.DrawLine(pbrs, gw * 0.6F, gw * 0.25F, gw * 0.6F, gw * 0.75F)
                        Else
                            e.Graphics.DrawLine(pbrs, gw * 0.2F, gw * 0.35F, gw * 0.8F, gw * 0.35F)
                            e.Graphics.DrawLine(pbrs, gw * 0.2F, gw * 0.65F, gw * 0.8F, gw * 0.65F)
                            e.Graphics.DrawLine(pbrs, gw * 0.35F, gw * 0.2F, gw * 0.35F, gw * 0.8F)
                            e.Graphics.DrawLine(pbrs, gw * 0.65F, gw * 0.2F, gw * 0.65F, gw * 0.8F)
                        End If
                    ' Any other Tag, including the eight arrow glyphs, draws a polygon chosen by
                    ' Form1.LabelCursorChar: "A", "T" or "C". Any other letter keeps the tiny
                    ' default triangle. Shapes are laid out from -50 to 50 times sgwF around the
                    ' origin, with the tip pointing up-left.
                    Case Else
                        '"↖"      'ラベル設定の場合
                        If Form1.LabelCursorChar.Text = "N" Then Exit Select
                        ' sgwF maps the shape's 100-unit box onto the label width; sgwb is the
                        ' later drawing scale.
                        Dim sgwF As Single = lbl.Width / 100.0
                        Dim sgwb As Single = (lbl.Width / 100.0) * 0.9F
                        ' The label text must convert to Boolean ("True"/"False"); other text
                        ' throws InvalidCastException.
                        If Form1.LabelCursorCharBigger.Text Then
                            sgwb = sgwb * 1.5F
                        End If
                        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                        Dim ptb As System.Drawing.Point() = {New Point(0, 0), _
                    New Point(1, 0), _
                    New Point(0, 1)}
                        Select Case Form1.LabelCursorChar.Text
                            Case "A"
                                ReDim ptb(8)           'SHAPE "A"
                                ptb = {New Point(CInt(-sgwF * 50), CInt(-sgwF * 50)), _
                               New Point(CInt(-sgwF * 2), CInt(-sgwF * 40)), _
                               New Point(CInt(-sgwF * 2), CInt(-sgwF * 35)), _
                               New Point(CInt(-sgwF * 20), CInt(-sgwF * 30)), _
                               New Point(CInt(sgwF * 50), CInt(sgwF * 40)), _
                               New Point(CInt(sgwF * 40), CInt(sgwF * 50)), _
                               New Point(CInt(-sgwF * 30), CInt(-sgwF * 20)), _
                               New Point(CInt(-sgwF * 35), CInt(-sgwF * 2)), _
                               New Point(CInt(-sgwF * 40), CInt(-sgwF * 2))}
                            Case "T"                  'SHAPE "T"
                                ReDim ptb(2)
                                ptb = {New Point(CInt(-sgwF * 40), CInt(-sgwF * 40)), _
    New Point(CInt(sgwF * 60), CInt(-sgwF * 10)), _
    New Point(CInt(-sgwF * 10), CInt(sgwF * 60))}
                            Case "C"                  'SHAPE "C"
                                ReDim ptb(3)
                                ptb = {New Point(CInt(-sgwF * 45), CInt(-sgwF * 45)), _
    New Point(CInt(sgwF * 55), CInt(-sgwF * 5)), _
    New Point(CInt(sgwF * 10), CInt(sgwF * 10)), _
    New Point(CInt(-sgwF * 5), CInt(sgwF * 55))}
                        End Select
                        Dim routra As System.Drawing.Drawing2D.GraphicsPath = New System.Drawing.Drawing2D.GraphicsPath()
                        routra.AddPolygon(ptb)
                        e.Graphics.ResetTransform()
                        ' Moves the origin to the label centre so the shape, defined around (0,0),
                        ' rotates about the middle.
                        e.Graphics.TranslateTransform(CSng((lbl.Width) / 2), CSng((lbl.Height) / 2))

                        ' Positive GDI+ angles turn clockwise on screen. Starting from the up-left
                        ' base shape, "←" turns 45° counter-clockwise, "↙" 90°, and so on; "↖"
                        ' needs no turn. An unlisted Tag leaves the shape unrotated.
                        Select Case lbl.Tag.ToString
                            Case "↖"
                            Case "←"
                                e.Graphics.RotateTransform(-45.0F)
                            Case "↙"
                                e.Graphics.RotateTransform(-90.0F)
                            Case "↓"
                                e.Graphics.RotateTransform(-135.0F)
                            Case "↘"
                                e.Graphics.RotateTransform(180.0F)
                            Case "→"
                                e.Graphics.RotateTransform(135.0F)
                            Case "↗"
                                e.Graphics.RotateTransform(90.0F)
                            Case "↑"
                                e.Graphics.RotateTransform(45.0F)
                        End Select
                        ' Shrinks the arrow to fit inside each outline. At width 100, with Bigger
                        ' off and outline "8", sgwb = 0.9 × 0.9 = 0.81. The tip at (-50,-50) then
                        ' lands about 40 pixels up and left of the centre.
                        Select Case CursorShapeL                                                    '小さくする
                            Case "4"
                            Case "5"
                                sgwb = sgwb * 0.7F
                            Case "9"
                                sgwb = sgwb * 0.85F
                            Case Else
                                sgwb = sgwb * 0.9F
                        End Select

                        ' The transforms are prepended, so each point is scaled first, then
                        ' rotated, then moved to the centre.
                        e.Graphics.ScaleTransform(sgwb, sgwb)
                        e.Graphics.FillPath(B, routra)
                        ' Resets the transform so the outer ResetTransform and any later drawing
                        ' start from identity.
                        e.Graphics.ResetTransform()
                        routra.Dispose()
                End Select
                e.Graphics.ResetTransform()
                pbrs.Dispose()
                B.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the button and click count. On a first click it arms MMTimerDoubleClick; on a second
    ''' it cancels the timer and runs that button's double-click action (codes "4", "5", "6"). In
    ''' each Select Case True, a match on Click1 does nothing and blocks the later cases.
    ''' </summary>
    Private Sub Label1_MouseDown(ByVal sender As Object, _
    ByVal e As MouseEventArgs) Handles LabelGiji.MouseDown
        Dim mova As Boolean = False
        Dim meb As Object = LabelGiji.Tag
        If meb = "←" OrElse meb = "↑" OrElse meb = "→" OrElse meb = "↓" OrElse _
                           meb = "↖" OrElse meb = "↗" OrElse meb = "↘" OrElse meb = "↙" Then
            mova = True
        End If
        Eclicks = e.Clicks
        Select Case e.Button
            Case Windows.Forms.MouseButtons.Left
                mouseButton = "L"
            Case Windows.Forms.MouseButtons.Middle
                mouseButton = "M"
            Case Windows.Forms.MouseButtons.Right
                mouseButton = "R"
        End Select
        ' The timer decides later whether this click stands alone. MMTimerDoubleClick_Elapsed
        ' drops it if Eclicks has become 2 in the meantime.
        If e.Clicks = 1 Then
            MMTimerDoubleClick.Enabled = True
            MMTimerDoubleClick.Start()
        End If
        If e.Clicks = 2 Then
            MMTimerDoubleClick.Stop()
            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left
                    Select Case True
                        Case Click1 = "4"
                        Case Click3 = "4"
                            FormUFOshape.Labelsw.Text = "Drive"
                        Case Click2 = "4"
                            SpeedChange()
                        Case Click5 = "4"
                            UFOchange()
                        Case Click4 = "4"
                            MacroStartExit()
                        Case Click6 = "4"
                            WarpProc()
                    End Select
                    Exit Select
                Case Windows.Forms.MouseButtons.Middle
                    Select Case True
                        Case Click1 = "5"
                        Case Click3 = "5"
                            FormUFOshape.Labelsw.Text = "Drive"
                        Case Click2 = "5"
                            SpeedChange()
                        Case Click5 = "5"
                            UFOchange()
                        Case Click4 = "5"
                            MacroStartExit()
                        Case Click6 = "5"
                            WarpProc()
                    End Select
                    Exit Select
                Case Windows.Forms.MouseButtons.Right
                    Select Case True
                        Case Click1 = "6"
                        Case Click3 = "6"
                            FormUFOshape.Labelsw.Text = "Drive"
                        Case Click2 = "6"
                            SpeedChange()
                        Case Click5 = "6"
                            UFOchange()
                        Case Click4 = "6"
                            MacroStartExit()
                        Case Click6 = "6"
                            WarpProc()
                    End Select
                    Exit Select
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Runs the single-click action for the button recorded by MouseDown (codes "1", "2", "3").
    ''' Stopping first makes each armed timer fire once. When Form1.Label_ClickMouseUP is True, the
    ''' Click1 case still matches but does nothing, leaving ClickProc to Label1_MouseUp.
    ''' </summary>
    Private Sub MMTimerDoubleClick_Elapsed(ByVal sender As Object, ByVal e As EventArgs) Handles MMTimerDoubleClick.Elapsed
        MMTimerDoubleClick.Stop()
        ' A second click that came before expiry has already run its action in Label1_MouseDown.
        If Eclicks = 2 Then
            Exit Sub
        End If
        Select Case mouseButton
            Case "L"
                Select Case True
                    Case Click1 = "1"
                        If Not CBool(Form1.Label_ClickMouseUP.Text) Then
                            ClickProc()
                        End If
                    Case Click3 = "1"
                        FormUFOshape.Labelsw.Text = "Drive"
                    Case Click2 = "1"
                        SpeedChange()
                    Case Click5 = "1"
                        UFOchange()
                    Case Click4 = "1"
                        MacroStartExit()
                    Case Click6 = "1"
                        WarpProc()
                End Select
                Exit Select
            Case "M"
                Select Case True
                    Case Click1 = "2"
                        If Not CBool(Form1.Label_ClickMouseUP.Text) Then
                            ClickProc()
                        End If
                    Case Click3 = "2"
                        FormUFOshape.Labelsw.Text = "Drive"
                    Case Click2 = "2"
                        SpeedChange()
                    Case Click5 = "2"
                        UFOchange()
                    Case Click4 = "2"
                        MacroStartExit()
                    Case Click6 = "2"
                        WarpProc()
                End Select
                Exit Select
            Case "R"
                Select Case True
                    Case Click1 = "3"
                        If Not CBool(Form1.Label_ClickMouseUP.Text) Then
                            ClickProc()
                        End If
                    Case Click3 = "3"
                        FormUFOshape.Labelsw.Text = "Drive"
                    Case Click2 = "3"
                        SpeedChange()
                    Case Click5 = "3"
                        UFOchange()
                    Case Click4 = "3"
                        MacroStartExit()
                    Case Click6 = "3"
                        WarpProc()
                End Select
                Exit Select
        End Select
    End Sub
    ''' <summary>
    ''' Acts only when Form1.Label_ClickMouseUP converts to True. It then runs ClickProc on release
    ''' of a single click whose button code matches Click1, without waiting for the double-click
    ''' timer.
    ''' </summary>
    Private Sub Label1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles LabelGiji.MouseUp
        If Not CBool(Form1.Label_ClickMouseUP.Text) Then Exit Sub
        If Eclicks = 1 Then
            Select Case e.Button
                Case Windows.Forms.MouseButtons.Left
                    Select Case True
                        Case Click1 = "1"
                            ClickProc()
                    End Select
                    Exit Select
                Case Windows.Forms.MouseButtons.Middle
                    Select Case True
                        Case Click1 = "2"
                            ClickProc()
                    End Select
                    Exit Select
                Case Windows.Forms.MouseButtons.Right
                    Select Case True
                        Case Click1 = "3"
                            ClickProc()
                    End Select
                    Exit Select
            End Select
        End If
        If Eclicks = 2 Then
        End If
    End Sub
    ''' <summary>
    ''' Starts a warp only when swIdou and TimerSW are both False, WarpSW is on, and the label shows
    ''' one of the eight arrows. It calls ClickProc and sets DoTheWarp, which stays set until
    ''' Timer2_Tick next runs with TimerSW True.
    ''' </summary>
    Sub WarpProc()
        If Initialized = False Then Return
        If swIdou = True Then
            Exit Sub
        End If
        Dim mova As Boolean = False
        Dim meb As Object = LabelGiji.Tag
        If meb = "←" OrElse meb = "↑" OrElse meb = "→" OrElse meb = "↓" OrElse _
                                        meb = "↖" OrElse meb = "↗" OrElse meb = "↘" OrElse meb = "↙" Then
            mova = True
        End If
        If TimerSW = False Then
            If WarpSW Then
                If mova Then
                    ClickProc()
                    DoTheWarp = True
                Else
                    Exit Sub
                End If
            End If
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Cycles Transmission 1 → 2 → 4 → 8 → 1, shows it on Form1 and in the speed meters, and
    ''' stretches the tick interval; with nanoSec = 10, Transmission 4 gives 40. A Transmission
    ''' outside these four values stays as it is, and the interval still becomes nanoSec times it.
    ''' </summary>
    Public Sub SpeedChange()
        If Initialized = False Then Return
        Select Case Transmission
            Case 1
                Transmission = 2
            Case 2
                Transmission = 4
            Case 4
                Transmission = 8
            Case 8
                Transmission = 1
        End Select
        Form1.LabelTransmission.Text = Transmission.ToString
        SpeedMeter()
        Timer2_nanoSec.Interval = nanoSec * Transmission
    End Sub
    ''' <summary>
    ''' Toggles FormMacro. From Minimized it maximizes the macro form on top and closes the shape,
    ''' carpet and this form; from Maximized it minimizes it. Any other window state is left
    ''' untouched.
    ''' </summary>
    Sub MacroStartExit()
        If Initialized = False Then Return
        If swIdou = True Then
            Exit Sub
        End If
        Select Case FormMacro.WindowState
            Case FormWindowState.Minimized
                FormMacro.LabelMacroStartSW.Text = "UFOcursor"
                FormMacro.TopMost = True
                FormMacro.WindowState = FormWindowState.Maximized
                FormUFOshape.Close()
                FormUFOshape.Dispose()
                FormUFOcarpet.Close()
                FormUFOcarpet.Dispose()
                ' This form is closed and disposed before FormMacro.Activate, so nothing after
                ' this point may touch its members.
                Me.Close()
                Me.Dispose()
                FormMacro.Activate()
            Case FormWindowState.Maximized
                FormMacro.WindowState = FormWindowState.Minimized
        End Select
    End Sub
    ''' <summary>
    ''' Hands control to the scanner. It stores the carpet's top-left and centre on Form1, hides
    ''' Form1, closes the shape form and this form, shows FormUFOscanner on top, and sends "Scanner"
    ''' to the carpet.
    ''' </summary>
    Sub UFOchange()
        If Initialized = False Then Return
        If swIdou = True Then
            Exit Sub
        End If
        TimerSW = False
        Form1.LabelcarpetX.Text = FormUFOcarpet.Location.X
        Form1.LabelcarpetY.Text = FormUFOcarpet.Location.Y
        ' The centre is the position plus half the size. A carpet at (200,300), 100 wide and 60
        ' high, gives 250 and 330.
        Form1.LabelcursorX.Text = FormUFOcarpet.Location.X + FormUFOcarpet.Width / 2
        Form1.LabelcursorY.Text = FormUFOcarpet.Location.Y + FormUFOcarpet.Height / 2
        Form1.Label_LordOfCarpet.Text = "Scanner"
        Form1.WindowState = FormWindowState.Minimized
        Form1.TopMost = False
        Form1.Visible = False
        FormUFOshape.Close()
        FormUFOshape.Dispose()
        ' Close and Dispose come before Visible, so the lines after them act on the fresh default
        ' instance that Visual Basic supplies once the old one is disposed.
        FormUFOscanner.Close()
        FormUFOscanner.Dispose()
        FormUFOscanner.Visible = True
        FormUFOscanner.TopMost = True
        FormUFOscanner.WindowState = FormWindowState.Normal
        Me.WindowState = FormWindowState.Minimized
        Me.TopMost = False
        Me.Visible = False
        FormUFOcarpet.Labelsw.Text = "Scanner"
        Me.Close()
        Me.Dispose()
        FormUFOcarpet.UFOcarpetMessage("Scanner")
    End Sub
    ''' <summary>
    ''' Shows Transmission as a bar glyph, tallest for 1 and lowest for 8, on FormUFOshape's centre
    ''' button Tag and on the carpet label. When the matching Form1 switch is off, each shows a
    ''' blank instead. Both switches are label text converted to Boolean.
    ''' </summary>
    Private Sub SpeedMeter()
        If Initialized = False Then Return
        ' FormUFOshape.Tag carries the current Transmission as text.
        FormUFOshape.Tag = Transmission.ToString
        If Form1.LabelUFOSpeedMeter.Text Then
            Select Case Transmission
                Case 1
                    FormUFOshape.ExButtonCenter.Tag = "█"
                Case 2
                    FormUFOshape.ExButtonCenter.Tag = "▆"
                Case 4
                    FormUFOshape.ExButtonCenter.Tag = "▃"
                Case 8
                    FormUFOshape.ExButtonCenter.Tag = "▂"
            End Select
        Else
            FormUFOshape.ExButtonCenter.Tag = " "
        End If
        If Form1.LabelCarpetSpeedMeter.Text Then
            Select Case Transmission
                Case 1
                    FormUFOcarpet.LabelSpeedMeter.Text = "█"
                Case 2
                    FormUFOcarpet.LabelSpeedMeter.Text = "▆"
                Case 4
                    FormUFOcarpet.LabelSpeedMeter.Text = "▃"
                Case 8
                    FormUFOcarpet.LabelSpeedMeter.Text = "▂"
            End Select
        Else
            FormUFOcarpet.LabelSpeedMeter.Text = " "
        End If
        FormUFOshape.ExButtonCenter.Text = FormUFOshape.ExButtonCenter.Tag.ToString
        FormUFOshape.ExButtonCenter.Text = ""
    End Sub
    ''' <summary>
    ''' Parks everything after a run. It stops ticking, hides Form1, the shape and this form, leaves
    ''' the carpet visible but minimized on top with status "stop", and clears swIdou.
    ''' </summary>
    Sub ARRIVAL()
        TimerSW = False
        Form1.WindowState = FormWindowState.Minimized
        Form1.TopMost = False
        Form1.Visible = False
        FormUFOcarpet.Visible = True
        FormUFOcarpet.WindowState = FormWindowState.Minimized
        FormUFOcarpet.TopMost = True
        FormUFOshape.WindowState = FormWindowState.Minimized
        FormUFOshape.TopMost = False
        FormUFOshape.Visible = False
        Me.WindowState = FormWindowState.Minimized
        Me.TopMost = False
        Me.Visible = False
        FormUFOcarpet.Labelsw.Text = "stop"
        swIdou = False
    End Sub
    ''' <summary>
    ''' Called when the arrow pressed matches the current direction. A running move is ended through
    ''' kbARRIVAL; otherwise MovingProc starts one toward sw.
    ''' </summary>
    Sub ArrivalOrMoving(ByVal sw As String)
        If TimerSW Then
            kbARRIVAL()
        Else
            MovingProc(sw, True)
        End If
    End Sub
    ''' <summary>
    ''' Sets both targets to the current positions. The next tick then finds p1 = p2 and finishes
    ''' with "limit", and the windows stop where they are.
    ''' </summary>
    Sub kbARRIVAL()
        p2 = p1
        q2 = q1
        FormUFOcarpet.Labelsw.Text = "limit"
        swIdou = False
    End Sub
    ''' <summary>
    ''' Each moving tick does the following: finish if p1 has arrived, honour the skip count, step
    ''' q1 then p1, move both windows, place the pointer, recentre the carpet, and reload idouRyou.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2_nanoSec.Tick
        If TimerSW = False Then
            Exit Sub
        Else
            ' Arrival is tested before stepping, so it is noticed one tick after p1 reaches p2. q1
            ' stops wherever it is at that moment, even if it has not reached q2.
            If p1.X = p2.X And p1.Y = p2.Y Then
                TimerSW = False
                '"limit" カーソルが到着して止まっていることを示す
                FormUFOshape.Labelsw.Text = "limit"
                Form1.Labelsw.Text = "limit"
                FormUFOcarpet.Labelsw.Text = "limit"
                swIdou = False
                ' Stores the carpet's top-left and centre on Form1, in the same way UFOchange
                ' does.
                Form1.LabelcarpetX.Text = FormUFOcarpet.Location.X
                Form1.LabelcarpetY.Text = FormUFOcarpet.Location.Y
                Form1.LabelcursorX.Text = FormUFOcarpet.Location.X + FormUFOcarpet.Width / 2
                Form1.LabelcursorY.Text = FormUFOcarpet.Location.Y + FormUFOcarpet.Height / 2
                Exit Sub
            End If
            ' With through = 2, thruCNT is 1 after a step. The next tick raises it to 2 and
            ' returns; the one after reaches 3 and steps. So a step happens every second tick, and
            ' through = 0 steps on every tick.
            thruCNT = thruCNT + 1
            If thruCNT <= through Then                                        'スルー速度調整
                Exit Sub
            End If
            thruCNT = 1
            ' Each axis moves speed pixels toward its target and snaps onto it when the next step
            ' would reach or pass it. For example, q1.X = 100, q2.X = 112 and speed 5 give 105,
            ' 110, 112. X and Y are handled separately, so a diagonal run can finish one axis
            ' first.
            If q1.X <> q2.X Then                           '差がゼロでなければ
                If q1.X > q2.X Then                        '開始座標が正
                    If (q1.X - speed) <= q2.X Then            'スピードぶん進めるか?
                        q1.X = q2.X                              '終点到着
                    Else
                        q1.X = q1.X - speed
                    End If
                Else                                       '開始座標がマイナス
                    If (q1.X + speed) >= q2.X Then            'スピードぶん戻せるか?
                        q1.X = q2.X                              '終点到着
                    Else
                        q1.X = q1.X + speed
                    End If
                End If
            End If
            If q1.Y <> q2.Y Then
                If q1.Y > q2.Y Then
                    If (q1.Y - speed) <= q2.Y Then
                        q1.Y = q2.Y
                    Else
                        q1.Y = q1.Y - speed
                    End If
                Else
                    If (q1.Y + speed) >= q2.Y Then
                        q1.Y = q2.Y
                    Else
                        q1.Y = q1.Y + speed
                    End If
                End If
            End If
            ' A pending warp overrides the step just taken and puts the shape window on its target
            ' in one tick.
            If DoTheWarp Then
                q1 = q2
            End If
            FormUFOshape.Location = q1
            FormUFOshape.Show()
            If p1.X <> p2.X Then
                If p1.X > p2.X Then
                    If (p1.X - speed) <= p2.X Then
                        p1.X = p2.X
                    Else
                        p1.X = p1.X - speed
                    End If
                Else
                    If (p1.X + speed) >= p2.X Then
                        p1.X = p2.X
                    Else
                        p1.X = p1.X + speed
                    End If
                End If
            End If
            If p1.Y <> p2.Y Then
                If p1.Y > p2.Y Then
                    If (p1.Y - speed) <= p2.Y Then
                        p1.Y = p2.Y
                    Else
                        p1.Y = p1.Y - speed
                    End If
                Else
                    If (p1.Y + speed) >= p2.Y Then
                        p1.Y = p2.Y
                    Else
                        p1.Y = p1.Y + speed
                    End If
                End If
            End If
            ' Same override for this window. DoTheWarp is cleared only after both windows have
            ' jumped.
            If DoTheWarp Then
                p1 = p2
            End If
            Me.Location = p1
            Me.Show()
            DoTheWarp = False
            ' The pointer goes to the window centre, unless GijiDekaSW and
            ' Form1.LabelMouseCursorMover are both on. In that case it sits just inside the edge
            ' or corner that the arrow points to, and the speed meter is refreshed.
            Dim mouscar As System.Drawing.Point = Me.Location
            mouscar = New Point(CInt(Me.Location.X + Me.Width / 2), _
            CInt(Me.Location.Y + Me.Height / 2))
            If GijiDekaSW And Form1.LabelMouseCursorMover.Text Then
                Dim meb As Object = LabelGiji.Tag
                If meb = "←" Then
                    mouscar = New Point(CInt(Me.Location.X + 5), _
                    CInt(Me.Location.Y + Me.Height / 2))
                    SpeedMeter()
                ElseIf meb = "↓" Then
                    mouscar = New Point(CInt(Me.Location.X + Me.Width / 2), _
                    CInt(Me.Location.Y + Me.Height - 5))
                    SpeedMeter()
                ElseIf meb = "→" Then
                    mouscar = New Point(CInt(Me.Location.X + Me.Width - 5), _
                    CInt(Me.Location.Y + Me.Height / 2))
                    SpeedMeter()
                ElseIf meb = "↑" Then
                    mouscar = New Point(CInt(Me.Location.X + Me.Width / 2), _
                    CInt(Me.Location.Y + 5))
                    SpeedMeter()
                ElseIf meb = "↖" Then
                    ' Diagonal insets differ by outline: 5 pixels for the square "4", 15 for the
                    ' diamond "5", and 12 for every other code.
                    Select Case CursorShapeL
                        Case "4"
                            mouscar = New Point(CInt(Me.Location.X + 5), _
                            CInt(Me.Location.Y + 5))
                        Case "5"
                            mouscar = New Point(CInt(Me.Location.X + 15), _
                            CInt(Me.Location.Y + 15))
                        Case Else
                            mouscar = New Point(CInt(Me.Location.X + 12), _
                            CInt(Me.Location.Y + 12))
                    End Select
                    SpeedMeter()
                ElseIf meb = "↙" Then
                    Select Case CursorShapeL
                        Case "4"
                            mouscar = New Point(CInt(Me.Location.X + 5), _
                             CInt(Me.Location.Y + Me.Height - 5))
                        Case "5"
                            mouscar = New Point(CInt(Me.Location.X + 15), _
                             CInt(Me.Location.Y + Me.Height - 15))
                        Case Else
                            mouscar = New Point(CInt(Me.Location.X + 12), _
                             CInt(Me.Location.Y + Me.Height - 12))
                    End Select
                    SpeedMeter()
                ElseIf meb = "↘" Then
                    Select Case CursorShapeL
                        Case "4"
                            mouscar = New Point(CInt(Me.Location.X + Me.Width - 5), _
                            CInt(Me.Location.Y + Me.Height - 5))
                        Case "5"
                            mouscar = New Point(CInt(Me.Location.X + Me.Width - 15), _
                            CInt(Me.Location.Y + Me.Height - 15))
                        Case Else
                            mouscar = New Point(CInt(Me.Location.X + Me.Width - 12), _
                            CInt(Me.Location.Y + Me.Height - 12))
                    End Select
                    SpeedMeter()
                ElseIf meb = "↗" Then
                    Select Case CursorShapeL
                        Case "4"
                            mouscar = New Point(CInt(Me.Location.X + Me.Width - 5), _
                            CInt(Me.Location.Y + 5))
                        Case "5"
                            mouscar = New Point(CInt(Me.Location.X + Me.Width - 15), _
                            CInt(Me.Location.Y + 15))
                        Case Else
                            mouscar = New Point(CInt(Me.Location.X + Me.Width - 12), _
                            CInt(Me.Location.Y + 12))
                    End Select
                    SpeedMeter()
                End If
            End If ' マウスカーソル移動の確認
            ' Form locations of this top-level window are in screen coordinates, so the point can
            ' go straight to Cursor.Position.
            Cursor.Position = mouscar
            Cursor = System.Windows.Forms.Cursors.Arrow
            ' Centres the carpet on this window using p1. For example, p1 = (400,300), a 100-pixel
            ' window and a 200×160 carpet put the carpet at (350,270).
            FormUFOcarpet.Location = New Point(CInt(p1.X + Me.Width / 2 - FormUFOcarpet.Width / 2),
            CInt(p1.Y + Me.Height / 2 - FormUFOcarpet.Height / 2))
            ' Reloaded from label text on every moving tick, overriding any value UDLR_proc set.
            idouRyou = Form1.LabelidouRyou.Text
        End If
    End Sub
    ''' <summary>
    ''' Clamps the target p2 inside Hani1..Hani2. Form1.Label_MovingLimitCarpet, converted to
    ''' Boolean, chooses whether this window or the carpet centred on it must stay inside.
    ''' </summary>
    Private Sub p2Check()
        If Initialized = False Then Return
        If Form1.Label_MovingLimitCarpet.Text = False Then
            ' If the target overflows both right and bottom, it snaps to the bottom-right corner
            ' and the left and top tests are skipped. Otherwise each side is clamped in turn,
            ' right after left, so a window wider than the area ends flush right.
            If p2.X + Me.Width >= Hani2.X And p2.Y + Me.Height >= Hani2.Y Then
                p2.X = Hani2.X - Me.Width
                p2.Y = Hani2.Y - Me.Height
            Else
                If p2.X <= Hani1.X Then p2.X = Hani1.X
                If p2.X + Me.Width >= Hani2.X Then p2.X = Hani2.X - Me.Width
                If p2.Y <= Hani1.Y Then p2.Y = Hani1.Y
                If p2.Y + Me.Height >= Hani2.Y Then p2.Y = Hani2.Y - Me.Height
            End If
        Else
            ' Offsets from p2 to the carpet's sides when the carpet is centred on this window. A
            ' carpet 200 wide and a window 100 wide give wl = 50 and wr = 150, so the carpet spans
            ' p2.X - 50 to p2.X + 150. Each / yields a Double that rounds half to even on
            ' assignment.
            Dim wd, wu, wl, wr As Integer
            wr = FormUFOcarpet.Width / 2 + Me.Width / 2
            wl = FormUFOcarpet.Width / 2 - Me.Width / 2
            wu = FormUFOcarpet.Height / 2 - Me.Height / 2
            wd = FormUFOcarpet.Height / 2 + Me.Height / 2
            If p2.X + wr >= Hani2.X And p2.Y + wd >= Hani2.Y Then
                p2.X = Hani2.X - wr
                p2.Y = Hani2.Y - wd
            Else
                If p2.X - wl <= Hani1.X Then p2.X = Hani1.X + wl
                If p2.X + wr >= Hani2.X Then p2.X = Hani2.X - wr
                If p2.Y - wu <= Hani1.Y Then p2.Y = Hani1.Y + wu
                If p2.Y + wd >= Hani2.Y Then p2.Y = Hani2.Y - wd
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same clamping as p2Check for FormUFOshape's target q2 inside Han21..Han22, with the same
    ''' corner rule and the same left-then-right order.
    ''' </summary>
    Private Sub q2Check()
        If Initialized = False Then Return
        If q2.X + FormUFOshape.Width >= Han22.X And q2.Y + FormUFOshape.Height >= Han22.Y Then
            q2.X = Han22.X - FormUFOshape.Width
            q2.Y = Han22.Y - FormUFOshape.Height
        Else
            If q2.X <= Han21.X Then q2.X = Han21.X
            If q2.X + FormUFOshape.Width >= Han22.X Then q2.X = Han22.X - FormUFOshape.Width
            If q2.Y <= Han21.Y Then q2.Y = Han21.Y
            If q2.Y + FormUFOshape.Height >= Han22.Y Then q2.Y = Han22.Y - FormUFOshape.Height
        End If
    End Sub
    ''' <summary>
    ''' Keyboard counterpart of the click actions. Keys 1 to 6 (top row, numpad or F1–F6) run
    ''' ClickProc, "Drive", SpeedChange, UFOchange, MacroStartExit and WarpProc, the same actions as
    ''' Click1, Click3, Click2, Click5, Click4 and Click6. The arrow keys turn or move the cursor.
    ''' </summary>
    Private Sub Form2_KeyDown(ByVal sender As Object, _
ByVal e As KeyEventArgs)
        'キーイベント
        Select Case e.KeyCode
            ' Closes this form and Form1, then ends the application.
            Case Keys.End, Keys.D9, Keys.E, Keys.Q, Keys.NumPad9, Keys.F9             'End,9,E,Q 終了
                Me.Close()
                Me.Dispose()
                Form1.Close()
                Application.Exit()
            ' When Form1.LabelSettingsAllowToEndUser is False, the shape form and this form are
            ' closed first. FormSettings is shown either way, and Form1.Quit_UnSAVE then decides
            ' whether the program exits.
            Case Keys.Escape, Keys.D8, Keys.A, Keys.S, Keys.NumPad8, Keys.F8
                If Not CBool(Form1.LabelSettingsAllowToEndUser.Text) Then
                    FormUFOshape.Close()
                    FormUFOshape.Dispose()
                    Me.Close()
                    Me.Dispose()
                End If
                '設定
                FormSettings.Show()
                If Form1.Quit_UnSAVE Then
                    Form1.Close()
                    Application.Exit()
                End If
            Case Keys.Home, Keys.D7, Keys.R, Keys.Z, Keys.NumPad7, Keys.F7
                Form1.Label_Restart.Text = "Restart"

            ' Each of these keys flips the carpet's message label between shown and hidden.
            Case Keys.PageUp, Keys.PageDown, Keys.Add, Keys.Subtract, Keys.Oemplus, Keys.OemMinus
                If FormUFOcarpet.Label_Message.Visible = False Then
                    FormUFOcarpet.Label_Message.Visible = True
                Else
                    FormUFOcarpet.Label_Message.Visible = False
                End If
            Case Keys.D0, Keys.NumPad0, Keys.F10
                BlinkProc()
            Case Keys.Return, Keys.Space, Keys.D1, Keys.NumPad1, Keys.F1
                ClickProc()
            Case Keys.Tab, Keys.D2, Keys.NumPad2, Keys.F2
                FormUFOshape.Labelsw.Text = "Drive"
            Case Keys.D3, Keys.NumPad3, Keys.F3
                SpeedChange()
            Case Keys.D4, Keys.NumPad4, Keys.F4
                UFOchange()
            Case Keys.D5, Keys.NumPad5, Keys.F5
                MacroStartExit()
            Case Keys.D6, Keys.NumPad6, Keys.F6
                WarpProc()
            Case Keys.Up                           '上
                UDLR_proc("↑")
            Case Keys.Down                           '下
                UDLR_proc("↓")
            Case Keys.Left                           '左
                UDLR_proc("←")
            Case Keys.Right                           '右
                UDLR_proc("→")
        End Select
    End Sub
    ''' <summary>
    ''' When sw matches the current direction, any modifier warps; with no modifier the run is
    ''' stopped if moving, or started if idle. Keys.Alt matches only Alt held alone, so Alt with
    ''' Shift or Ctrl warps without setting idouRyou.
    ''' </summary>
    Friend Sub UDLR_proc(ByVal sw As String)
        If LabelGiji.Tag = sw Then
            Select Case Control.ModifierKeys
                Case Is <> Keys.None
                    LabelGiji.Tag = sw
                    Me.Refresh()
                    If Control.ModifierKeys = Keys.Alt Then idouRyou = 1
                    WarpProc()
                Case Else
                    ArrivalOrMoving(sw)
            End Select
        Else
            ' A new direction first retags and repaints the label so the arrow turns. Then it
            ' either warps (any modifier held) or starts a move with MovingProc.
            LabelGiji.Tag = sw
            Me.Refresh()
            Select Case Control.ModifierKeys
                Case Is <> Keys.None
                    If Control.ModifierKeys = Keys.Alt Then idouRyou = 1
                    WarpProc()
                Case Else
                    MovingProc(sw, True)
            End Select
        End If
    End Sub

End Class
