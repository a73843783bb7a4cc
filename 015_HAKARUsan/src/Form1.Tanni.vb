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

End Class
