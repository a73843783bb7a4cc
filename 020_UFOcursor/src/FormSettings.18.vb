' Handles the settings form's controls for colors, rotation direction, N/Z traversal pattern and
' sound level, keeping each form-level setting and its on-screen sample in step. Every color
' button runs the same sequence: seed ColorDialog1 with the current value, refill its custom
' swatches through DialogCustomColorSet, then on OK store the choice and, for most buttons,
' repaint a sample with an alpha taken from an opacity setting. For direction and pattern, the
' radio groups hold the state: clicking a display label or picture advances the group, and the
' CheckedChanged handlers store codes and refresh the display. The sound track bars turn their
' position into resource names in wavPath0, wavPath1 and wavOrgan before a preview plays. The
' display, swatch and sound helpers return at once until Initialized is True.
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ' audio sounds

#Region "Busy pointer setting"

    ' Event handlers

    Private Sub ButtonCursorColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCursorColorSet.Click
        ' Seeding the dialog with the current color lets the user adjust from the existing value.
        ' The swatches are rebuilt on every click so they show colors changed meanwhile by the
        ' other buttons.
        ColorDialog1.Color = CursorColor
        DialogCustomColorSet()

        ' Only OK commits. On Cancel, CursorColor and every sample keep their previous values.
        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            CursorColor = ColorDialog1.Color
            ' Alpha is the opacity setting times 2.55, which maps a 0–100 percentage onto 0–255.
            ' For example, opacity4 = 60 gives 153, and 50 gives 127.5, which the implicit Integer
            ' conversion rounds half-to-even to 128. A product outside 0–255 makes FromArgb throw
            ' ArgumentException.
            LabelCursorSample.BackColor = Color.FromArgb(opacity4 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B)
            ' This sample takes its alpha from opacity1 instead of opacity4, so the same cursor
            ' color can appear with a different transparency here than on the three cursor labels.
            ButtonUFOsSampleSelect.BackColor = Color.FromArgb(opacity1 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B)
            LabelMovCsrSmpl.BackColor = Color.FromArgb(opacity4 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B)
            LabelScannerCursorMoveSample.BackColor = Color.FromArgb(opacity4 * 2.55, CursorColor.R, CursorColor.G, CursorColor.B)

            ' Runs only after CursorColor and the sample colors are set, so anything it reads from
            ' them already holds the new choice.
            UFOsizeSampleDisp()
        End If
    End Sub

    ''' <summary>
    ''' Same dialog sequence as the background button, but for text color. Each sample uses the same
    ''' opacity as its background counterpart (opacity4 and opacity1), so text and fill share one
    ''' transparency.
    ''' </summary>
    Private Sub ButtonCursorForeColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCursorForeColorSet.Click
        ColorDialog1.Color = CursorForeColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            CursorForeColor = ColorDialog1.Color
            ' Only RGB is taken from the picked color; the dialog's alpha is replaced by the
            ' scaled opacity.
            LabelCursorSample.ForeColor = Color.FromArgb(opacity4 * 2.55, CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            ButtonUFOsSampleSelect.ForeColor = Color.FromArgb(opacity1 * 2.55, CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)

            UFOsizeSampleDisp()
        End If
    End Sub

    ''' <summary>
    ''' Macro colors go only to LabelMacroSample, with alpha from opacity6. No size preview is
    ''' refreshed for them.
    ''' </summary>
    Private Sub ButtonMacroColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMacroColorSet.Click
        ColorDialog1.Color = MacroColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            MacroColor = ColorDialog1.Color
            LabelMacroSample.BackColor = Color.FromArgb(opacity6 * 2.55, MacroColor.R, MacroColor.G, MacroColor.B)
        End If
    End Sub

    ''' <summary>
    ''' Text color for the macro sample, scaled by the same opacity6 as its background so both stay
    ''' equally transparent.
    ''' </summary>
    Private Sub ButtonMacroForeColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMacroForeColorSet.Click
        ColorDialog1.Color = MacroForeColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            MacroForeColor = ColorDialog1.Color
            LabelMacroSample.ForeColor = Color.FromArgb(opacity6 * 2.55, MacroForeColor.R, MacroForeColor.G, MacroForeColor.B)
        End If
    End Sub

    ''' <summary>
    ''' There is no sample label for MacroLineColor here. The value is only stored, and the user
    ''' sees it again as the last custom swatch built by DialogCustomColorSet.
    ''' </summary>
    Private Sub ButtonMacroLineColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMacroLineColorSet.Click
        ColorDialog1.Color = MacroLineColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            MacroLineColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The UFO color feeds the normal UFO sample, with alpha from opacity1, and then the size
    ''' preview.
    ''' </summary>
    Private Sub ButtonUFOsColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonUFOsColorSet.Click
        ColorDialog1.Color = UFOsColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            UFOsColor = ColorDialog1.Color
            ' Only the normal sample is painted here. The selection sample shows CursorColor
            ' instead.
            ButtonUFOsSampleNormal.BackColor = Color.FromArgb(opacity1 * 2.55, UFOsColor.R, UFOsColor.G, UFOsColor.B)

            UFOsizeSampleDisp()
        End If
    End Sub

    Private Sub ButtonUFOsForeColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonUFOsForeColorSet.Click
        ColorDialog1.Color = UFOsForeColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            UFOsForeColor = ColorDialog1.Color
            ' Text alpha on the normal UFO sample is half the fill's. For example, opacity1 = 100
            ' gives 255 / 2 = 127.5, which converts to 128, so the text stays fainter than its
            ' background.
            ButtonUFOsSampleNormal.ForeColor = Color.FromArgb(opacity1 * 2.55 / 2, UFOsForeColor.R, UFOsForeColor.G, UFOsForeColor.B)

            UFOsizeSampleDisp()
        End If
    End Sub

    ''' <summary>
    ''' Carpet colors use opacity3 for alpha, so a change to that setting affects all three carpet
    ''' samples alike.
    ''' </summary>
    Private Sub ButtonCarpetColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCarpetColorSet.Click
        ColorDialog1.Color = CarpetColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            CarpetColor = ColorDialog1.Color
            ' The carpet color paints the sample's background, while the speedmeter and message
            ' colors below paint label text.
            LabelCarpetSample.BackColor = Color.FromArgb(opacity3 * 2.55, CarpetColor.R, CarpetColor.G, CarpetColor.B)
        End If
    End Sub

    ''' <summary>
    ''' The speedmeter color is shown as text color on its own label, not as a background.
    ''' </summary>
    Private Sub ButtonCarpetSpeedmeterColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCarpetSpeedmeterColorSet.Click
        ColorDialog1.Color = CarpetSpeedmeterColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            CarpetSpeedmeterColor = ColorDialog1.Color
            LabelCarpetSpeedmeter.ForeColor = Color.FromArgb(opacity3 * 2.55, CarpetSpeedmeterColor.R, CarpetSpeedmeterColor.G, CarpetSpeedmeterColor.B)
        End If
    End Sub

    ''' <summary>
    ''' The message color is previewed the same way as the speedmeter color, on a separate label and
    ''' with the same opacity3 alpha.
    ''' </summary>
    Private Sub ButtonCarpetMessageColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCarpetMessageColorSet.Click
        ColorDialog1.Color = CarpetMessageColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            CarpetMessageColor = ColorDialog1.Color
            LabelCarpetMessage.ForeColor = Color.FromArgb(opacity3 * 2.55, CarpetMessageColor.R, CarpetMessageColor.G, CarpetMessageColor.B)
        End If
    End Sub

    ''' <summary>
    ''' No label is painted directly. The UFO speedmeter color is previewed only through the size
    ''' sample redraw after it is stored.
    ''' </summary>
    Private Sub ButtonUFOsSpeedmeterColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonUFOsSpeedmeterColorSet.Click
        ColorDialog1.Color = UFOsSpeedmeterColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            UFOsSpeedmeterColor = ColorDialog1.Color
            Call UFOsizeSampleDisp()
        End If
    End Sub

    ''' <summary>
    ''' Area fill uses opacity2 for alpha on LabelAreaSample.
    ''' </summary>
    Private Sub ButtonAreaColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAreaColorSet.Click
        ColorDialog1.Color = AreaColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            AreaColor = ColorDialog1.Color
            LabelAreaSample.BackColor = Color.FromArgb(opacity2 * 2.55, AreaColor.R, AreaColor.G, AreaColor.B)
        End If
        ' This call sits outside the If, so the area message colors are recomputed even when the
        ' dialog is cancelled. In that case they are computed from the unchanged AreaColor.
        Call AreaMsgColoring()
    End Sub

    ''' <summary>
    ''' The line color is previewed with a transparency between the fill and line opacity settings.
    ''' </summary>
    Private Sub ButtonAreaLineColorSet_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAreaLineColorSet.Click
        ColorDialog1.Color = AreaLineColor
        DialogCustomColorSet()

        Dim dr As DialogResult = ColorDialog1.ShowDialog()
        If dr = System.Windows.Forms.DialogResult.OK Then
            AreaLineColor = ColorDialog1.Color
            ' Alpha is the average of the two opacities, scaled. For example, opacity2 = 40 and
            ' opacity5 = 80 give (40 + 80) / 2 * 2.55 = 153. Both values must keep the result
            ' within 0–255 for FromArgb.
            LabelAreaLineSample.BackColor = Color.FromArgb((opacity2 + opacity5) / 2 * 2.55, AreaLineColor.R, AreaLineColor.G, AreaLineColor.B)
        End If
        ' Like the fill button, this recolors the area messages whether or not the dialog was
        ' confirmed.
        Call AreaMsgColoring()
    End Sub


    ' Library methods
    Public Sub DialogCustomColorSet()
        ' Loads ColorDialog1's custom swatches from the current settings so each color button
        ' offers the others as quick picks. It must run before ShowDialog to take effect. While
        ' Initialized is False the swatches stay as they were.
        If Initialized = False Then
            Return
        End If

        ' Only R, G and B of these copies are read below, so any alpha in a setting is dropped
        ' from the swatches.
        Dim TempAreaColor As Color = AreaColor
        Dim TempAreaLineColor As Color = AreaLineColor
        Dim TempCursorColor As Color = CursorColor
        Dim TempUFOsColor As Color = UFOsColor
        Dim TempCarpetColor As Color = CarpetColor
        Dim TempCursorForeColor As Color = CursorForeColor
        Dim TempUFOsForeColor As Color = UFOsForeColor
        Dim TempMacroColor As Color = MacroColor
        Dim TempMacroForeColor As Color = MacroForeColor
        Dim TempMacroLineColor As Color = MacroLineColor
        ' White fills the swatch slots that have no setting of their own.
        Dim TempAddingColor As Color = Color.White

        ' The dialog's custom colors are Win32 COLORREF values laid out as 0x00BBGGRR, so each hex
        ' string is written blue first. For example, R 255, G 128, B 0 becomes "#0080FF".
        Dim TempAreaColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempAreaColor.B, TempAreaColor.G, TempAreaColor.R)
        Dim TempAreaLineColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempAreaLineColor.B, TempAreaLineColor.G, TempAreaLineColor.R)
        Dim TempCursorColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempCursorColor.B, TempCursorColor.G, TempCursorColor.R)
        Dim TempUFOsColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempUFOsColor.B, TempUFOsColor.G, TempUFOsColor.R)
        Dim TempCarpetColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempCarpetColor.B, TempCarpetColor.G, TempCarpetColor.R)
        Dim TempCursorForeColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempCursorForeColor.B, TempCursorForeColor.G, TempCursorForeColor.R)
        Dim TempUFOsForeColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempUFOsForeColor.B, TempUFOsForeColor.G, TempUFOsForeColor.R)
        Dim TempMacroColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempMacroColor.B, TempMacroColor.G, TempMacroColor.R)
        Dim TempMacroForeColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempMacroForeColor.B, TempMacroForeColor.G, TempMacroForeColor.R)
        Dim TempMacroLineColorString As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempMacroLineColor.B, TempMacroLineColor.G, TempMacroLineColor.R)

        ' Pure white is FF in all three bytes, so the filler string is the same in either byte
        ' order.
        Dim TempAddingStr As String = String.Format("#{0:X2}{1:X2}{2:X2}", TempAddingColor.B, TempAddingColor.G, TempAddingColor.R)

        ' Replacing "#" with "&H" turns the string into VB hex literal text, which the implicit
        ' String-to-Integer conversion parses. For example, "&H0080FF" becomes 33023. Six hex
        ' digits stay below the sign bit, so every value here is non-negative.
        Dim TempAreaColorint As Integer = TempAreaColorString.Replace("#", "&H")
        Dim TempAreaLineColorint As Integer = TempAreaLineColorString.Replace("#", "&H")
        Dim TempCursorColorint As Integer = TempCursorColorString.Replace("#", "&H")
        Dim TempUFOsColorint As Integer = TempUFOsColorString.Replace("#", "&H")
        Dim TempCarpetColorint As Integer = TempCarpetColorString.Replace("#", "&H")
        Dim TempCursorForeColorint As Integer = TempCursorForeColorString.Replace("#", "&H")
        Dim TempUFOsForeColorint As Integer = TempUFOsForeColorString.Replace("#", "&H")
        Dim TempMacroColorint As Integer = TempMacroColorString.Replace("#", "&H")
        Dim TempMacroForeColorint As Integer = TempMacroForeColorString.Replace("#", "&H")
        Dim TempMacroLineColorint As Integer = TempMacroLineColorString.Replace("#", "&H")
        Dim TempAddingint As Integer = TempAddingStr.Replace("#", "&H")

        ' The array order fixes the swatch positions. The four fill colors come first, then four
        ' white fillers ending the first eight, then the area line, two fore colors and three
        ' macro colors: 14 entries in all. The carpet speedmeter, carpet message and UFO
        ' speedmeter colors are not offered as swatches.
        ColorDialog1.CustomColors = New Integer() {TempAreaColorint, _
                                                   TempCursorColorint, _
                                                   TempUFOsColorint, _
                                                   TempCarpetColorint, _
                                                   TempAddingint, _
                                                   TempAddingint, _
                                                   TempAddingint, _
                                                   TempAddingint, _
                                                   TempAreaLineColorint, _
                                                   TempCursorForeColorint, _
                                                   TempUFOsForeColorint, _
                                                   TempMacroColorint, _
                                                   TempMacroForeColorint, _
                                                   TempMacroLineColorint}
    End Sub

    ''' <summary>
    ''' Both direction radios share this handler. One change can raise it for the button turning off
    ''' and the one turning on, and each call simply refreshes the arrow, so the last call reflects
    ''' the final state.
    ''' </summary>
    Private Sub RadioButtonAreaClockWork_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonAreaClockWorkReverse.CheckedChanged, RadioButtonAreaClockWorkNormal.CheckedChanged
        Call AreaClockWorkDisp()
    End Sub

    Private Sub Label_AreaClockWorkDisp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_AreaClockWorkDisp.Click
        ' Clicking the arrow label flips the radio pair, and the resulting CheckedChanged events
        ' redraw the arrow, so the text is not set here. Select Case True acts on the first
        ' checked button; with neither checked, the click does nothing.
        Select Case True
            Case RadioButtonAreaClockWorkNormal.Checked
                RadioButtonAreaClockWorkReverse.Checked = True
            Case RadioButtonAreaClockWorkReverse.Checked
                RadioButtonAreaClockWorkNormal.Checked = True
        End Select
    End Sub

    Public Sub AreaClockWorkDisp()
        ' Before initialization the radios may be set while loading, so the arrow is left alone
        ' until the form is ready.
        If Initialized = False Then
            Return
        End If

        ' Normal shows a clockwise arrow and reverse a counter-clockwise one. With neither radio
        ' checked, the label keeps its previous text.
        Select Case True
            Case RadioButtonAreaClockWorkNormal.Checked
                Label_AreaClockWorkDisp.Text = "↻"
            Case RadioButtonAreaClockWorkReverse.Checked
                Label_AreaClockWorkDisp.Text = "↺"
        End Select
    End Sub

    ''' <summary>
    ''' Cursor counterpart of the area direction handler: it only refreshes the cursor arrow, and
    ''' both radios raise it.
    ''' </summary>
    Private Sub RadioButtonCursorClockWork_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonCursorClockWorkReverse.CheckedChanged, RadioButtonCursorClockWorkNormal.CheckedChanged
        Call CursorClockWorkDisp()
    End Sub

    Private Sub Label_CursorClockWorkDisp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_CursorClockWorkDisp.Click
        ' Flips the cursor radio pair. The arrow follows through the CheckedChanged handler above.
        Select Case True
            Case RadioButtonCursorClockWorkNormal.Checked
                RadioButtonCursorClockWorkReverse.Checked = True
            Case RadioButtonCursorClockWorkReverse.Checked
                RadioButtonCursorClockWorkNormal.Checked = True
        End Select
    End Sub

    Public Sub CursorClockWorkDisp()
        If Initialized = False Then
            Return
        End If

        ' Same arrow mapping as the area display, applied to the cursor label.
        Select Case True
            Case RadioButtonCursorClockWorkNormal.Checked
                Label_CursorClockWorkDisp.Text = "↻"
            Case RadioButtonCursorClockWorkReverse.Checked
                Label_CursorClockWorkDisp.Text = "↺"
        End Select
    End Sub

    Private Sub RadioButtonAreaNZworks_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonAreaNZworkZR.CheckedChanged, RadioButtonAreaNZworkNN.CheckedChanged, RadioButtonAreaNZworkNR.CheckedChanged, RadioButtonAreaNZworkZZ.CheckedChanged
        ' Translates the checked radio into the two-letter code kept in AreaNZworkSW: ZZ, NR, NN
        ' or ZR. If no radio is checked, the previous code stays.
        Select Case True
            Case RadioButtonAreaNZworkZZ.Checked
                AreaNZworkSW = "ZZ"
            Case RadioButtonAreaNZworkNR.Checked
                AreaNZworkSW = "NR"
            Case RadioButtonAreaNZworkNN.Checked
                AreaNZworkSW = "NN"
            Case RadioButtonAreaNZworkZR.Checked
                AreaNZworkSW = "ZR"
        End Select

        ' Both refreshes run after the code is stored, so anything CarpetWHsample reads from
        ' AreaNZworkSW is already current.
        Call AreaNZworkDisp()
        Call CarpetWHsample()
    End Sub

    Private Sub PictureBox_AreaNZworkDisp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox_AreaNZworkDisp.Click
        ' Each click advances the pattern one step through ZZ → NR → NN → ZR → ZZ. The
        ' CheckedChanged handler then stores the code and redraws.
        Select Case True
            Case RadioButtonAreaNZworkZZ.Checked
                RadioButtonAreaNZworkNR.Checked = True
            Case RadioButtonAreaNZworkNR.Checked
                RadioButtonAreaNZworkNN.Checked = True
            Case RadioButtonAreaNZworkNN.Checked
                RadioButtonAreaNZworkZR.Checked = True
            Case RadioButtonAreaNZworkZR.Checked
                RadioButtonAreaNZworkZZ.Checked = True
        End Select
    End Sub

    Public Sub AreaNZworkDisp()
        If Initialized = False Then
            Return
        End If

        ' Defaults to the Z image so the picture box still receives an image when no radio is
        ' checked.
        Dim csrImg As Image = My.Resources.NZwork_Z2

        Select Case True
            Case RadioButtonAreaNZworkZZ.Checked
                csrImg = My.Resources.NZwork_Z2
            Case RadioButtonAreaNZworkNR.Checked
                csrImg = My.Resources.NZwork_N2
                ' NR is the N image mirrored left to right, and ZR is the mirrored Z image. The
                ' unmirrored N and Z images stand for NN and ZZ.
                csrImg.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Case RadioButtonAreaNZworkNN.Checked
                csrImg = My.Resources.NZwork_N2
            Case RadioButtonAreaNZworkZR.Checked
                csrImg = My.Resources.NZwork_Z2
                csrImg.RotateFlip(RotateFlipType.RotateNoneFlipX)
        End Select
        ' The image is assigned after any flip, so the picture box shows the final orientation.
        PictureBox_AreaNZworkDisp.Image = csrImg
    End Sub

    Private Sub RadioButtonCursorNZworks_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonCursorNZworkZR.CheckedChanged, RadioButtonCursorNZworkNN.CheckedChanged, RadioButtonCursorNZworkNR.CheckedChanged, RadioButtonCursorNZworkZZ.CheckedChanged
        ' Cursor counterpart: stores the same four codes in CursorNZworkSW.
        Select Case True
            Case RadioButtonCursorNZworkZZ.Checked
                CursorNZworkSW = "ZZ"
            Case RadioButtonCursorNZworkNR.Checked
                CursorNZworkSW = "NR"
            Case RadioButtonCursorNZworkNN.Checked
                CursorNZworkSW = "NN"
            Case RadioButtonCursorNZworkZR.Checked
                CursorNZworkSW = "ZR"
        End Select

        Call CursorNZworkDisp()
        ' The carpet sample is refreshed for cursor pattern changes too, not just for area ones.
        Call CarpetWHsample()
    End Sub

    Private Sub PictureBox_CursorNZworkDisp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox_CursorNZworkDisp.Click
        ' Same four-step cycle as the area pattern picture, applied to the cursor radios.
        Select Case True
            Case RadioButtonCursorNZworkZZ.Checked
                RadioButtonCursorNZworkNR.Checked = True
            Case RadioButtonCursorNZworkNR.Checked
                RadioButtonCursorNZworkNN.Checked = True
            Case RadioButtonCursorNZworkNN.Checked
                RadioButtonCursorNZworkZR.Checked = True
            Case RadioButtonCursorNZworkZR.Checked
                RadioButtonCursorNZworkZZ.Checked = True
        End Select
    End Sub

    Public Sub CursorNZworkDisp()
        If Initialized = False Then
            Return
        End If

        Dim csrImg As Image = My.Resources.NZwork_Z2

        ' Same image and mirroring rules as the area display: NR and ZR are the horizontally
        ' flipped N and Z images.
        Select Case True
            Case RadioButtonCursorNZworkZZ.Checked
                csrImg = My.Resources.NZwork_Z2
            Case RadioButtonCursorNZworkNR.Checked
                csrImg = My.Resources.NZwork_N2
                csrImg.RotateFlip(RotateFlipType.RotateNoneFlipX)
            Case RadioButtonCursorNZworkNN.Checked
                csrImg = My.Resources.NZwork_N2
            Case RadioButtonCursorNZworkZR.Checked
                csrImg = My.Resources.NZwork_Z2
                csrImg.RotateFlip(RotateFlipType.RotateNoneFlipX)
        End Select
        PictureBox_CursorNZworkDisp.Image = csrImg
    End Sub

    Private Sub TrackBar_perca_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_perca.ValueChanged
        ' The resource name is rebuilt before the preview, so the sound heard matches the slider
        ' position just chosen. If the initializer returns early, the preview still plays whatever
        ' wavPath0 already held.
        Call SoundInitializerPercKA()
        Call PlaySoundWave(wavPath0)
    End Sub

    Private Sub SoundInitializerPercKA()
        If Initialized = False Then
            Return
        End If

        ' Falls back to level 9 for any position outside 0–14.
        wavPath0 = "perc_Ka_9"

        ' Each position becomes one hex-digit suffix: 0–9 as digits and 10–14 as A–E. For example,
        ' a value of 12 selects "perc_Ka_C".
        Select Case TrackBar_perca.Value
            Case 0
                wavPath0 = "perc_Ka_0"
            Case 1
                wavPath0 = "perc_Ka_1"
            Case 2
                wavPath0 = "perc_Ka_2"
            Case 3
                wavPath0 = "perc_Ka_3"
            Case 4
                wavPath0 = "perc_Ka_4"
            Case 5
                wavPath0 = "perc_Ka_5"
            Case 6
                wavPath0 = "perc_Ka_6"
            Case 7
                wavPath0 = "perc_Ka_7"
            Case 8
                wavPath0 = "perc_Ka_8"
            Case 9
                wavPath0 = "perc_Ka_9"
            Case 10
                wavPath0 = "perc_Ka_A"
            Case 11
                wavPath0 = "perc_Ka_B"
            Case 12
                wavPath0 = "perc_Ka_C"
            Case 13
                wavPath0 = "perc_Ka_D"
            Case 14
                wavPath0 = "perc_Ka_E"
        End Select
    End Sub

    Private Sub TrackBar_perco_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_perco.ValueChanged
        ' Same flow as the "ka" slider, writing the name to wavPath1 instead of wavPath0.
        Call SoundInitializerPercKO()
        Call PlaySoundWave(wavPath1)
    End Sub

    Private Sub SoundInitializerPercKO()
        If Initialized = False Then
            Return
        End If

        ' Defaults to level 9, which stays in place when the slider is outside 0–14.
        wavPath1 = "perc_Ko_9"

        ' Same digit scheme as the "ka" slider. For example, position 10 gives "perc_Ko_A".
        Select Case TrackBar_perco.Value
            Case 0
                wavPath1 = "perc_Ko_0"
            Case 1
                wavPath1 = "perc_Ko_1"
            Case 2
                wavPath1 = "perc_Ko_2"
            Case 3
                wavPath1 = "perc_Ko_3"
            Case 4
                wavPath1 = "perc_Ko_4"
            Case 5
                wavPath1 = "perc_Ko_5"
            Case 6
                wavPath1 = "perc_Ko_6"
            Case 7
                wavPath1 = "perc_Ko_7"
            Case 8
                wavPath1 = "perc_Ko_8"
            Case 9
                wavPath1 = "perc_Ko_9"
            Case 10
                wavPath1 = "perc_Ko_A"
            Case 11
                wavPath1 = "perc_Ko_B"
            Case 12
                wavPath1 = "perc_Ko_C"
            Case 13
                wavPath1 = "perc_Ko_D"
            Case 14
                wavPath1 = "perc_Ko_E"
        End Select
    End Sub

    Private Sub TrackBar_organ_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_organ.ValueChanged
        Call SoundInitializerOrgan()
        ' All eight organ names are refreshed first, but only the first note, wavOrgan(0), is
        ' played as the preview.
        Call PlaySoundWave(wavOrgan(0))
    End Sub

    Private Sub SoundInitializerOrgan()
        ' While Initialized is False, wavOrgan keeps its existing names.
        If Initialized = False Then
            Return
        End If

        Dim TempPath As String
        ' The defaults carry level suffix 9 and are kept when the slider is outside 0–14.
        Dim wavOrgan00 As String = "organ_1C_do_9"
        Dim wavOrgan01 As String = "organ_1D_re_9"
        Dim wavOrgan02 As String = "organ_1E_mi_9"
        Dim wavOrgan03 As String = "organ_1F_fa_9"
        Dim wavOrgan04 As String = "organ_1G_so_9"
        Dim wavOrgan05 As String = "organ_2A_ra_9"
        Dim wavOrgan06 As String = "organ_2B_si_9"
        Dim wavOrgan07 As String = "organ_2C_do_9"

        ' Every case gives all eight notes, from the lower C to the upper C, the same level
        ' suffix, using the percussion sliders' digit scheme. For example, position 11 gives names
        ' ending in "_B", such as "organ_1D_re_B".
        Select Case TrackBar_organ.Value
            Case 0
                TempPath = "organ_1C_do_0"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_0"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_0"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_0"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_0"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_0"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_0"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_0"
                wavOrgan07 = TempPath
            Case 1
                TempPath = "organ_1C_do_1"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_1"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_1"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_1"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_1"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_1"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_1"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_1"
                wavOrgan07 = TempPath
            Case 2
                TempPath = "organ_1C_do_2"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_2"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_2"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_2"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_2"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_2"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_2"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_2"
                wavOrgan07 = TempPath
            Case 3
                TempPath = "organ_1C_do_3"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_3"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_3"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_3"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_3"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_3"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_3"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_3"
                wavOrgan07 = TempPath
            Case 4
                TempPath = "organ_1C_do_4"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_4"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_4"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_4"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_4"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_4"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_4"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_4"
                wavOrgan07 = TempPath
            Case 5
                TempPath = "organ_1C_do_5"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_5"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_5"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_5"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_5"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_5"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_5"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_5"
                wavOrgan07 = TempPath
            Case 6
                TempPath = "organ_1C_do_6"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_6"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_6"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_6"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_6"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_6"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_6"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_6"
                wavOrgan07 = TempPath
            Case 7
                TempPath = "organ_1C_do_7"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_7"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_7"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_7"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_7"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_7"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_7"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_7"
                wavOrgan07 = TempPath
            Case 8
                TempPath = "organ_1C_do_8"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_8"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_8"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_8"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_8"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_8"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_8"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_8"
                wavOrgan07 = TempPath
            Case 9
                TempPath = "organ_1C_do_9"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_9"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_9"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_9"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_9"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_9"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_9"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_9"
                wavOrgan07 = TempPath
            Case 10
                TempPath = "organ_1C_do_A"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_A"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_A"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_A"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_A"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_A"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_A"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_A"
                wavOrgan07 = TempPath
            Case 11
                TempPath = "organ_1C_do_B"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_B"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_B"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_B"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_B"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_B"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_B"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_B"
                wavOrgan07 = TempPath
            Case 12
                TempPath = "organ_1C_do_C"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_C"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_C"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_C"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_C"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_C"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_C"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_C"
                wavOrgan07 = TempPath
            Case 13
                TempPath = "organ_1C_do_D"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_D"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_D"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_D"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_D"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_D"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_D"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_D"
                wavOrgan07 = TempPath
            Case 14
                TempPath = "organ_1C_do_E"
                wavOrgan00 = TempPath
                TempPath = "organ_1D_re_E"
                wavOrgan01 = TempPath
                TempPath = "organ_1E_mi_E"
                wavOrgan02 = TempPath
                TempPath = "organ_1F_fa_E"
                wavOrgan03 = TempPath
                TempPath = "organ_1G_so_E"
                wavOrgan04 = TempPath
                TempPath = "organ_2A_ra_E"
                wavOrgan05 = TempPath
                TempPath = "organ_2B_si_E"
                wavOrgan06 = TempPath
                TempPath = "organ_2C_do_E"
                wavOrgan07 = TempPath
        End Select
        ' The array is written only after the Select finishes, so all eight entries change
        ' together. wavOrgan must hold at least eight elements; otherwise these writes throw
        ' IndexOutOfRangeException.
        wavOrgan(0) = wavOrgan00
        wavOrgan(1) = wavOrgan01
        wavOrgan(2) = wavOrgan02
        wavOrgan(3) = wavOrgan03
        wavOrgan(4) = wavOrgan04
        wavOrgan(5) = wavOrgan05
        wavOrgan(6) = wavOrgan06
        wavOrgan(7) = wavOrgan07
    End Sub

#End Region

End Class
