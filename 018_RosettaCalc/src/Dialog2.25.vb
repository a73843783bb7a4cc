' Holds part of a Windows Forms dialog's logic: control fields, focus-follows-pointer handlers,
' close handling, per-tab refresh and one radio-button setup routine. Changing the tab goes
' through TABC_Change, which hides tooltips, runs CBkc_Changer and then refreshes only the
' selected tab's labels and colors, often via Form1.KanjiBunkaKen with the shared iRBk* and jCBkc
' settings. TBP1_Initializing turns the designer controls into indexed arrays and syncs four
' button groups to whichever RBx button is checked, using the per-RBx lookup arrays. CHGbyPG is
' shared state that is True only while that sync runs.
Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True only while TBP1_Initializing checks buttons itself, so code reading it then sees those
    ''' changes as program-made.
    ''' </summary>
    Private CHGbyPG As Boolean
    Private RBx() As RadioButton
    Private RBxw() As RadioButton
    Private RBxL() As RadioButton
    Private RBxc() As RadioButton
    Private RBxp() As RadioButton
    Private LBxL() As Label
    Private LBxc() As Label
    Private LBxp() As Label
    ''' <summary>
    ''' Lookup tables indexed by the position of the checked RBx button; each value is an index into
    ''' RBxw, RBxL, RBxc or RBxp respectively.
    ''' </summary>
    Private iRBxw() As Integer
    Private iRBxL() As Integer
    Private iRBxc() As Integer
    Private iRBxp() As Integer
    ''' <summary>
    ''' These settings, plus the jagged arrays below, are passed on every Form1.KanjiBunkaKen call
    ''' in TABC_Change.
    ''' </summary>
    Private iRBky() As Integer
    Private iRBkc() As Integer
    Private iRBkd() As Integer
    Private iRBkn()() As Integer
    Private jCBkc()() As String
    Private CBF1() As CheckBox

#Region "ダイアログTTの表示・非表示"
    ''' <summary>
    ''' Pointer entry into each layout or its panel moves keyboard focus to the paired panel, so
    ''' focus follows the pointer between sections.
    ''' </summary>
    Private Sub TableLayoutPanel23_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel23.MouseEnter
        Panel1.Focus()
    End Sub
    Private Sub TableLayoutPanel37_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel37.MouseEnter
        Panel2.Focus()
    End Sub
    Private Sub TableLayoutPanel36_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel36.MouseEnter
        Panel5.Focus()
    End Sub
    Private Sub TableLayoutPanel24_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel24.MouseEnter
        Panel6.Focus()
    End Sub
    Private Sub TableLayoutPanel59_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel59.MouseEnter
        Panel8.Focus()
    End Sub
    Private Sub TableLayoutPanel3_MouseEnter(sender As Object, e As EventArgs) Handles TableLayoutPanel3.MouseEnter
        Panel7.Focus()
    End Sub
    Private Sub Panel1_MouseEnter(sender As Object, e As EventArgs) Handles Panel1.MouseEnter
        Panel1.Focus()
    End Sub
    Private Sub Panel2_MouseEnter(sender As Object, e As EventArgs) Handles Panel2.MouseEnter
        Panel2.Focus()
    End Sub
    Private Sub Panel5_MouseEnter(sender As Object, e As EventArgs) Handles Panel5.MouseEnter
        Panel5.Focus()
    End Sub
    Private Sub Panel6_MouseEnter(sender As Object, e As EventArgs) Handles Panel6.MouseEnter
        Panel6.Focus()
    End Sub
    Private Sub Panel8_MouseEnter(sender As Object, e As EventArgs) Handles Panel8.MouseEnter
        Panel8.Focus()
    End Sub
    Private Sub Panel7_MouseEnter(sender As Object, e As EventArgs) Handles Panel7.MouseEnter
        Panel7.Focus()
    End Sub
#End Region
#Region "閉じる際の処理"
    Private Sub Dialog2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        DialogToolTipHide()
        ' Only a user close is cancelled, and the form is kept rather than disposed; other close
        ' reasons pass through unchanged.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            ' Leaves a marker text on Form1's LabelBG whenever the user closes the dialog, whether
            ' or not it stays visible.
            Form1.LabelBG.Text = "D2_Finish"
            ' With the stay option checked, the dialog remains on screen and only the marker is
            ' set.
            If CheckBoxStayDisp.Checked = True Then
            Else
                Visible = False
            End If
        End If
    End Sub
