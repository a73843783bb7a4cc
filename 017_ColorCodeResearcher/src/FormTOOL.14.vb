' Part of FormTOOL that keeps related controls in step. It rewrites the HSV and HSL hue boxes from
' the HSI hue box, using whatever hue units are selected. It switches the alpha box between a
' 0–255 scale and a percent scale, and keeps keyboard focus parked on DblBfrPanel1. It also
' exchanges colors with Form1: the INN button and check box pull Form1's Label1 back or fore color
' into Label1ColorChange, while the OUT pair push this form's Label1.BackColor into Form1's
' picking methods. cbxINN and cbxOUT are kept mutually exclusive, and Form1's picking is reset
' only when both end up cleared.
Imports System.Drawing.Drawing2D
Imports System.Resources
Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

#Region "*** HUE Inv  ***"
    ''' <summary>
    ''' Converts NumericUpDownHSI_H.Value from the unit chosen by the rbHSI_H radio buttons into the
    ''' units chosen for HSV and for HSL, then calls nv2tb_HSV_H and nv2tb_HSL_H. The formulas agree
    ''' with one another: a hue of 90 under H1 equals 25 under H2, -90 under H3, -50 under H4, -25
    ''' under H5 and 60 under H9, which only HSL offers. Each result must fall inside the target
    ''' box's current Minimum and Maximum, or NumericUpDown throws. A target with no matching
    ''' checked radio button is left unchanged.
    ''' </summary>
    Private Sub HueInv()
        Const unanim = True
        ' Select Case on the constant True runs the first Case whose radio button is checked. If
        ' no HSI unit is checked, nothing is converted, but the two nv2tb calls still run.
        Select Case unanim
#Region "rbHSI_H1"
            Case rbHSI_H1.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 3.6
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value - 180
                    Case rbHSV_H4.Checked
                        ' H4 is the H1 value scaled and shifted: 90 / 1.8 - 100 = -50.
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 1.8 - 100
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 3.6 - 50
                    Case Else
                End Select

                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSL_H2.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 3.6
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value - 180
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 1.8 - 100
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 3.6 - 50
                    Case rbHSL_H9.Checked
                        ' H9 exists only for HSL: 90 / 36 * 24 = 60.
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 36D * 24D
                    Case Else
                End Select
#End Region
#Region "rbHSI_H2"
            Case rbHSI_H2.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 3.6
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 3.6 - 180
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 2 - 100
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value - 50
                    Case Else
                End Select
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 3.6
                    Case rbHSL_H2.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 3.6 - 180
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 2 - 100
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value - 50
                    Case rbHSL_H9.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 2.4
                    Case Else
                End Select
#End Region
#Region "rbHSI_H3"
            Case rbHSI_H3.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value + 180
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 3.6 + 50
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 1.8
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 3.6
                    Case Else
                End Select
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value + 180
                    Case rbHSL_H2.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 3.6 + 50
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 1.8
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 3.6
                    Case rbHSL_H9.Checked
                        ' Goes through H2 first: -90 / 3.6 + 50 = 25, then 25 * 2.4 = 60.
                        NumericUpDownHSL_H.Value = (NumericUpDownHSI_H.Value / 3.6 + 50) * 2.4
                    Case Else
                End Select
#End Region
#Region "rbHSI_H4"
            Case rbHSI_H4.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 1.8 + 180
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 2 + 50
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 1.8
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value / 2
                    Case Else
                End Select
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 1.8 + 180
                    Case rbHSL_H2.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 2 + 50
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 1.8
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value / 2
                    Case rbHSL_H9.Checked
                        ' -50 * 1.2 + 120 = 60, the same hue as 90 under H1.
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 1.2 + 120
                    Case Else
                End Select
#End Region
#Region "rbHSI_H5"
            Case rbHSI_H5.Checked
                Select Case True
                    Case rbHSV_H1.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 3.6 + 180
                    Case rbHSV_H2.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value + 50
                    Case rbHSV_H3.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 3.6
                    Case rbHSV_H4.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value * 2
                    Case rbHSV_H5.Checked
                        NumericUpDownHSV_H.Value = NumericUpDownHSI_H.Value
                    Case Else
                End Select
                Select Case True
                    Case rbHSL_H1.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 3.6 + 180
                    Case rbHSL_H2.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value + 50
                    Case rbHSL_H3.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 3.6
                    Case rbHSL_H4.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 2
                    Case rbHSL_H5.Checked
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value
                    Case rbHSL_H9.Checked
                        ' -25 * 2.4 + 120 = 60, matching the H4 and H3 routes above.
                        NumericUpDownHSL_H.Value = NumericUpDownHSI_H.Value * 2.4 + 120
                    Case Else
                End Select
