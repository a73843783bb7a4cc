' Handles the option dialog's image-adjustment controls. Each numeric box mirrors its trackbar at
' a fixed scale and copies its value into option fields on Form1. Once init is True, a change also
' selects the matching simulation type and calls Simulation. Simulation rebuilds a preview from
' MyPicIMG in order: an optional gamma-minus step, one effect picked by the simulation radio
' buttons, then an optional gamma-plus step, and shows the original and the result side by side.
' Reset and Init buttons load fixed value sets, and clicking a preview or the copy button puts a
' MyPicSIZ-sized image on the clipboard.
Partial Public Class FormOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Form1 field is updated even while init is False. Only after init does a change select
    ''' the colour-scale simulation (Simul06) and redraw.
    ''' </summary>
    Private Sub NumericUpDownRGBr_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRGBr.ValueChanged
        ' The trackbar runs at ten times the box's scale, so a factor of 1.5 shows as 15. Its
        ' range must cover ten times the box's range, or the assignment throws.
        TrackBarRGBr.Value = Convert.ToInt32(10 * NumericUpDownRGBr.Value)
        Form1.optScaleR = Convert.ToSingle(NumericUpDownRGBr.Value)
        If init = False Then Exit Sub
        RadioButtonSimul06.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' Same pattern as the red factor, for the green factor.
    ''' </summary>
    Private Sub NumericUpDownRGBg_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRGBg.ValueChanged
        TrackBarRGBg.Value = Convert.ToInt32(10 * NumericUpDownRGBg.Value)
        Form1.optScaleG = Convert.ToSingle(NumericUpDownRGBg.Value)
        If init = False Then Exit Sub
        RadioButtonSimul06.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' Same pattern as the red factor, for the blue factor.
    ''' </summary>
    Private Sub NumericUpDownRGBb_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRGBb.ValueChanged
        TrackBarRGBb.Value = Convert.ToInt32(10 * NumericUpDownRGBb.Value)
        Form1.optScaleB = Convert.ToSingle(NumericUpDownRGBb.Value)
        If init = False Then Exit Sub
        RadioButtonSimul06.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' Offset boxes map one-to-one onto their trackbars, so 128 in the box is 128 on the bar. After
    ''' init, a change selects the offset simulation (Simul07).
    ''' </summary>
    Private Sub NumericUpDownRGBplusR_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRGBplusR.ValueChanged
        TrackBarRGBplusR.Value = Convert.ToInt32(NumericUpDownRGBplusR.Value)
        Form1.optPlusR = Convert.ToInt32(NumericUpDownRGBplusR.Value)
        If init = False Then Exit Sub
        RadioButtonSimul07.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' Same pattern as the red offset, for green.
    ''' </summary>
    Private Sub NumericUpDownRGBplusG_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRGBplusG.ValueChanged
        TrackBarRGBplusG.Value = Convert.ToInt32(NumericUpDownRGBplusG.Value)
        Form1.optPlusG = Convert.ToInt32(NumericUpDownRGBplusG.Value)
        If init = False Then Exit Sub
        RadioButtonSimul07.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' Same pattern as the red offset, for blue.
    ''' </summary>
    Private Sub NumericUpDownRGBplusB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownRGBplusB.ValueChanged
        TrackBarRGBplusB.Value = Convert.ToInt32(NumericUpDownRGBplusB.Value)
        Form1.optPlusB = Convert.ToInt32(NumericUpDownRGBplusB.Value)
        If init = False Then Exit Sub
        RadioButtonSimul07.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' The divisor maps one-to-one to its trackbar and goes to Form1.optJOSUU. After init, the
    ''' current JoWAY() result is also stored before switching to Simul08, so Simulation passes both
    ''' values to CorrectDivideColorImage.
    ''' </summary>
    Private Sub NumericUpDownJOSUU_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownJOSUU.ValueChanged
        TrackBarJOSUU.Value = Convert.ToInt32(NumericUpDownJOSUU.Value)
        Form1.optJOSUU = Convert.ToInt32(NumericUpDownJOSUU.Value)
        If init = False Then Exit Sub
        Form1.optJoWAY = JoWAY()
        RadioButtonSimul08.Checked = True
        Simulation()
    End Sub

    Private Sub NumericUpDownGAMMA_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownGAMMA.ValueChanged
        ' ButtonReverseGAMMA_Click raises ReverseGAMMA while it sets this box itself. This handler
        ' then does nothing, and the button syncs the trackbar, Form1.optGammaValue and the redraw
        ' on its own.
        If ReverseGAMMA = True Then Exit Sub
        ' Gamma is held at a hundredfold on the trackbar, so 2.2 becomes 220. No simulation type
        ' is switched here, so the redraw keeps the current effect.
        TrackBarGAMMA.Value = Convert.ToInt32(100 * NumericUpDownGAMMA.Value)
        Form1.optGammaValue = Convert.ToSingle(NumericUpDownGAMMA.Value)
        If init = False Then Exit Sub
        Simulation()
    End Sub

    ''' <summary>
    ''' The threshold also uses a hundredfold trackbar, so 0.5 becomes 50. After init, a change
    ''' forces Simul10 with the plain threshold button BW0; BW0 and the error-diffusion branch BW3
    ''' are the two branches in Simulation that read Form1.optSIKII.
    ''' </summary>
    Private Sub NumericUpDownSIKII_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownSIKII.ValueChanged
        TrackBarSIKII.Value = Convert.ToInt32(100 * NumericUpDownSIKII.Value)
        Form1.optSIKII = Convert.ToSingle(NumericUpDownSIKII.Value)
        If init = False Then Exit Sub
        RadioButtonSimul10.Checked = True
        RadioButtonBW0.Checked = True
        Simulation()
    End Sub

    ''' <summary>
    ''' Trackbar Scroll handlers only push the bar's value into the paired box, and the box's
    ''' ValueChanged handler does the real work. Setting TrackBar.Value from code does not raise
    ''' Scroll, so the two handlers do not call each other in a loop.
    ''' </summary>
    Private Sub TrackBarBrightness_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarBrightness.Scroll
        NumericUpDownBrightness.Value = TrackBarBrightness.Value
    End Sub

    Private Sub TrackBarContrast_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarContrast.Scroll
        NumericUpDownContrast.Value = TrackBarContrast.Value
    End Sub

    Private Sub TrackBarSATURATION_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSATURATION.Scroll
        NumericUpDownSATURATION.Value = TrackBarSATURATION.Value
    End Sub

    Private Sub TrackBarRGBr_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRGBr.Scroll
        ' Dividing by 10 undoes the tenfold scale, so bar 15 gives a factor of 1.5.
        NumericUpDownRGBr.Value = TrackBarRGBr.Value / 10
    End Sub

    Private Sub TrackBarRGBg_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRGBg.Scroll
        NumericUpDownRGBg.Value = TrackBarRGBg.Value / 10
    End Sub

    Private Sub TrackBarRGBb_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRGBb.Scroll
        NumericUpDownRGBb.Value = TrackBarRGBb.Value / 10
    End Sub

    Private Sub TrackBarRGBplusR_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRGBplusR.Scroll
        NumericUpDownRGBplusR.Value = TrackBarRGBplusR.Value
    End Sub

    Private Sub TrackBarRGBplusG_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRGBplusG.Scroll
        NumericUpDownRGBplusG.Value = TrackBarRGBplusG.Value
    End Sub

    Private Sub TrackBarRGBplusB_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarRGBplusB.Scroll
        NumericUpDownRGBplusB.Value = TrackBarRGBplusB.Value
    End Sub

    Private Sub TrackBarJOSUU_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarJOSUU.Scroll
        NumericUpDownJOSUU.Value = TrackBarJOSUU.Value
    End Sub

    Private Sub TrackBarGAMMA_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarGAMMA.Scroll
        ' Same ReverseGAMMA guard as the box handler. Bar 45 gives a gamma of 0.45.
        If ReverseGAMMA = True Then Exit Sub
        NumericUpDownGAMMA.Value = TrackBarGAMMA.Value / 100
    End Sub

    Private Sub TrackBarSIKII_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarSIKII.Scroll
        ' Bar 50 gives a threshold of 0.5.
        NumericUpDownSIKII.Value = TrackBarSIKII.Value / 100
    End Sub

    Private Sub CheckBoxGammaMINUS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGammaMINUS.CheckedChanged
        ' Both gamma check boxes only store their state on Form1 and redraw. Simulation itself
        ' reads the check boxes, applying the minus step before the chosen effect and the plus
        ' step after it.
        Form1.optGammaMINUS = CheckBoxGammaMINUS.Checked
        If init = False Then Exit Sub
        Simulation()
    End Sub

    Private Sub CheckBoxGammaPLUS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGammaPLUS.CheckedChanged
        Form1.optGammaPLUS = CheckBoxGammaPLUS.Checked
        If init = False Then Exit Sub
        Simulation()
    End Sub

    Private Sub ButtonReverseGAMMA_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonReverseGAMMA.Click
        ' ReverseGAMMA stays True while the box and bar are set, so their handlers return at once.
        ' Without it, the box handler would run its own sync and redraw on top of the ones here.
        ReverseGAMMA = True
        Dim ImgSIKII As Single = Convert.ToSingle(NumericUpDownGAMMA.Value)
        ' Replaces gamma with its reciprocal: 2.2 becomes about 0.4545, shown on the bar as
        ' CInt(45.45) = 45. Zero is left as zero, so no division by zero occurs. The reciprocal
        ' must lie within the box's and bar's ranges, or setting Value throws.
        If ImgSIKII <> 0 Then ImgSIKII = 1 / ImgSIKII
        NumericUpDownGAMMA.Value = Convert.ToDecimal(ImgSIKII)
        TrackBarGAMMA.Value = CInt(ImgSIKII * 100)
        Form1.optGammaValue = ImgSIKII
        ReverseGAMMA = False
        ' One redraw, after the box, bar and Form1 value all agree.
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonResetBCS_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonResetBCS.Click
        ' Remembers which button in rbSMs is checked (index 0 if none), because the value changes
        ' below run handlers that may select another simulation type. Re-checking rbSMs(s1)
        ' afterwards keeps the user's choice.
        Dim s1 As Integer = 0
        For c1 As Integer = 0 To rbSMs.Length - 1
            If rbSMs(c1).Checked = True Then s1 = c1 : Exit For
        Next c1
        NumericUpDownBrightness.Value = 0
        NumericUpDownContrast.Value = 0
        NumericUpDownSATURATION.Value = 0
        rbSMs(s1).Checked = True
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonInitBCS_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonInitBCS.Click
        ' Same save-and-restore as the reset button; only the loaded values differ (10, 10 and 2).
        Dim s1 As Integer = 0
        For c1 As Integer = 0 To rbSMs.Length - 1
            If rbSMs(c1).Checked = True Then s1 = c1 : Exit For
        Next c1
        NumericUpDownBrightness.Value = 10
        NumericUpDownContrast.Value = 10
        NumericUpDownSATURATION.Value = 2
        rbSMs(s1).Checked = True
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonResetRGB_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonResetRGB.Click
        ' No selection is saved here. Each factor that actually changes fires its handler, which
        ' switches to Simul06. If all three are already 1, ValueChanged does not fire and the
        ' current simulation type stays.
        NumericUpDownRGBr.Value = 1
        NumericUpDownRGBg.Value = 1
        NumericUpDownRGBb.Value = 1
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonInitRGB_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonInitRGB.Click
        ' Init loads red 2, green 1 and blue 1, which land on the bars as 20, 10 and 10.
        NumericUpDownRGBr.Value = 2
        NumericUpDownRGBg.Value = 1
        NumericUpDownRGBb.Value = 1
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonResetRGBplus_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonResetRGBplus.Click
        ' As with the RGB reset, any offset that changes switches the view to Simul07 through its
        ' handler.
        NumericUpDownRGBplusR.Value = 0
        NumericUpDownRGBplusG.Value = 0
        NumericUpDownRGBplusB.Value = 0
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonInitRGBplus_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonInitRGBplus.Click
        ' Init adds 128 to red only, leaving green and blue at 0.
        NumericUpDownRGBplusR.Value = 128
        NumericUpDownRGBplusG.Value = 0
        NumericUpDownRGBplusB.Value = 0
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonResetAGS_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonResetAGS.Click
        ' Saving the simulation choice matters here because the divisor handler selects Simul08,
        ' and the threshold handler selects Simul10 and BW0. rbSMs(s1) restores only the
        ' simulation type, so BW0 stays checked if the threshold changed.
        Dim s1 As Integer = 0
        For c1 As Integer = 0 To rbSMs.Length - 1
            If rbSMs(c1).Checked = True Then s1 = c1 : Exit For
        Next c1
        NumericUpDownJOSUU.Value = 2
        ' Gamma 2.2 and threshold 0.5 land on their bars as 220 and 50.
        NumericUpDownGAMMA.Value = CDec(2.2F)
        NumericUpDownSIKII.Value = CDec(0.5)
        RadioButtonJoWAY2.Checked = True
        CheckBoxGammaMINUS.Checked = False
        CheckBoxGammaPLUS.Checked = False
        rbSMs(s1).Checked = True
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonInitAGS_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonInitAGS.Click
        Dim s1 As Integer = 0
        For c1 As Integer = 0 To rbSMs.Length - 1
            If rbSMs(c1).Checked = True Then s1 = c1 : Exit For
        Next c1
        ' Differs from the reset only in divisor 5 (at most 125 colours) and both gamma steps
        ' switched on.
        NumericUpDownJOSUU.Value = 5
        NumericUpDownGAMMA.Value = CDec(2.2F)
        NumericUpDownSIKII.Value = CDec(0.5)
        RadioButtonJoWAY2.Checked = True
        CheckBoxGammaMINUS.Checked = True
        CheckBoxGammaPLUS.Checked = True
        rbSMs(s1).Checked = True
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonResetALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonResetALL.Click
        ' Each numeric change fires its handler, which may switch simulation types along the way.
        ' RadioButtonSimul00 is checked last, so the reset ends on the unprocessed original view.
        NumericUpDownBrightness.Value = 0
        NumericUpDownContrast.Value = 0
        NumericUpDownSATURATION.Value = 0
        NumericUpDownRGBr.Value = 1
        NumericUpDownRGBg.Value = 1
        NumericUpDownRGBb.Value = 1
        NumericUpDownRGBplusR.Value = 0
        NumericUpDownRGBplusG.Value = 0
        NumericUpDownRGBplusB.Value = 0
        NumericUpDownJOSUU.Value = 2
        NumericUpDownGAMMA.Value = CDec(2.2F)
        NumericUpDownSIKII.Value = CDec(0.5)
        RadioButtonJoWAY2.Checked = True
        CheckBoxGammaMINUS.Checked = False
        CheckBoxGammaPLUS.Checked = False
        CheckBoxZoomUP.Checked = False
        ' The custom weights have no control of their own here. They are written straight to
        ' Form1, so choosing RadioButtonParam8 later loads 0.3, 0.4 and 0.5.
        Form1.optSELFxR = 0.3
        Form1.optSELFxG = 0.4
        Form1.optSELFxB = 0.5
        RadioButtonBW0.Checked = True
        ' Selecting Param0 loads its preset weights through RadioButtonParamS_CheckedChanged,
        ' which can switch to Simul09 before Simul00 is checked two lines below.
        RadioButtonParam0.Checked = True
        RadioButtonSimul00.Checked = True
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub ButtonInitALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles ButtonInitALL.Click
        ' Same sequence as the reset with each group's Init values, and Simul00 is again checked
        ' last.
        NumericUpDownBrightness.Value = 10
        NumericUpDownContrast.Value = 10
        NumericUpDownSATURATION.Value = 2
        NumericUpDownRGBr.Value = 2
        NumericUpDownRGBg.Value = 1
        NumericUpDownRGBb.Value = 1
        NumericUpDownRGBplusR.Value = 128
        NumericUpDownRGBplusG.Value = 0
        NumericUpDownRGBplusB.Value = 0
        NumericUpDownJOSUU.Value = 5
        NumericUpDownGAMMA.Value = CDec(2.2F)
        NumericUpDownSIKII.Value = CDec(0.5)
        RadioButtonJoWAY2.Checked = True
        CheckBoxGammaMINUS.Checked = True
        CheckBoxGammaPLUS.Checked = True
        CheckBoxZoomUP.Checked = False
        Form1.optSELFxR = 0.3
        Form1.optSELFxG = 0.4
        Form1.optSELFxB = 0.5
        RadioButtonBW0.Checked = True
        RadioButtonParam0.Checked = True
        RadioButtonSimul00.Checked = True
        Simulation()
        ButtonOK.Select()
    End Sub

    Private Sub RadioButtonSimulS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles RadioButtonSimul00.CheckedChanged, RadioButtonSimul01.CheckedChanged, RadioButtonSimul02.CheckedChanged, RadioButtonSimul03.CheckedChanged, RadioButtonSimul04.CheckedChanged, RadioButtonSimul05.CheckedChanged, RadioButtonSimul06.CheckedChanged, RadioButtonSimul07.CheckedChanged, RadioButtonSimul08.CheckedChanged, RadioButtonSimul09.CheckedChanged, RadioButtonSimul10.CheckedChanged
        ' Runs for both the button being cleared and the one being set, so Simulation may run
        ' twice per change. After init, the index of the first checked button in rbSMs is kept in
        ' Form1.optRBsm; before init nothing is recorded and Simulation returns at once.
        If init = True Then
            For c1 As Integer = 0 To rbSMs.Length - 1
                If rbSMs(c1).Checked = True Then Form1.optRBsm = c1 : Exit For
            Next c1
        End If
        Simulation()
    End Sub

    ''' <summary>
    ''' Rebuilds the preview from MyPicIMG on every call, never from the previous SimulIMG, so
    ''' effects do not stack. At most one effect is applied: the branch of the first checked
    ''' simulation button. It does nothing until init is True, so handlers that fire while controls
    ''' are being set up draw nothing.
    ''' </summary>
    Private Sub Simulation()
        If init = False Then Exit Sub
        ' Starts as a reference to MyPicIMG. With Simul00 and both gamma boxes off, the right box
        ' shows the same image object as the left.
        SimulIMG = MyPicIMG
        If CheckBoxGammaMINUS.Checked = True Then SimulIMG = DialogPicture.CreateGammaMINUSedImage(SimulIMG)
        If RadioButtonSimul00.Checked Then 'オリジナルはシュミレートしない
        ElseIf RadioButtonSimul01.Checked Then
            SimulIMG = DialogPicture.AdjustBrightness(SimulIMG, Convert.ToInt32(NumericUpDownBrightness.Value))
        ElseIf RadioButtonSimul02.Checked Then
            SimulIMG = DialogPicture.AdjustContrast(SimulIMG, Convert.ToSingle(NumericUpDownContrast.Value))
        ElseIf RadioButtonSimul03.Checked Then
            ' Saturation uses the same Form1.xR/xG/xB weights that the parameter buttons set. That
            ' is why RadioButtonParamS_CheckedChanged leaves Simul03 selected instead of jumping
            ' to the grayscale view.
            SimulIMG = DialogPicture.ChangeSaturation(SimulIMG, Form1.xR, Form1.xG, Form1.xB, _
                Convert.ToSingle(NumericUpDownSATURATION.Value))
        ElseIf RadioButtonSimul04.Checked Then
            SimulIMG = DialogPicture.CreateSepiatoneImage(SimulIMG)
        ElseIf RadioButtonSimul05.Checked Then
            SimulIMG = DialogPicture.CreateNegativeImage(SimulIMG)
        ElseIf RadioButtonSimul06.Checked Then
            ' The scale factors are read from Form1, which the RGB box handlers update before they
            ' call Simulation.
            SimulIMG = DialogPicture.CreateColorCorrectedImage(SimulIMG, Form1.optScaleR, Form1.optScaleG, Form1.optScaleB)
        ElseIf RadioButtonSimul07.Checked Then
            Dim simuBMP As Bitmap
            ' The call gets a new Bitmap copy and that copy is shown, so whatever the call does to
            ' its bitmap never reaches MyPicIMG. The divide branch and the BW4–BW9 branches follow
            ' the same pattern.
            simuBMP = New Bitmap(SimulIMG)
            DialogPicture.AdjustColorImage(simuBMP, Form1.optPlusR, Form1.optPlusG, Form1.optPlusB)
            SimulIMG = simuBMP
        ElseIf RadioButtonSimul08.Checked Then
            Dim simuBMP As Bitmap
            simuBMP = New Bitmap(SimulIMG)
            DialogPicture.CorrectDivideColorImage(simuBMP, Form1.optJOSUU, Form1.optJoWAY)
            SimulIMG = simuBMP
        ElseIf RadioButtonSimul09.Checked Then
            SimulIMG = DialogPicture.CreateGrayscaleImage(SimulIMG, Form1.xR, Form1.xG, Form1.xB)
        ElseIf RadioButtonSimul10.Checked Then
            ' Select Case True runs the first checked BW button; if none is checked, SimulIMG
            ' passes on unchanged. The four 1-bit results are redrawn by SizedImage into a new
            ' MyPicSIZ-sized bitmap of the default 32bpp ARGB format.
            Select Case True
                Case RadioButtonBW0.Checked
                    SimulIMG = SizedImage(DialogPicture.Create1bppImage(CType(SimulIMG, Bitmap), Form1.optSIKII))
                Case RadioButtonBW1.Checked
                    SimulIMG = SizedImage(DialogPicture.Create1bppImageWithRandomDithering(CType(SimulIMG, Bitmap)))
                Case RadioButtonBW2.Checked
                    SimulIMG = SizedImage(DialogPicture.Create1bppImageWithOrderedDithering(CType(SimulIMG, Bitmap)))
                Case RadioButtonBW3.Checked
                    SimulIMG = SizedImage(DialogPicture.Create1bppImageWithErrorDiffusion(CType(SimulIMG, Bitmap), Form1.optSIKII))
                Case RadioButtonBW4.Checked
                    Dim simuBMP As Bitmap
                    simuBMP = New Bitmap(SimulIMG)
                    ' The string picks the mode passed to SimplifiedColorImage; the six branches
                    ' BW4 to BW9 differ only in it.
                    DialogPicture.SimplifiedColorImage(simuBMP, "HSV")
                    SimulIMG = simuBMP
                Case RadioButtonBW5.Checked
                    Dim simuBMP As Bitmap
                    simuBMP = New Bitmap(SimulIMG)
                    DialogPicture.SimplifiedColorImage(simuBMP, "HSL")
                    SimulIMG = simuBMP
                Case RadioButtonBW6.Checked
                    Dim simuBMP As Bitmap
                    simuBMP = New Bitmap(SimulIMG)
                    DialogPicture.SimplifiedColorImage(simuBMP, "R")
                    SimulIMG = simuBMP
                Case RadioButtonBW7.Checked
                    Dim simuBMP As Bitmap
                    simuBMP = New Bitmap(SimulIMG)
                    DialogPicture.SimplifiedColorImage(simuBMP, "G")
                    SimulIMG = simuBMP
                Case RadioButtonBW8.Checked
                    Dim simuBMP As Bitmap
                    simuBMP = New Bitmap(SimulIMG)
                    DialogPicture.SimplifiedColorImage(simuBMP, "B")
                    SimulIMG = simuBMP
                Case RadioButtonBW9.Checked
                    Dim simuBMP As Bitmap
                    simuBMP = New Bitmap(SimulIMG)
                    DialogPicture.SimplifiedColorImage(simuBMP, "Average")
                    SimulIMG = simuBMP
            End Select
        End If
        ' The gamma-plus step runs last, after any effect, as the counterpart of the gamma-minus
        ' step applied first.
        If CheckBoxGammaPLUS.Checked = True Then SimulIMG = DialogPicture.CreateGammaAdjustedImage(SimulIMG)
        ' Both boxes are reassigned and refreshed so the original and the result repaint together.
        ' The tooltips are rebuilt on every call because they quote the current divisor.
        PictureBox1.Image = MyPicIMG
        PictureBox2.Image = SimulIMG
        PictureBox1.Refresh()
        PictureBox2.Refresh()
        LabelInfo.Text = pbxSizeText()
        ToolTip1.SetToolTip(NumericUpDownJOSUU, JOUSUU_IROSUU())
        ToolTip1.SetToolTip(TrackBarJOSUU, JOUSUU_IROSUU())
    End Sub

    ''' <summary>
    ''' Builds the Japanese tooltip text for the divisor controls. It ends with the maximum colour
    ''' count, which is the divisor cubed: divisor 5 gives 125, and divisor 22 gives 10,648 with the
    ''' "#,0" thousands separator.
    ''' </summary>
    Private Function JOUSUU_IROSUU() As String
        Dim jousuu As Integer = Convert.ToInt32(NumericUpDownJOSUU.Value)
        Dim irosuu As Integer = jousuu * jousuu * jousuu
        JOUSUU_IROSUU = "RGB減色「除数」" & vbCrLf _
            & "　各ピクセル毎の R,G,B それぞれの値を割ることで、色数を減らして単純化し" & vbCrLf _
            & "　黎明期のパソコンやモダンアートなどに見られる「ベタ塗り」画像へ変換します。" & vbCrLf & vbCrLf _
            & "除数の３乗が最大の色数(論理値)になります。" & vbCrLf _
            & "　除数 [" & jousuu.ToString & "] → 最大色数 [" & irosuu.ToString("#,0") & "] 色"
    End Function

    Private Sub RadioButtonParamS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles RadioButtonParam0.CheckedChanged, RadioButtonParam1.CheckedChanged, RadioButtonParam2.CheckedChanged, RadioButtonParam3.CheckedChanged, RadioButtonParam4.CheckedChanged, RadioButtonParam5.CheckedChanged, RadioButtonParam6.CheckedChanged, RadioButtonParam7.CheckedChanged, RadioButtonParam8.CheckedChanged
        ' After init, the checked button's index in rbPMs goes to Form1.optRBpm. The chosen
        ' preset's weights are then loaded into the XR/XG/XB boxes, whose ValueChanged handlers
        ' move their trackbars and redraw.
        Dim RB As RadioButton
        If init = True Then
            For c1 As Integer = 0 To rbPMs.Length - 1
                If rbPMs(c1).Checked = True Then Form1.optRBpm = c1 : Exit For
            Next c1
        End If
        ' Presets are Single constants converted with CDec, and the trackbars show them a
        ' thousandfold: 0.3086 becomes Convert.ToInt32(308.6) = 309. Param8 instead loads the
        ' custom weights saved in Form1.optSELFxR/G/B.
        Select Case True
            Case RadioButtonParam0.Checked
                NumericUpDownXR.Value = CDec(0.3086F)
                NumericUpDownXG.Value = CDec(0.6094F)
                NumericUpDownXB.Value = CDec(0.082F)
            Case RadioButtonParam1.Checked
                NumericUpDownXR.Value = CDec(0.2126F)
                NumericUpDownXG.Value = CDec(0.7152F)
                NumericUpDownXB.Value = CDec(0.0722F)
            Case RadioButtonParam2.Checked
                NumericUpDownXR.Value = CDec(0.299F)
                NumericUpDownXG.Value = CDec(0.587F)
                NumericUpDownXB.Value = CDec(0.114F)
            Case RadioButtonParam3.Checked
                NumericUpDownXR.Value = CDec(0.3F)
                NumericUpDownXG.Value = CDec(0.6F)
                NumericUpDownXB.Value = CDec(0.1F)
            Case RadioButtonParam4.Checked
                NumericUpDownXR.Value = CDec(0.3F)
                NumericUpDownXG.Value = CDec(0.59F)
                NumericUpDownXB.Value = CDec(0.11F)
            Case RadioButtonParam5.Checked
                NumericUpDownXR.Value = CDec(0.298912F)
                NumericUpDownXG.Value = CDec(0.586611F)
                NumericUpDownXB.Value = CDec(0.114478F)
            Case RadioButtonParam6.Checked
                NumericUpDownXR.Value = CDec(0.298839F)
                NumericUpDownXG.Value = CDec(0.586811F)
                NumericUpDownXB.Value = CDec(0.11435F)
            Case RadioButtonParam7.Checked
                NumericUpDownXR.Value = CDec(0.25)
                NumericUpDownXG.Value = CDec(0.5)
                NumericUpDownXB.Value = CDec(0.25)
            Case RadioButtonParam8.Checked
                NumericUpDownXR.Value = CDec(Form1.optSELFxR)
                NumericUpDownXG.Value = CDec(Form1.optSELFxG)
                NumericUpDownXB.Value = CDec(Form1.optSELFxB)
        End Select
        ' The Form1 weights are copied from the boxes after each preset load, whichever button
        ' raised the event.
        Form1.xR = Convert.ToSingle(NumericUpDownXR.Value)
        Form1.xG = Convert.ToSingle(NumericUpDownXG.Value)
        Form1.xB = Convert.ToSingle(NumericUpDownXB.Value)
        ' Both the cleared and the checked button raise this event; only the checked one switches
        ' the view and redraws. Grayscale (Simul09) is selected unless saturation (Simul03), the
        ' other user of these weights, is already showing.
        RB = CType(sender, RadioButton)
        If RB.Checked = True Then
            If Not RadioButtonSimul03.Checked Then RadioButtonSimul09.Checked = True
            Simulation()
        End If
    End Sub

    Private Sub NumericUpDownXR_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownXR.ValueChanged
        ' Weights sit on the trackbar at a thousandfold, so 0.299 becomes 299. Form1.xR and the
        ' saved custom weight change only while both Simul09 and Param8 are selected. Otherwise an
        ' edit moves the box and redraws, but Form1.xR keeps its previous value.
        TrackBarXR.Value = Convert.ToInt32(1000 * NumericUpDownXR.Value)
        If RadioButtonSimul09.Checked = True And RadioButtonParam8.Checked = True Then
            Form1.xR = Convert.ToSingle(NumericUpDownXR.Value)
            Form1.optSELFxR = Convert.ToSingle(NumericUpDownXR.Value)
        End If
        Simulation()
    End Sub

    Private Sub NumericUpDownXG_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownXG.ValueChanged
        ' Same rule as the red weight, for green.
        TrackBarXG.Value = Convert.ToInt32(1000 * NumericUpDownXG.Value)
        If RadioButtonSimul09.Checked = True And RadioButtonParam8.Checked = True Then
            Form1.xG = Convert.ToSingle(NumericUpDownXG.Value)
            Form1.optSELFxG = Convert.ToSingle(NumericUpDownXG.Value)
        End If
        Simulation()
    End Sub

    Private Sub NumericUpDownXB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownXB.ValueChanged
        ' Same rule as the red weight, for blue.
        TrackBarXB.Value = Convert.ToInt32(1000 * NumericUpDownXB.Value)
        If RadioButtonSimul09.Checked = True And RadioButtonParam8.Checked = True Then
            Form1.xB = Convert.ToSingle(NumericUpDownXB.Value)
            Form1.optSELFxB = Convert.ToSingle(NumericUpDownXB.Value)
        End If
        Simulation()
    End Sub

    Private Sub TrackBarXR_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXR.Scroll
        ' Bar 299 gives a weight of 0.299.
        NumericUpDownXR.Value = TrackBarXR.Value / 1000
    End Sub

    Private Sub TrackBarXG_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXG.Scroll
        NumericUpDownXG.Value = TrackBarXG.Value / 1000
    End Sub

    Private Sub TrackBarXB_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXB.Scroll
        NumericUpDownXB.Value = TrackBarXB.Value / 1000
    End Sub

    Private Sub TrackBarXs_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarXR.Enter, TrackBarXG.Enter, TrackBarXB.Enter
        ' Entering any weight trackbar selects custom parameters and grayscale, the one
        ' combination in which the weight handlers store edits into Form1. Checking Param8 also
        ' reloads the saved custom weights into the boxes.
        RadioButtonParam8.Checked = True : RadioButtonSimul09.Checked = True
    End Sub

    Private Sub RadioButtonBWs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles RadioButtonBW0.CheckedChanged, RadioButtonBW1.CheckedChanged, RadioButtonBW2.CheckedChanged, RadioButtonBW3.CheckedChanged, RadioButtonBW4.CheckedChanged, RadioButtonBW5.CheckedChanged, RadioButtonBW6.CheckedChanged, RadioButtonBW7.CheckedChanged, RadioButtonBW8.CheckedChanged, RadioButtonBW9.CheckedChanged
        Dim RB As RadioButton
        ' After init, the checked button's index in rbBWs goes to Form1.optRBbw. Simul10 is then
        ' forced so the chosen BW mode is what Simulation renders.
        If init = True Then
            For c1 As Integer = 0 To rbBWs.Length - 1
                If rbBWs(c1).Checked = True Then Form1.optRBbw = c1 : Exit For
            Next c1
        End If
        RadioButtonSimul10.Checked = True 'えいやでシミュレーション・タイプを変更（両RBsがON）
        ' Only the newly checked button redraws here; the cleared button's event only records and
        ' switches.
        RB = CType(sender, RadioButton)
        If RB.Checked = True Then Simulation()
    End Sub

    ''' <summary>
    ''' Returns a new MyPicSIZ bitmap holding the top-left MyPicSIZ area of vImg, drawn pixel for
    ''' pixel and not scaled, so a larger source is cropped. The temporary copy and the Graphics are
    ''' disposed, and the returned bitmap belongs to the caller.
    ''' </summary>
    Private Function SizedImage(ByVal vImg As Image) As Image
        Dim BMP As New Bitmap(MyPicSIZ.Width, MyPicSIZ.Height)
        Dim destRect, srcRect As Rectangle
        Dim gr As Graphics
        gr = Graphics.FromImage(BMP)
        Dim img2 As Bitmap = New Bitmap(vImg)
        srcRect = New Rectangle(0, 0, MyPicSIZ.Width, MyPicSIZ.Height)
        destRect = New Rectangle(0, 0, srcRect.Width, srcRect.Height)
        gr.DrawImage(img2, destRect, srcRect, GraphicsUnit.Pixel)
        gr.Dispose()
        img2.Dispose()
        Return BMP
    End Function

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim PB1 As PictureBox = CType(sender, PictureBox)
        Dim ptNow1, ptNow2 As Point
        ' Converts the screen cursor position to the box's client coordinates. The shown image is
        ' copied only when the click falls within MyPicSIZ from the box's top-left corner, so
        ' clicks past the image's width or height copy nothing.
        ptNow1 = Cursor.Position
        ptNow2 = New Point(ptNow1.X, Cursor.Position.Y)
        ptNow2 = PB1.PointToClient(ptNow2)
        If ptNow2.X < MyPicSIZ.Width And ptNow2.Y < MyPicSIZ.Height Then
            Clipboard.SetImage(SizedImage(PictureBox1.Image))
        End If
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Same hit test as PictureBox1, but copies the simulated image.
        Dim PB1 As PictureBox = CType(sender, PictureBox)
        Dim ptNow1, ptNow2 As Point
        ptNow1 = Cursor.Position
        ptNow2 = New Point(ptNow1.X, Cursor.Position.Y)
        ptNow2 = PB1.PointToClient(ptNow2)
        If ptNow2.X < MyPicSIZ.Width And ptNow2.Y < MyPicSIZ.Height Then
            Clipboard.SetImage(SizedImage(PictureBox2.Image))
        End If
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCopy.Click
        ' Copies the simulated image without a position check, cut to MyPicSIZ by SizedImage.
        Clipboard.SetImage(SizedImage(PictureBox2.Image))
        ButtonOK.Select()
    End Sub

End Class