#End Region
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        TABC_Change()
    End Sub
    ''' <summary>
    ''' Tabs 3 to 5 need no refresh; any other index outside 0 to 6 also matches no case and does
    ''' nothing.
    ''' </summary>
    Private Sub TABC_Change()
        DialogToolTipHide()
        CBkc_Changer()
        Select Case TabControl1.SelectedIndex
            Case 0 ' JAMA
                BTNx01.BackColor = Color.YellowGreen
                BTNx02.BackColor = Color.YellowGreen
                BTNx03.BackColor = Color.YellowGreen
                BTNx04.BackColor = Color.YellowGreen
                BTNx05.BackColor = Color.YellowGreen
                ' Each label's text goes through SyoGenGo and then MinusSyoGenGo with a fixed
                ' negative sample, and the tooltips are set only afterwards, so they show the text
                ' the label ends with.
                For I = 0 To LBF1.Length - 1
                    SyoGenGo(I, "-123456789.012", LBF1(I).Text)
                    MinusSyoGenGo(LBF1(I).Text, I, LBF1(I).Text)
                    ToolTip1.SetToolTip(LBF1(I), LBF1(I).Text)
                    ToolTip1.SetToolTip(CBF1(I), LBF1(I).Text)
                Next

                BTNk01.BackColor = Color.Goldenrod
                BTNk02.BackColor = Color.Goldenrod
                BTNk03.BackColor = Color.Goldenrod
                BTNk04.BackColor = Color.Goldenrod
                BTNk05.BackColor = Color.Goldenrod
                For I = 0 To LBF2.Length - 1
                    ' Reset before every call rather than once before the loop, so each
                    ' KanjiBunkaKen call starts with the flag False.
                    Form1.MyOwnSW = False
                    Form1.KanjiBunkaKen(I, "123456789.012", LBF2(I).Text, False, iRBky, iRBkc, iRBkd, jCBkc, iRBkn)
                    ToolTip1.SetToolTip(LBF2(I), LBF2(I).Text)
                    ToolTip1.SetToolTip(CBF2(I), LBF2(I).Text)
                Next

            Case 1 ' JISx
                ' Radio state is refreshed before the labels are rebuilt, then the grid is rebuilt
                ' last.
                RBXS_Change()                ' 西暦与表示へ
                RBxws_Color()
                For I = 0 To LBx.Length - 1
                    SyoGenGo(I, "-987654321.01234", LBx(I).Text)
                    MinusSyoGenGo(LBx(I).Text, I, LBx(I).Text)
                Next
                DGVRTL2()                    ' 逆順DGV再構成

            Case 2 ' JISk
                RBKS_Change()                ' 漢数表示へ
                For I = 0 To LBk.Length - 1
                    Form1.MyOwnSW = False
                    Form1.KanjiBunkaKen(I, "54321", LBk(I).Text, False, iRBky, iRBkc, iRBkd, jCBkc, iRBkn)
                Next
                RBkyColors()                 ' 表示年号の色
                RBkcColors()
                RBkdColors()

            Case 3 ' iso
                ' なにもしない

            Case 4 ' stdc
                ' なにもしない

            Case 5 ' Othe
                ' なにもしない

            Case 6 ' Dats
                DGAD_Change()                ' データ グリッドの再構成
        End Select
    End Sub

    ''' <summary>
    ''' RBx and the iRBxw, iRBxL, iRBxc and iRBxp arrays must already be filled, since they are read
    ''' here but not assigned.
    ''' </summary>
    Private Sub TBP1_Initializing()
        RBxw = {RBxw0, RBxw1, RBxw2, RBxw3}
        ' Sixty-six buttons, matched position for position with the sixty-six LBxL labels below.
        RBxL = {RBxL00, RBxL01, RBxL02, RBxL03, RBxL04, RBxL05, RBxL06,
                 RBxL07, RBxL08, RBxL09, RBxL10, RBxL11, RBxL12, RBxL13,
                 RBxL14, RBxL15, RBxL16, RBxL17, RBxL18, RBxL19, RBxL20,
                 RBxL21, RBxL22, RBxL23, RBxL24, RBxL25, RBxL26, RBxL27,
                 RBxL28, RBxL29, RBxL30, RBxL31, RBxL32, RBxL33, RBxL34,
                 RBxL35, RBxL36, RBxL37, RBxL38, RBxL39, RBxL40, RBxL41,
                 RBxL42, RBxL43, RBxL44, RBxL45, RBxL46, RBxL47, RBxL48,
                 RBxL49, RBxL50, RBxL51, RBxL52, RBxL53, RBxL54, RBxL55,
                 RBxL56, RBxL57, RBxL58, RBxL59, RBxL60, RBxL61, RBxL62,
                 RBxL63, RBxL64, RBxL65}
        RBxc = {RBxc0, RBxc1, RBxc2, RBxc3, RBxc4, RBxc5, RBxc6, RBxc7}
        RBxp = {RBxp0, RBxp1, RBxp2, RBxp3, RBxp4, RBxp5, RBxp6, RBxp7, RBxp8, RBxp9, RBxpA}
        LBxL = {LBxL000, LBxL010, LBxL020, LBxL030, LBxL040, LBxL050, LBxL060,
                LBxL070, LBxL080, LBxL090, LBxL100, LBxL110, LBxL120, LBxL130,
                LBxL140, LBxL150, LBxL160, LBxL170, LBxL180, LBxL190, LBxL200,
                LBxL210, LBxL220, LBxL230, LBxL240, LBxL250, LBxL260, LBxL270,
                LBxL280, LBxL290, LBxL300, LBxL310, LBxL320, LBxL330, LBxL340,
                LBxL350, LBxL360, LBxL370, LBxL380, LBxL390, LBxL400, LBxL410,
                LBxL420, LBxL430, LBxL440, LBxL450, LBxL460, LBxL470, LBxL480,
                LBxL490, LBxL500, LBxL510, LBxL520, LBxL530, LBxL540, LBxL550,
                LBxL560, LBxL570, LBxL580, LBxL590, LBxL600, LBxL610, LBxL620,
                LBxL630, LBxL640, LBxL650}
        LBxc = {LBxc0, LBxc1, LBxc2, LBxc3, LBxc4, LBxc5, LBxc6, LBxc7}
        LBxp = {LBxp0, LBxp1, LBxp2, LBxp3, LBxp4, LBxp5, LBxp6, LBxp7, LBxp8, LBxp9, LBxpA}

        ' J stays 0 when no RBx button is checked, so the first entry of each lookup array is then
        ' used.
        Dim J As Integer = 0
        For I = 0 To RBx.Length - 1
            If RBx(I).Checked = True Then
                J = I
                I = RBx.Length
            End If
        Next
        CHGbyPG = True
        ' Each lookup value must be within its group's size (4, 66, 8 and 11) or indexing throws.
        RBxw(iRBxw(J)).Checked = True
        RBxL(iRBxL(J)).Checked = True
        RBxc(iRBxc(J)).Checked = True
        RBxp(iRBxp(J)).Checked = True
        CHGbyPG = False
    End Sub
End Class