#End Region

        End Select
        ' Called once both conversions have written their boxes, whichever HSI branch ran.
        nv2tb_HSV_H()
        nv2tb_HSL_H()

    End Sub
#End Region

#Region "DblBfrPanel1_Paint"
    ''' <summary>
    ''' Drawing is delegated to DblBfrPanel1_rePaint, which is not handed the PaintEventArgs.
    ''' </summary>
    Private Sub DblBfrPanel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DblBfrPanel1.Paint
        DblBfrPanel1_rePaint()
    End Sub

#End Region

#Region "*** ALPHA ***"

#Region "rbALPHA1_CheckedChanged"
    ''' <summary>
    ''' Shared by both alpha radio buttons. CheckedChanged fires for the button being cleared as
    ''' well as for the one being set, so the A.Checked test makes the work run once, for the newly
    ''' selected scale.
    ''' </summary>
    Private Sub rbALPHA1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbALPHA2.CheckedChanged, rbALPHA1.CheckedChanged
        ' ALPHA CheckedChanged
        Dim A As RadioButton = DirectCast(sender, RadioButton)
        If A.Checked Then
            ' Zeroing the value first keeps it inside the range while Maximum is lowered from 255
            ' to 100 or raised back.
            NumericUpDown_A.Value = 0
            Const unanim = True
            Select Case unanim
#Region "ALPHA1"
                ' Raw scale: both alpha boxes show the track bar value from 0 to 255, and
                ' NumericUpDown_Ax becomes usable again.
                Case rbALPHA1.Checked
                    NumericUpDown_Ax.BackColor = Color.White
                    NumericUpDown_Ax.ForeColor = Color.Black
                    NumericUpDown_Ax.Refresh()
                    NumericUpDown_Ax.Enabled = True
                    NumericUpDown_A.Maximum = 255
                    NumericUpDown_A.Value = CInt(TrackBar_ColorA.Value)
                    NumericUpDown_Ax.Value = CInt(TrackBar_ColorA.Value)
#End Region

#Region "ALPHA2"
                ' Percent scale: NumericUpDown_Ax is greyed out and disabled. NumericUpDown_A
                ' shows the track bar value divided by 2.55, so 255 becomes 100 and 51 becomes 20.
                Case rbALPHA2.Checked
                    NumericUpDown_Ax.BackColor = Color.Gray
                    NumericUpDown_Ax.ForeColor = Color.Gray
                    NumericUpDown_Ax.Refresh()
                    NumericUpDown_Ax.Enabled = False
                    NumericUpDown_A.Maximum = 100
                    NumericUpDown_A.Value = TrackBar_ColorA.Value / 2.55
#End Region

            End Select
        End If
    End Sub

#End Region

#Region "Alpha"
    'ALPHA値
    Private Function Alpha() As Integer
        ' Always the raw track bar value, whatever scale NumericUpDown_A currently shows.
        Return TrackBar_ColorA.Value
    End Function

#End Region

#End Region

#Region "*** FOCUS ATTEMPT OFF  ***"
    'Panel1に±FOCUSを抑制させておく
    Private Sub FormTOOL_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Moving focus to the panel each time the form is activated keeps it off the track bars
        ' and numeric boxes.
        DblBfrPanel1.Select()

    End Sub

    Private Sub DblBfrPanel1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DblBfrPanel1.Click
        DblBfrPanel1.Select()
    End Sub

    ''' <summary>
    ''' Shared MouseLeave handler for every color track bar. Once the pointer leaves a bar, focus
    ''' returns to the panel, so keyboard input no longer goes to that track bar.
    ''' </summary>
    Private Sub TrackBars_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
