' Stores this form's options in a string array of codes and restores them, copies those codes into
' Form1.settei, paints a colour preview panel, and keeps the A, R, G and B number boxes, their Ax,
' Rx, Gx and Bx partners and the colour trackbars in step. ControlSett2 turns sett codes into
' checked controls, and ControlBack reads the controls back into the same indexes, so the two code
' tables must stay matched. Each number box has a boolean Operation flag. MouseDown, KeyDown and
' Enter set the flag, and MouseUp, KeyUp and Leave clear it after pushing the value. ValueChanged
' acts only while its own flag is set, so a value written into a partner box from code does not
' echo back. Most handlers finish by calling nv2RGB so that the other colour models are
' recalculated from the new RGB values.
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging


Partial Public Class FormTOOL
    Inherits System.Windows.Forms.Form

    ' Initial processing when reading setting values. 
    Private Sub ControlSett2()
        '
        'Alpha
        '
        If sett(0) = "0" Then
            ' ControlSett2 reads sett(0) through sett(18), so sett must already hold at least 19
            ' entries. For the two-way options, only the text "0" selects the first control, and
            ' any other text selects the second. The colour-temperature entry sett(16) goes
            ' through CInt into ComboBox1.SelectedIndex. Text that is not numeric throws there, -1
            ' clears the selection, and an index past the item count throws
            ' ArgumentOutOfRangeException.
            rbALPHA1.Checked = True
        Else
            rbALPHA2.Checked = True
        End If

        '
        'View decimal places
        '
        If sett(1) = "0" Then
            ' The decimal-places box is off only for "0". Any other stored text turns it on.
            CheckBox_DecimalPlaces.Checked = False
        Else
            CheckBox_DecimalPlaces.Checked = True
        End If

        '
        'HSV
        '
        Select Case sett(2)
            ' These Select Case blocks have no Case Else. A code outside the listed ones checks
            ' nothing, so whichever radio button was already checked in that group stays checked.
            ' Each code is the button's position in its group, and ControlBack writes the same
            ' numbering.
            Case "0" : rbHSV_H1.Checked = True
            Case "1" : rbHSV_H2.Checked = True
            Case "2" : rbHSV_H3.Checked = True
            Case "3" : rbHSV_H4.Checked = True
            Case "4" : rbHSV_H5.Checked = True
        End Select

        Select Case sett(3)
            Case "0" : rbHSV_S1.Checked = True
            Case "1" : rbHSV_S2.Checked = True
            Case "2" : rbHSV_S3.Checked = True
        End Select

        Select Case sett(4)
            Case "0" : rbHSV_V1.Checked = True
            Case "1" : rbHSV_V2.Checked = True
            Case "2" : rbHSV_V3.Checked = True
        End Select
        '
        'HSL
        '
        Select Case sett(5)
            ' The sixth hue option is rbHSL_H9 but is stored as "5". ControlBack maps rbHSL_H9
            ' back to "5", so renumbering one side without the other breaks the round trip.
            Case "0" : rbHSL_H1.Checked = True
            Case "1" : rbHSL_H2.Checked = True
            Case "2" : rbHSL_H3.Checked = True
            Case "3" : rbHSL_H4.Checked = True
            Case "4" : rbHSL_H5.Checked = True
            Case "5" : rbHSL_H9.Checked = True
        End Select

        Select Case sett(6)
            ' Code "3" means rbHSL_S9 here, matching the "3" that ControlBack writes for it.
            Case "0" : rbHSL_S1.Checked = True
            Case "1" : rbHSL_S2.Checked = True
            Case "2" : rbHSL_S3.Checked = True
            Case "3" : rbHSL_S9.Checked = True
        End Select

        Select Case sett(7)
            ' Code "3" means rbHSL_L9, the fourth lightness option.
            Case "0" : rbHSL_L1.Checked = True
            Case "1" : rbHSL_L2.Checked = True
            Case "2" : rbHSL_L3.Checked = True
            Case "3" : rbHSL_L9.Checked = True
        End Select
        '
        'HSI
        '
        Select Case sett(8)
            ' The HSI hue group uses codes "0" to "4" for its five buttons, with the same
            ' numbering as the HSV hue group.
            Case "0" : rbHSI_H1.Checked = True
            Case "1" : rbHSI_H2.Checked = True
            Case "2" : rbHSI_H3.Checked = True
            Case "3" : rbHSI_H4.Checked = True
            Case "4" : rbHSI_H5.Checked = True
        End Select

        Select Case sett(9)
            Case "0" : rbHSI_S1.Checked = True
            Case "1" : rbHSI_S2.Checked = True
            Case "2" : rbHSI_S3.Checked = True
        End Select

        Select Case sett(10)
            Case "0" : rbHSI_I1.Checked = True
            Case "1" : rbHSI_I2.Checked = True
            Case "2" : rbHSI_I3.Checked = True
        End Select
        '
        'XYZ
        '
        If sett(11) = "0" Then
            ' XYZ, Lab, YUV, YCbCr and YPbPr each have two options. "0" picks the _01 button, and
            ' any other text picks _02.
            rbXYZ_01.Checked = True
        Else
            rbXYZ_02.Checked = True
        End If
        '
        'Lab
        '
        If sett(12) = "0" Then
            rbLab_01.Checked = True
        Else
            rbLab_02.Checked = True
        End If
        '
        'YUV
        '
        If sett(13) = "0" Then
            rbYUV_01.Checked = True
        Else
            rbYUV_02.Checked = True
        End If
        '
        'YCbCr
        '
        If sett(14) = "0" Then
            rbYCbCr_01.Checked = True
        Else
            rbYCbCr_02.Checked = True
        End If
        '
        'YPbPr
        '
        If sett(15) = "0" Then
            rbYPbPr_01.Checked = True
        Else
            rbYPbPr_02.Checked = True
        End If
        '
        'Color Temperature
        '
        ComboBox1.SelectedIndex = CInt(sett(16))
        '
        'Input pattern
        '
        If sett(17) = "0" Then
            ' The input and output pattern boxes follow the same rule as the decimal-places box:
            ' unchecked only for "0".
            cbxINN.Checked = False
        Else
            cbxINN.Checked = True
        End If
        '
        'Output pattern 
        '
        If sett(18) = "0" Then
            cbxOUT.Checked = False
        Else
            cbxOUT.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' ControlBack fills sett(0) to sett(20) from the controls, then copies that block into
    ''' Form1.settei. Two-way options are written as "0" or "1" only. ComboBox1.SelectedIndex is
    ''' stored as text, so an empty selection is saved as "-1", which ControlSett2 reads back into a
    ''' cleared selection.
    ''' </summary>
    Public Sub ControlBack()
        '
        'Alpha
        '
        If rbALPHA1.Checked Then
            ' The radio pair is mutually exclusive, so rbALPHA1 unchecked is taken to mean
            ' rbALPHA2.
            sett(0) = "0"
        Else
            sett(0) = "1"
        End If
        '
        'View decimal places
        '
        If CheckBox_DecimalPlaces.Checked = False Then
            sett(1) = "0"
        Else
            sett(1) = "1"
        End If
        '
        'HSV
        '
        Select Case True
            ' Select Case True takes the first Case whose button is checked. If no button in the
            ' group is checked, sett(2) keeps whatever value it had before.
            Case rbHSV_H1.Checked : sett(2) = "0"
            Case rbHSV_H2.Checked : sett(2) = "1"
            Case rbHSV_H3.Checked : sett(2) = "2"
            Case rbHSV_H4.Checked : sett(2) = "3"
            Case rbHSV_H5.Checked : sett(2) = "4"
        End Select

        Select Case True
            Case rbHSV_S1.Checked : sett(3) = "0"
            Case rbHSV_S2.Checked : sett(3) = "1"
            Case rbHSV_S3.Checked : sett(3) = "2"
        End Select

        Select Case True
            Case rbHSV_V1.Checked : sett(4) = "0"
            Case rbHSV_V2.Checked : sett(4) = "1"
            Case rbHSV_V3.Checked : sett(4) = "2"
        End Select
        '
        'HSL
        '
        Select Case True
            Case rbHSL_H1.Checked : sett(5) = "0"
            Case rbHSL_H2.Checked : sett(5) = "1"
            Case rbHSL_H3.Checked : sett(5) = "2"
            Case rbHSL_H4.Checked : sett(5) = "3"
            Case rbHSL_H5.Checked : sett(5) = "4"
            ' rbHSL_H9 is written as "5" to mirror ControlSett2.
            Case rbHSL_H9.Checked : sett(5) = "5"
        End Select

        Select Case True
            Case rbHSL_S1.Checked : sett(6) = "0"
            Case rbHSL_S2.Checked : sett(6) = "1"
            Case rbHSL_S3.Checked : sett(6) = "2"
            ' rbHSL_S9 is stored as "3", the fourth saturation code.
            Case rbHSL_S9.Checked : sett(6) = "3"
        End Select

        Select Case True
            Case rbHSL_L1.Checked : sett(7) = "0"
            Case rbHSL_L2.Checked : sett(7) = "1"
            Case rbHSL_L3.Checked : sett(7) = "2"
            ' rbHSL_L9 is stored as "3", the fourth lightness code.
            Case rbHSL_L9.Checked : sett(7) = "3"
        End Select
        '
        'HSI
        '
        Select Case True
            ' HSI hue codes "0" to "4" follow the button order. ControlSett2 reads them with the
            ' same table.
            Case rbHSI_H1.Checked : sett(8) = "0"
            Case rbHSI_H2.Checked : sett(8) = "1"
            Case rbHSI_H3.Checked : sett(8) = "2"
            Case rbHSI_H4.Checked : sett(8) = "3"
            Case rbHSI_H5.Checked : sett(8) = "4"
        End Select

        Select Case True
            Case rbHSI_S1.Checked : sett(9) = "0"
            Case rbHSI_S2.Checked : sett(9) = "1"
            Case rbHSI_S3.Checked : sett(9) = "2"
        End Select

        Select Case True
            Case rbHSI_I1.Checked : sett(10) = "0"
            Case rbHSI_I2.Checked : sett(10) = "1"
            Case rbHSI_I3.Checked : sett(10) = "2"
        End Select
        '
        'XYZ
        '
        If rbXYZ_01.Checked Then
            ' Only the _01 button is tested. Anything else is stored as "1".
            sett(11) = "0"
        Else
            sett(11) = "1"
        End If
        '
        'Lab
        '
        If rbLab_01.Checked Then
            sett(12) = "0"
        Else
            sett(12) = "1"
        End If
        '
        'YUV
        '
        If rbYUV_01.Checked Then
            sett(13) = "0"
        Else
            sett(13) = "1"
        End If
        '
        'YCbCr
        '
        If rbYCbCr_01.Checked Then
            sett(14) = "0"
        Else
            sett(14) = "1"
        End If
        '
        'YPbPr
        '
        If rbYPbPr_01.Checked Then
            sett(15) = "0"
        Else
            sett(15) = "1"
        End If
        '
        'Color Temperature
        '
        sett(16) = ComboBox1.SelectedIndex.ToString
        '
        'Input pattern
        '
        If cbxINN.Checked = False Then
            ' The pattern boxes are stored as "0" when unchecked and "1" when checked.
            sett(17) = "0"
        Else
            sett(17) = "1"
        End If
        '
        'Output pattern 
        '
        If cbxOUT.Checked = False Then
            sett(18) = "0"
        Else
            sett(18) = "1"
        End If
        '
        'Home location
        '
        sett(19) = Me.Location.X.ToString
        ' sett(19) and sett(20) hold the form's screen position as text. ControlSett2 does not
        ' read these two entries.
        sett(20) = Me.Location.Y.ToString
        '
        'Copy temporary setting to the original setting
        '
        If Form1.settei.Length < 54 Then
            ' ReDim Preserve with upper bound 54 makes 55 elements and keeps the existing
            ' contents. It runs only when settei is shorter than 54 elements, which is exactly the
            ' length needed for index 53, the last one written below.
            ReDim Preserve Form1.settei(54)
        End If
        ' The settings occupy a fixed window of Form1.settei. g runs 0 to 20: g=0 writes
        ' settei(33) from sett(0), g=20 writes settei(53) from sett(20), and the loop stops at
        ' g=21 after 21 copies.
        Dim g As Integer = 0
        Do Until g > 20
            Form1.settei(g + 33) = sett(g)
            g = g + 1
        Loop
    End Sub


    Private Sub DblBfrPanel1_rePaint()
        ' Color.FromArgb with three arguments gives alpha 255. The form background therefore shows
        ' the colour fully opaque, while the panel below receives the full ARGB colour from
        ' Label1.
        Me.BackColor = Color.FromArgb(CInt(Label1.BackColor.R), CInt(Label1.BackColor.G), CInt(Label1.BackColor.B))
        DblBfrPanel1.BackColor = Label1.BackColor

        Dim g As System.Drawing.Graphics
        ' CreateGraphics draws straight onto the panel outside a Paint event. The Graphics object
        ' is disposed at the end of this method.
        g = DblBfrPanel1.CreateGraphics()                   ' Paint control form

        ' The checkerboard is drawn only while the alpha trackbar is below 255. The colour fill
        ' painted over it is then partly transparent, so the pattern shows through more as alpha
        ' falls. At 255 the fill alone covers the panel.
        If TrackBar_ColorA.Value < 255 Then
            Dim hatch As New System.Drawing.Drawing2D.HatchBrush(System.Drawing.Drawing2D.HatchStyle.LargeCheckerBoard, System.Drawing.Color.Black, System.Drawing.Color.White)
            g.FillRectangle(hatch, New Rectangle(0, 0, DblBfrPanel1.Width, DblBfrPanel1.Height))
            hatch.Dispose()
        End If

        ' This fill uses Label1.BackColor including its alpha. It must come after the hatch so the
        ' hatch is blended under it.
        Dim b As New SolidBrush(Label1.BackColor)
        g.FillRectangle(b, 0, 0, DblBfrPanel1.Width, DblBfrPanel1.Height)
        b.Dispose()

        g.Dispose()
    End Sub


    Private Sub NumericUpDown_A_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_A.ValueChanged
        ' The flag is set only by user input events on this box. Programmatic writes from the Ax
        ' handlers change the value while the flag is False, so this handler returns at once and
        ' nothing loops.
        If NumericA_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        ' With rbALPHA1, alpha is in trackbar units, so it is mirrored unchanged into Ax and the
        ' trackbar. Otherwise the box is read as a percentage, and Ax is left alone.
        If rbALPHA1.Checked Then
            NumericUpDown_Ax.Value = NumericUpDown_A.Value
            NumericUpDown_Ax.Refresh()
            TrackBar_ColorA.Value = NumericUpDown_A.Value
        Else
            ' The percentage is scaled to the 255-step trackbar, and the Double is rounded on
            ' assignment to the Integer property. For example, 50 × 2.55 = 127.5 rounds to even,
            ' giving 128, and 100 gives 255. No nv2RGB call is made here; the release, key and
            ' leave handlers make it.
            TrackBar_ColorA.Value = Convert.ToDouble(NumericUpDown_A.Value) * 2.55
        End If

    End Sub

    Private Sub NumericUpDown_R_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_R.ValueChanged
        ' Red uses the same units in both boxes, so it is copied without conversion. nv2RGB runs
        ' after the trackbar holds the new value.
        If NumericR_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        ' Writing Rx raises Rx's ValueChanged, which exits while NumericRx_Operation is False, so
        ' the change does not come back here.
        NumericUpDown_Rx.Value = NumericUpDown_R.Value
        NumericUpDown_Rx.Refresh()
        TrackBar_ColorR.Value = NumericUpDown_R.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_G_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_G.ValueChanged
        If NumericG_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        ' Green follows the same path as red, with the NumericG_Operation flag and the Gx partner
        ' box.
        NumericUpDown_Gx.Value = NumericUpDown_G.Value
        NumericUpDown_Gx.Refresh()
        TrackBar_ColorG.Value = NumericUpDown_G.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_B_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_B.ValueChanged
        If NumericB_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        ' Blue follows the same path as red, with the NumericB_Operation flag and the Bx partner
        ' box.
        NumericUpDown_Bx.Value = NumericUpDown_B.Value
        NumericUpDown_Bx.Refresh()
        TrackBar_ColorB.Value = NumericUpDown_B.Value
        Call nv2RGB()
    End Sub

    '----- NumericUpDown
    '----- A

    Private Sub NumericUpDown_A_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_A.MouseDown
        ' Arms the flag so that ValueChanged events caused by clicking the spin buttons are acted
        ' on.
        NumericA_Operation = True
    End Sub

    Private Sub NumericUpDown_R_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_R.MouseDown
        NumericR_Operation = True
    End Sub

    Private Sub NumericUpDown_G_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_G.MouseDown
        NumericG_Operation = True
    End Sub

    Private Sub NumericUpDown_B_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_B.MouseDown
        NumericB_Operation = True
    End Sub


    Private Sub NumericUpDown_A_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_A.MouseUp
        ' On release the current value is pushed again and nv2RGB runs once more, so the final
        ' value is applied even if ValueChanged skipped it. The alpha scaling repeats the
        ' ValueChanged rule.
        If NumericA_Operation = True Then
            If rbALPHA1.Checked Then
                NumericUpDown_Ax.Value = NumericUpDown_A.Value
                NumericUpDown_Ax.Refresh()
                TrackBar_ColorA.Value = NumericUpDown_A.Value
            Else
                TrackBar_ColorA.Value = Convert.ToDouble(NumericUpDown_A.Value) * 2.55
            End If
            Call nv2RGB()
        End If
        ' The flag is cleared on every release, whether or not it was set, so later changes made
        ' from code are ignored again.
        NumericA_Operation = False
    End Sub

    Private Sub NumericUpDown_R_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_R.MouseUp
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = NumericUpDown_R.Value
            Call nv2RGB()
        End If
        ' Clearing the flag ends the user edit, so Rx can again write into R without this box
        ' reacting.
        NumericR_Operation = False

    End Sub

    Private Sub NumericUpDown_G_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_G.MouseUp
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = NumericUpDown_G.Value
            Call nv2RGB()
        End If
        NumericG_Operation = False
    End Sub

    Private Sub NumericUpDown_B_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_B.MouseUp

        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = NumericUpDown_B.Value
            Call nv2RGB()
        End If
        NumericB_Operation = False
    End Sub


    'マウスホイール
    Private Sub NumericUpDown_A_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_A.MouseWheel
        ' The wheel handlers ignore the flag and always sync and recalculate, because a wheel turn
        ' does not pass through MouseDown.
        If rbALPHA1.Checked Then
            NumericUpDown_Ax.Value = NumericUpDown_A.Value
            NumericUpDown_Ax.Refresh()
            TrackBar_ColorA.Value = NumericUpDown_A.Value
        Else
            TrackBar_ColorA.Value = Convert.ToDouble(NumericUpDown_A.Value) * 2.55
        End If
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_R_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_R.MouseWheel
        NumericUpDown_Rx.Value = NumericUpDown_R.Value
        NumericUpDown_Rx.Refresh()
        TrackBar_ColorR.Value = NumericUpDown_R.Value
        ' The same unconditional sync applies to the red, green and blue wheel handlers.
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_G_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_G.MouseWheel
        NumericUpDown_Gx.Value = NumericUpDown_G.Value
        NumericUpDown_Gx.Refresh()
        TrackBar_ColorG.Value = NumericUpDown_G.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_B_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_B.MouseWheel
        NumericUpDown_Bx.Value = NumericUpDown_B.Value
        NumericUpDown_Bx.Refresh()
        TrackBar_ColorB.Value = NumericUpDown_B.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_A_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_A.KeyDown
        ' Typing or arrow keys arm the flag, so the resulting ValueChanged events are applied.
        NumericA_Operation = True
    End Sub

    Private Sub NumericUpDown_R_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_R.KeyDown
        NumericR_Operation = True
    End Sub

    Private Sub NumericUpDown_G_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_G.KeyDown
        NumericG_Operation = True
    End Sub

    Private Sub NumericUpDown_B_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_B.KeyDown
        NumericB_Operation = True
    End Sub

    Private Sub NumericUpDown_A_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown_A.KeyUp
        ' Key release commits the value the same way mouse release does, then disarms the flag.
        If NumericA_Operation = True Then
            If rbALPHA1.Checked Then
                NumericUpDown_Ax.Value = NumericUpDown_A.Value
                NumericUpDown_Ax.Refresh()
                TrackBar_ColorA.Value = NumericUpDown_A.Value
            Else
                TrackBar_ColorA.Value = Convert.ToDouble(NumericUpDown_A.Value) * 2.55
            End If
            Call nv2RGB()
        End If
        NumericA_Operation = False
    End Sub

    Private Sub NumericUpDown_R_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown_R.KeyUp
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = NumericUpDown_R.Value
            Call nv2RGB()
        End If
        ' After KeyUp the flag is False even if the box keeps focus. The next key press or click
        ' arms it again.
        NumericR_Operation = False
    End Sub

    Private Sub NumericUpDown_G_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown_G.KeyUp
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = NumericUpDown_G.Value
            Call nv2RGB()
        End If
        NumericG_Operation = False
    End Sub

    Private Sub NumericUpDown_B_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown_B.KeyUp
        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = NumericUpDown_B.Value
            Call nv2RGB()
        End If
        NumericB_Operation = False
    End Sub
    Private Sub NumericUpDown_A_Enter(sender As Object, e As EventArgs) Handles NumericUpDown_A.Enter
        ' Entering the box arms the flag, so changes made while it has focus are synced until a
        ' release, KeyUp or Leave clears it.
        NumericA_Operation = True
    End Sub

    Private Sub NumericUpDown_R_Enter(sender As Object, e As EventArgs) Handles NumericUpDown_R.Enter
        NumericR_Operation = True
    End Sub

    Private Sub NumericUpDown_G_Enter(sender As Object, e As EventArgs) Handles NumericUpDown_G.Enter
        NumericG_Operation = True
    End Sub

    Private Sub NumericUpDown_B_Enter(sender As Object, e As EventArgs) Handles NumericUpDown_B.Enter
        NumericB_Operation = True
    End Sub


    Private Sub NumericUpDown_A_Leave(sender As Object, e As EventArgs) Handles NumericUpDown_A.Leave
        ' Leaving the box applies its final value, which covers text typed and then left by
        ' tabbing or clicking elsewhere, before the flag is cleared.
        If NumericA_Operation = True Then
            If rbALPHA1.Checked Then
                NumericUpDown_Ax.Value = NumericUpDown_A.Value
                NumericUpDown_Ax.Refresh()
                TrackBar_ColorA.Value = NumericUpDown_A.Value
            Else
                TrackBar_ColorA.Value = Convert.ToDouble(NumericUpDown_A.Value) * 2.55
            End If
            Call nv2RGB()
        End If
        NumericA_Operation = False
    End Sub

    Private Sub NumericUpDown_R_Leave(sender As Object, e As EventArgs) Handles NumericUpDown_R.Leave
        If NumericR_Operation = True Then
            NumericUpDown_Rx.Value = NumericUpDown_R.Value
            NumericUpDown_Rx.Refresh()
            TrackBar_ColorR.Value = NumericUpDown_R.Value
            Call nv2RGB()
        End If
        ' Leave clears the flag unconditionally, so a box that has lost focus never answers to
        ' programmatic value changes.
        NumericR_Operation = False
    End Sub

    Private Sub NumericUpDown_G_Leave(sender As Object, e As EventArgs) Handles NumericUpDown_G.Leave
        If NumericG_Operation = True Then
            NumericUpDown_Gx.Value = NumericUpDown_G.Value
            NumericUpDown_Gx.Refresh()
            TrackBar_ColorG.Value = NumericUpDown_G.Value
            Call nv2RGB()
        End If
        NumericG_Operation = False
    End Sub

    Private Sub NumericUpDown_B_Leave(sender As Object, e As EventArgs) Handles NumericUpDown_B.Leave
        If NumericB_Operation = True Then
            NumericUpDown_Bx.Value = NumericUpDown_B.Value
            NumericUpDown_Bx.Refresh()
            TrackBar_ColorB.Value = NumericUpDown_B.Value
            Call nv2RGB()
        End If
        NumericB_Operation = False
    End Sub

    '=== Only RGB

    Private Sub NumericUpDown_Ax_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Ax.ValueChanged
        ' The Ax boxes are the partners shown with the RGB view. Their own flags gate them in the
        ' same way.
        If NumericAx_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        ' The Ax value is copied into A unchanged, with no percentage scaling. A's ValueChanged
        ' then returns early because NumericA_Operation is False while Ax is being edited.
        NumericUpDown_A.Value = NumericUpDown_Ax.Value
        NumericUpDown_A.Refresh()
        ' Alpha changes from Ax do not call nv2RGB here. The MouseUp, KeyUp and wheel handlers of
        ' Ax make that call.
        TrackBar_ColorA.Value = NumericUpDown_Ax.Value
    End Sub

    Private Sub NumericUpDown_Rx_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Rx.ValueChanged
        If NumericRx_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        ' Rx, Gx and Bx mirror their value into the main box and the trackbar, then recalculate
        ' through nv2RGB.
        NumericUpDown_R.Value = NumericUpDown_Rx.Value
        NumericUpDown_R.Refresh()
        TrackBar_ColorR.Value = NumericUpDown_Rx.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Gx_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Gx.ValueChanged
        If NumericGx_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        NumericUpDown_G.Value = NumericUpDown_Gx.Value
        NumericUpDown_G.Refresh()
        TrackBar_ColorG.Value = NumericUpDown_Gx.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Bx_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Bx.ValueChanged
        If NumericBx_Operation = False Then Exit Sub 'Numeric up/down and  down events Do nothing

        NumericUpDown_B.Value = NumericUpDown_Bx.Value
        NumericUpDown_B.Refresh()
        TrackBar_ColorB.Value = NumericUpDown_Bx.Value
        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Ax_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Ax.MouseDown
        ' Clicking an Ax-group box arms only its own flag. The main box's flag stays False, so the
        ' mirrored write is not echoed.
        NumericAx_Operation = True
    End Sub

    Private Sub NumericUpDown_Rx_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Rx.MouseDown
        NumericRx_Operation = True
    End Sub

    Private Sub NumericUpDown_Gx_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Gx.MouseDown
        NumericGx_Operation = True
    End Sub

    Private Sub NumericUpDown_Bx_MouseDown(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Bx.MouseDown
        NumericBx_Operation = True
    End Sub


    Private Sub NumericUpDown_Ax_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Ax.MouseUp
        ' Release on an Ax-group box re-applies the value and recalculates, exactly as for the
        ' main boxes.
        If NumericAx_Operation = True Then
            NumericUpDown_A.Value = NumericUpDown_Ax.Value
            NumericUpDown_A.Refresh()
            TrackBar_ColorA.Value = NumericUpDown_Ax.Value
            Call nv2RGB()
        End If
        NumericAx_Operation = False
    End Sub

    Private Sub NumericUpDown_Rx_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Rx.MouseUp
        If NumericRx_Operation = True Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = NumericUpDown_Rx.Value
            Call nv2RGB()
        End If
        NumericRx_Operation = False

    End Sub

    Private Sub NumericUpDown_Gx_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Gx.MouseUp
        If NumericGx_Operation = True Then
            NumericUpDown_G.Value = NumericUpDown_Gx.Value
            NumericUpDown_G.Refresh()
            TrackBar_ColorG.Value = NumericUpDown_Gx.Value
            Call nv2RGB()
        End If
        NumericGx_Operation = False

    End Sub

    Private Sub NumericUpDown_Bx_MouseUp(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Bx.MouseUp

        If NumericBx_Operation = True Then
            NumericUpDown_B.Value = NumericUpDown_Bx.Value
            NumericUpDown_B.Refresh()
            TrackBar_ColorB.Value = NumericUpDown_Bx.Value
            Call nv2RGB()
        End If
        ' The Bx flag is cleared here, so later writes into Bx from the B handlers are ignored
        ' again.
        NumericBx_Operation = False

    End Sub
    '
    'マウスホイール
    '
    Private Sub NumericUpDown_Ax_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Ax.MouseWheel
        ' Wheel input on the Ax group also syncs without checking the flag.
        NumericUpDown_A.Value = NumericUpDown_Ax.Value
        NumericUpDown_A.Refresh()
        TrackBar_ColorA.Value = NumericUpDown_Ax.Value

        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Rx_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Rx.MouseWheel
        NumericUpDown_R.Value = NumericUpDown_Rx.Value
        NumericUpDown_R.Refresh()
        TrackBar_ColorR.Value = NumericUpDown_Rx.Value

        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Gx_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Gx.MouseWheel
        NumericUpDown_G.Value = NumericUpDown_Gx.Value
        NumericUpDown_G.Refresh()
        TrackBar_ColorG.Value = NumericUpDown_Gx.Value

        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Bx_MouseWheel(sender As Object, e As MouseEventArgs) Handles NumericUpDown_Bx.MouseWheel
        NumericUpDown_B.Value = NumericUpDown_Bx.Value
        NumericUpDown_B.Refresh()
        TrackBar_ColorB.Value = NumericUpDown_Bx.Value

        Call nv2RGB()
    End Sub

    Private Sub NumericUpDown_Ax_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_Ax.KeyDown
        ' Key presses arm the Ax-group flags the same way clicks do.
        NumericAx_Operation = True
    End Sub

    Private Sub NumericUpDown_Rx_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_Rx.KeyDown
        NumericRx_Operation = True
    End Sub

    Private Sub NumericUpDown_Gx_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_Gx.KeyDown
        NumericGx_Operation = True
    End Sub

    Private Sub NumericUpDown_Bx_KeyDown(sender As Object, e As KeyEventArgs) Handles NumericUpDown_Bx.KeyDown
        NumericBx_Operation = True
    End Sub

    Private Sub NumericUpDown_Ax_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown_Ax.KeyUp
        ' KeyUp on Ax copies alpha unscaled into A and the trackbar, recalculates, and disarms the
        ' flag.
        If NumericAx_Operation = True Then
            NumericUpDown_A.Value = NumericUpDown_Ax.Value
            NumericUpDown_A.Refresh()
            TrackBar_ColorA.Value = NumericUpDown_Ax.Value
            Call nv2RGB()
        End If
        NumericAx_Operation = False
    End Sub

    Private Sub NumericUpDown_Rx_KeyUp(sender As Object, e As KeyEventArgs) Handles NumericUpDown_Rx.KeyUp
        ' Red key release pushes Rx into R and the red trackbar, reruns nv2RGB, and then clears
        ' NumericRx_Operation so that R's own handlers can again write Rx safely from code.
        If NumericRx_Operation = True Then
            NumericUpDown_R.Value = NumericUpDown_Rx.Value
            NumericUpDown_R.Refresh()
            TrackBar_ColorR.Value = NumericUpDown_Rx.Value
            Call nv2RGB()
        End If
        NumericRx_Operation = False
    End Sub

End Class
