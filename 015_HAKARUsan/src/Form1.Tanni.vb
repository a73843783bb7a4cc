Partial Public Class Form1

    Private LoadRaised As Boolean

    ''' <summary>
    ''' Load is raised once, as Windows does. Mono raises it again when Form1_Load itself makes the
    ''' form visible, before the first Load has returned.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        If LoadRaised Then Return
        LoadRaised = True
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' Millimetres per unit, in RBSC order: pixel, cm, inch4, inch3, inch5, 寸.jp (10/33 cm),
    ''' 寸.cn (10/3 cm), 鯨寸 (25/66 of 10 cm). The pixel entry is unused.
    ''' </summary>
    Private ReadOnly TanniMM() As Single = {0, 10, 25.4, 25.4, 25.4, 1000 / 33, 100 / 3, 1000 / 26.4}
    Private ReadOnly TanniMei() As String = {" px", " cm", " in", " in", " in", " 寸", " 寸", " 寸"}

    ''' <summary>
    ''' px pixels in unit idx, the inverse of the size lists' mm × dpi / 25.4 × both factors. The
    ''' factors apply while CheckBox_Extra is on, and to pixels only with CheckBox_pixelX.
    ''' </summary>
    Friend Function TanniKeisan(ByVal px As Single, ByVal tate As Boolean, ByVal idx As Integer) As Single
        Dim bai As Single = 1
        If CheckBox_Extra.Checked Then bai = CSng(NumericUpDown1.Value * NumericUpDown2.Value)
        If idx = 0 Then
            If CheckBox_pixelX.Checked Then Return px / bai
            Return px
        End If
        Return px * 25.4F / If(tate, dpiY, dpiX) / bai / TanniMM(idx)
    End Function

    ''' <summary>
    ''' Sets what KeiSoKu shows: jH, jW and TANNI in the checked unit, and kakudoH, the diagonal's
    ''' angle above the horizontal side.
    ''' </summary>
    Private Sub TanniSet(ByVal H As Integer, ByVal W As Integer)
        kakudoH = Math.Atan2(H, W) * 180 / Math.PI
        Dim rbs() As RadioButton = {RadioButton_pixel, RadioButton_centi, RadioButton_inch4, RadioButton_inch3,
                                    RadioButton_inch5, RadioButton_snJP, RadioButton_snCN, RadioButton_snWH}
        For i As Integer = 0 To rbs.Length - 1
            If rbs(i).Checked Then
                TANNI = TanniMei(i)
                jH = TanniKeisan(H, True, i)
                jW = TanniKeisan(W, False, i)
            End If
        Next
    End Sub

    ''' <summary>Ticks per unit, in RBSC order: 10 px, 1 mm, 1/16, 1/12 and 1/20 in, 1 分.</summary>
    Private ReadOnly TanniBun() As Single = {0.1, 10, 16, 12, 20, 10, 10, 10}

    ''' <summary>
    ''' Draws the ruler: the red diagonal between the checked corners and, with CheckBox_Scale, the
    ''' ticks of the checked unit (lengths from MeMoRi) along the four sides, counted from the two
    ''' right-angle corners that the diagonal leaves; with CheckBox_Location, the screen coordinates
    ''' of the four corners.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        Dim W As Integer = ClientSize.Width
        Dim H As Integer = ClientSize.Height
        Dim tlbr As Boolean = RadioButton_TL.Checked OrElse RadioButton_BR.Checked
        Using red As New Pen(Color.Red)
            If tlbr Then e.Graphics.DrawLine(red, 0, 0, W, H) Else e.Graphics.DrawLine(red, W, 0, 0, H)
        End Using
        Dim rbs() As RadioButton = {RadioButton_pixel, RadioButton_centi, RadioButton_inch4, RadioButton_inch3,
                                    RadioButton_inch5, RadioButton_snJP, RadioButton_snCN, RadioButton_snWH}
        Dim idx As Integer = Array.FindIndex(rbs, Function(r) r.Checked)
        If CheckBox_Scale.Checked AndAlso idx >= 0 Then
            ' Pixels between ticks: one tick's length turned back into pixels.
            Dim stepX As Single = 1 / TanniKeisan(1, False, idx) / TanniBun(idx)
            Dim stepY As Single = 1 / TanniKeisan(1, True, idx) / TanniBun(idx)
            Dim x0 As Integer = If(tlbr, W, 0)
            Dim y0 As Integer = If(tlbr, H, 0)
            Dim n As Integer = 0
            While n * stepX <= W
                Dim x As Single = Math.Abs(x0 - n * stepX)
                e.Graphics.DrawLine(Pens.Black, x, 0, x, MeMoRi(n))
                e.Graphics.DrawLine(Pens.Black, W - x, H, W - x, H - MeMoRi(n))
                n += 1
            End While
            n = 0
            While n * stepY <= H
                Dim y As Single = Math.Abs(y0 - n * stepY)
                e.Graphics.DrawLine(Pens.Black, 0, y, MeMoRi(n), y)
                e.Graphics.DrawLine(Pens.Black, W, H - y, W - MeMoRi(n), H - y)
                n += 1
            End While
        End If
        If CheckBox_Location.Checked Then
            e.Graphics.DrawString("(X=" & Left & ", Y=" & Top & ")", SMF, Brushes.Black, 40, 40)
            e.Graphics.DrawString("(X=" & Right & ", Y=" & Top & ")", SMF, Brushes.Black, W - 150, 40)
            e.Graphics.DrawString("(X=" & Left & ", Y=" & Bottom & ")", SMF, Brushes.Black, 40, H - 60)
            e.Graphics.DrawString("(X=" & Right & ", Y=" & Bottom & ")", SMF, Brushes.Black, W - 150, H - 60)
        End If
    End Sub

End Class