TrackBarYPbPr_Y.MouseLeave, _
TrackBarYPbPr_b.MouseLeave, _
TrackBarYPbPr_r.MouseLeave, _
TrackBarYCbCr_Y.MouseLeave, _
TrackBarYCbCr_b.MouseLeave, _
TrackBarYCbCr_r.MouseLeave, _
TrackBarYUV_Y.MouseLeave, _
TrackBarYUV_U.MouseLeave, _
TrackBarYUV_V.MouseLeave, _
TrackBarXYZ_X.MouseLeave, _
TrackBarXYZ_Y.MouseLeave, _
TrackBarXYZ_Z.MouseLeave, _
TrackBarLab_L.MouseLeave, _
TrackBarLab_a.MouseLeave, _
TrackBarLab_b.MouseLeave, _
TrackBarCMYK_C.MouseLeave, _
TrackBarCMYK_M.MouseLeave, _
TrackBarCMYK_Y.MouseLeave, _
TrackBarCMYK_K.MouseLeave, _
TrackBar_ColorA.MouseLeave, _
TrackBarHSI_H.MouseLeave, _
TrackBarHSI_S.MouseLeave, _
TrackBarHSI_I.MouseLeave, _
TrackBarHSV_H.MouseLeave, _
TrackBarHSV_S.MouseLeave, _
TrackBarHSV_V.MouseLeave, _
TrackBarHSL_H.MouseLeave, _
TrackBarHSL_S.MouseLeave, _
TrackBarHSL_L.MouseLeave, _
TrackBar_ColorR.MouseLeave, _
TrackBar_ColorG.MouseLeave, _
TrackBar_ColorB.MouseLeave
        DblBfrPanel1.Select()

    End Sub
#End Region

    Private Sub btnINN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnINN.Click
        ' btnINNがクリックされることで、Form1のPickingの状態のカラーを取り込む
        ' バックカラーかフォアカラーかの判定
        Form1ColorINN()

    End Sub

    Private Sub cbxINN_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxINN.CheckedChanged
        ' cbxINNがクリックされることで、同時にForm1のPickingの状態を問う
        Dim A As CheckBox = DirectCast(sender, CheckBox)
        If A.Checked Then
            ' Clearing cbxOUT raises cbxOUT_CheckedChanged. cbxINN is already checked at that
            ' moment, so that handler skips PickingColorReset.
            If cbxOUT.Checked Then
                cbxOUT.Checked = False
            End If
            Form1ColorINN()
        End If
    End Sub

    ''' <summary>
    ''' Picks Form1's Label1 back color or fore color according to Form1.RadioButton_BackColor and
    ''' hands it to Label1ColorChange. The initial BackColor value is always replaced by one of the
    ''' two branches.
    ''' </summary>
    Private Sub Form1ColorINN()
        ' MAIN FORM バックカラーかフォアカラーかの判定
        Dim FormColor As System.Drawing.Color = Form1.Label1.BackColor
        If Form1.RadioButton_BackColor.Checked Then
            FormColor = Form1.Label1.BackColor
        Else
            FormColor = Form1.Label1.ForeColor
        End If
        Label1ColorChange(FormColor)
    End Sub

    ''' <summary>
    ''' Pushes Label1.BackColor to Form1, then fixes Form1's picking color to that same color.
    ''' </summary>
    Private Sub btnOUT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOUT.Click
        Form1ColorOUT()
        'picking中ではないので、色固定
        Form1.PickingColorFixing(Label1.BackColor)
    End Sub

    ''' <summary>
    ''' Checking cbxOUT clears cbxINN and sends the current color out. Unchecking it resets Form1's
    ''' picking only when cbxINN is also clear. When cbxINN's handler unchecks this box, cbxINN is
    ''' already checked, so no reset happens.
    ''' </summary>
    Private Sub cbxOUT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxOUT.CheckedChanged
        Dim A As CheckBox = DirectCast(sender, CheckBox)
        If A.Checked Then
            If cbxINN.Checked Then
                ' This raises cbxINN_CheckedChanged with the box cleared, which does nothing
                ' there.
                cbxINN.Checked = False
            End If
            Form1ColorOUT()
        Else
            If Not cbxINN.Checked Then
                'picking解除
                Form1.PickingColorReset()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends Label1.BackColor to Form1.PickingColorChange; both btnOUT and cbxOUT rely on it.
    ''' </summary>
    Private Sub Form1ColorOUT()
        ' MAIN FORM 色変更 in > out
        Dim label1color As System.Drawing.Color = Label1.BackColor
        Form1.PickingColorChange(label1color)
    End Sub

    Private Sub DblBfrPanel1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DblBfrPanel1.Validated
        ' Repaints the whole form, not just the panel, once the panel has been validated.
        Me.Refresh()
    End Sub



    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Re-runs LabelTXTEDT on the unchanged Label1.BackColor; only the combo box selection
        ' differs from the previous call.
        LabelTXTEDT(Label1.BackColor)

    End Sub


End Class
