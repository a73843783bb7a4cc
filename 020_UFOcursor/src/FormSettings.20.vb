' Drives the live previews on the settings form. A wave player pins an in-memory WAV buffer for
' the Windows PlaySound call. Timer tick handlers blink tempo labels, count beats and measures,
' and play metronome samples, and the macro preview builds an interpolated path for a second,
' faster timer to step through. Value-changed handlers copy control values into form fields and
' rescale both millisecond timers, while the area-split radio buttons are mirrored to and from
' text labels on Form1, recolored, and fed into CarpetWHsample, which sizes the preview cell and
' then calls PointsInitializing. The tick handlers share the counter, cycle and repeat fields, so
' each one continues from whatever values the others left.
Imports System.Runtime.InteropServices
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Drawing.Drawing2D
Imports System.IO
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 波形データを再生する
    ''' </summary>
    ''' <param name="strm">再生する波形が入ったStream</param>
    Public Sub PlayWaveSound(ByVal strm As Stream)
        ' Stopping first frees the previous pinned handle before gcHandle is overwritten; without
        ' it the old handle would be lost and never freed.
        If waveBuffer IsNot Nothing Then StopWaveSound()
        ' ReDim takes an upper bound, so the buffer holds strm.Length bytes, and Read fills it
        ' from the stream's current position.
        ReDim waveBuffer(strm.Length - 1)
        strm.Read(waveBuffer, 0, waveBuffer.Length)
        ' The buffer is pinned because SND_MEMORY with SND_ASYNC hands PlaySound a raw address
        ' that it keeps reading after this call returns, so the garbage collector must not move
        ' the array while the sound plays.
        gcHandle = GCHandle.Alloc(waveBuffer, GCHandleType.Pinned)
        ' Playback is asynchronous, so the method returns at once and waveBuffer and gcHandle stay
        ' set until StopWaveSound or the next PlayWaveSound releases them.
        PlaySound(gcHandle.AddrOfPinnedObject(), IntPtr.Zero, PlaySoundFlags.SND_MEMORY Or PlaySoundFlags.SND_ASYNC)
    End Sub

    ''' <summary>
    ''' 再生している波形を停止する
    ''' </summary>
    Public Sub StopWaveSound()
        ' A null buffer means nothing is pinned, and this guard keeps Free from being called on an
        ' unallocated GCHandle, which would throw.
        If waveBuffer Is Nothing Then Exit Sub
        ' SND_PURGE stops the sound before the pin is released, so the native side is no longer
        ' reading the buffer when it becomes movable.
        PlaySound(IntPtr.Zero, IntPtr.Zero, PlaySoundFlags.SND_PURGE)
        gcHandle.Free()
        waveBuffer = Nothing
    End Sub
    'Timer1_miliSec_Tick用
    '次のスピードとスルー変数をDX2に設定してます　UFOスピードは最下限を[3]に設定すること
    'MacroMoveのスロワー数値
    'spped処理の分岐スルー数
    'UFOの大きさ設定
    'サンプルBox対角線座標
    'Px定数変数、文字列初期変数
    'metronomeモジュールのレート用

    '#################################################################################
    Private Sub miliSec_sample1_proc()
        'メトロノーム処理
        If Label_TempoDisp.Text = "●○" Then
            Label_TempoDisp.Text = "○●"
            ' metroMove alternates between 0 and the metronome label's width on each tick, giving
            ' the swing position of the pendulum.
            metroMove = 0
        Else
            Label_TempoDisp.Text = "●○"
            metroMove = LabelMetronome.Width
        End If
        ' When neither wood nor organ sound is on, the method returns before counting, so cycle,
        ' repeat and counter stay frozen while the metronome is silent.
        If MetroRingWood = False And MetroRingOrgan = False Then Exit Sub
        ' cycle is the beat within a measure and runs 0 to CycleMeter-1; it is advanced before the
        ' sound is chosen, so the first tick after a reset plays beat 1, not the downbeat.
        cycle += 1
        If cycle > CycleMeter - 1 Then
            cycle = 0
            repeat += 1
            ' After NumericUpDownCycleRepeat.Value full measures, counter steps to the next organ
            ' sample; with a value of 2 and CycleMeter 4, counter moves on every 8 ticks.
            If repeat > NumericUpDownCycleRepeat.Value - 1 Then
                repeat = 0
                ' counter wraps from 7 back to 0, so wavOrgan is read at indexes 0 to 7 and needs
                ' at least eight entries.
                If counter < 7 Then
                    counter += 1
                Else
                    counter = 0
                End If
            End If
        End If
        Dim wavOrganMeter As String = wavOrgan(counter)
        ' Beat 0 is the accented downbeat (organ sample or wavPath0), beats 1 and 3 play wavPath1,
        ' and beat 2 takes either sound depending on RadioButtonThird0; beats from 4 upward play
        ' nothing.
        Select Case cycle
            Case 0
                If MetroRingOrgan = False Then
                    PlaySoundWave(wavPath0)
                Else
                    PlaySoundWave(wavOrganMeter)
                End If
            Case 1
                PlaySoundWave(wavPath1)
            Case 2
                If RadioButtonThird0.Checked Then
                    PlaySoundWave(wavPath0)
                Else
                    PlaySoundWave(wavPath1)
                End If
            Case 3
                PlaySoundWave(wavPath1)
        End Select
    End Sub
    '#################################################################################

    Private Sub miliSec_sample3_proc()
        'メトロノーム処理
        If Label_lineTempoDisp.Text = "●○" Then
            Label_lineTempoDisp.Text = "○●"
        Else
            Label_lineTempoDisp.Text = "●○"
        End If
    End Sub
    '#################################################################################

    Private Sub miliSec_sample4_proc()
        'カーペットブリンクスルーLabel sw0
        If Label_carpetTempoDisp.Text = "●○" Then
            Label_carpetTempoDisp.Text = "○●"
        Else
            Label_carpetTempoDisp.Text = "●○"
        End If
        ' counter is used here as the beat count; each time it reaches CycleMeter the blink state
        ' flips, so the carpet sample changes once per measure.
        counter += 1
        If counter > CycleMeter - 1 Then
            counter = 0
            If CarpetBlinkSW = True Then CarpetBlinkSW = False Else CarpetBlinkSW = True
            ' Refresh repaints the panel straight away so the new CarpetBlinkSW state shows on
            ' this tick.
            PanelCarpetBlinkSample.Refresh()
        End If
    End Sub
    '#################################################################################

    Private Sub miliSec_sample5_proc()
        'UFO miliSec表示
        If Label_UFOtempoDisp.Text = "●○" Then
            Label_UFOtempoDisp.Text = "○●"
        Else
            Label_UFOtempoDisp.Text = "●○"
        End If
    End Sub
    '#################################################################################

    Private Sub miliSec_sample7_proc()
        'Macroのストローク処理のとりまとめ miliSec()
        'metronomeを点滅
        If Label_MacroTempoDisp.Text = "●○" Then
            Label_MacroTempoDisp.Text = "○●"
        Else
            Label_MacroTempoDisp.Text = "●○"
        End If
        'spanSECはリピートカウンターの限度値(8,11)
        Dim spanSEC As Integer = 0
        ' repeat runs from 0 to spanSEC, so a macro round lasts 9 measures with warp on and 12
        ' with warp off.
        If CheckBoxMacroWarpSW.Checked Then spanSEC = 8 Else spanSEC = 11
        counter += 1 '…カウンター周期をプラス1　CycleMeterに達したら繰り返し
        If counter > CycleMeter - 1 Then
            'カウンター周期の限度を超えていたら再度ゼロに
            counter = 0
            repeat += 1
            'リピートカウンターはspanSECを超えたらゼロに戻す
            If repeat > spanSEC Then repeat = 0
            '無段階ワープのチェックを外したとき
            If CheckBoxMacroWarpSW.Checked = False Then
                ' The fine timer is reset to 15 ms at every measure boundary, and nanoLoop below
                ' assumes this value.
                Timer2_nanoSec.Interval = 15
                ' Each round restarts the path at segment 1, so the first move goes from RP(0) to
                ' RP(1).
                If repeat = 0 Then cycle = 1
                ' From measure 6 on, even measures start a move and odd ones stop it. With spanSEC
                ' 11, measures 6, 8 and 10 move along RP0→RP1, RP1→RP2 and RP2→RP3, and measures
                ' 7, 9 and 11 pause.
                If repeat > 5 Then
                    If repeat Mod 2 = 0 Then
                        Dim p0 As Point, p1 As Point
                        ' nanoLoop is the number of fine-timer ticks in one measure. With a 100 ms
                        ' tick, CycleMeter 4 and 15 ms, 400/15 = 26.67 rounds to 27, giving MP
                        ' entries 0 to 27.
                        Dim nanoLoop As Integer = CInt((Timer1_miliSec.Interval * CycleMeter) / Timer2_nanoSec.Interval)
                        ReDim MP(nanoLoop)
                        p0 = RP(cycle - 1)
                        p1 = RP(cycle)
                        For i As Integer = 0 To nanoLoop
                            ' The step is the segment length divided by nanoLoop, times i, so
                            ' MP(0) is p0 and MP(nanoLoop) lands exactly on p1; fractional steps
                            ' round when the result is stored in the integer coordinate.
                            MP(i).X = p0.X + (CInt(p1.X - p0.X) / nanoLoop * i)
                            MP(i).Y = p0.Y + (CInt(p1.Y - p0.Y) / nanoLoop * i)
                        Next
                        ' mi is the index of the MP point the fine timer is currently showing; it
                        ' restarts at 0 for each new segment.
                        mi = 0
                        Timer2_nanoSec.Start()
                        cycle += 1
                    Else
                        Timer2_nanoSec.Stop()
                    End If
                End If
            End If
            'サンプル演示
            LabelMacroSample.Refresh()
        End If
        ' Sound plays only when macro ringing is on and from measure 5 of the round onward; Or
        ' evaluates both tests, and either one alone is enough to exit.
        If MacroRinging = False Or repeat < 5 Then Exit Sub
        ' Same beat-to-sound mapping as the metronome, but keyed on counter, which in this handler
        ' is the beat within the measure.
        Select Case counter
            Case 0
                PlaySoundWave(wavPath0)
            Case 1
                PlaySoundWave(wavPath1)
            Case 2
                If RadioButtonThird0.Checked Then
                    PlaySoundWave(wavPath0)
                Else
                    PlaySoundWave(wavPath1)
                End If
            Case 3
                PlaySoundWave(wavPath1)
        End Select
    End Sub
    '#################################################################################

    Private Sub nanoSec_sample7_proc()
        mi += 1
        ' The timer stops once mi has passed the last MP index, so a segment runs through
        ' nanoLoop+1 ticks at most.
        If mi > MP.Length - 1 Then
            Timer2_nanoSec.Stop()
        End If
        Dim s As String = LabelMacroSample.Text
        ' Setting the text to a different value and back invalidates the label, so it repaints
        ' every tick while its final text stays unchanged.
        LabelMacroSample.Text = s & " "
        LabelMacroSample.Text = s
    End Sub
    '#################################################################################

    Private Sub nanoSec_sample2_proc()
        'macro用ナノセックカウント
        Dim p As Point = LabelMovCsrSmpl.Location
        Dim e As Point = SampleEnd
        ' The wrap back to SampleBegin.X is checked before the through gate, so it happens on the
        ' first tick after the sample reaches the end, even when the move itself is skipped.
        If p.X >= SampleEnd.X Then
            p.X = SampleBegin.X
            LabelMovCsrSmpl.Location = p
        End If
        ' thruCNTa gates the movement. With through = 3 the counter goes 1→2 (skip), 2→3 (skip),
        ' 3→4 (move, reset to 1), so the cursor moves every third tick; a value of 0 or 1 moves it
        ' every tick.
        thruCNTa += 1
        If thruCNTa <= through Then Exit Sub
        thruCNTa = 1
        If p.X <> e.X Then
            If p.X > e.X Then
                ' Steps of speed pixels are clamped to e.X, so the sample never overshoots the end
                ' point even when speed does not divide the distance.
                If p.X - speed <= e.X Then
                    p.X = e.X
                Else
                    p.X -= speed
                End If
            Else
                If p.X + speed >= e.X Then
                    p.X = e.X
                Else
                    p.X += speed
                End If
            End If
        End If
        LabelMovCsrSmpl.Location = p
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_speed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_speed.ValueChanged
        'UFOスピード値設定
        speed = CInt(NumericUpDown_speed.Value)
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_through_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_through.ValueChanged
        'スルー値の設定
        through = CInt(NumericUpDown_through.Value)
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_lineSlower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_lineSlower.ValueChanged
        LineSlower = CDbl(NumericUpDown_lineSlower.Value)
        ' The tick length is the base miliSec times the slower factor; for example 50 ms × 1.5
        ' gives 75 ms and a label of "0.075". Each slower handler sets both timers, so the factor
        ' changed last decides the interval.
        Timer1_miliSec.Interval = CInt(miliSec * LineSlower)
        Timer1_miliSecDX.Interval = CInt(miliSec * LineSlower)
        Label_miliSecAreaLine.Text = (miliSec * LineSlower / 1000).ToString("0.000")
    End Sub
    '#################################################################################
    Private Sub NumericUpDown_brinkSlower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_brinkSlower.ValueChanged
        'BrinkSlower値設定
        BrinkSlower = CDbl(NumericUpDown_brinkSlower.Value)
        ' Same scaling as the line factor, shown in seconds on the carpet label.
        Timer1_miliSec.Interval = CInt(miliSec * BrinkSlower)
        Timer1_miliSecDX.Interval = CInt(miliSec * BrinkSlower)
        Label_miliSecAreaCarpet.Text = (miliSec * BrinkSlower / 1000).ToString("0.000")
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_UFOSlower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_UFOslower.ValueChanged
        UFOSlower = CDbl(NumericUpDown_UFOslower.Value)
        ' Same scaling as the line factor, shown in seconds on the UFO label.
        Timer1_miliSec.Interval = CInt(miliSec * UFOSlower)
        Timer1_miliSecDX.Interval = CInt(miliSec * UFOSlower)
        Label_miliSecUFO.Text = (miliSec * UFOSlower / 1000).ToString("0.000")
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_MacroSlower_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_MacroSlower.ValueChanged
        MacroSlower = CDbl(NumericUpDown_MacroSlower.Value)
        ' Same scaling as the line factor, shown in seconds on the macro label.
        Timer1_miliSec.Interval = CInt(miliSec * MacroSlower)
        Timer1_miliSecDX.Interval = CInt(miliSec * MacroSlower)
        Label_miliSecMacro.Text = (miliSec * MacroSlower / 1000).ToString("0.000")
    End Sub
    '#################################################################################

    Private Sub RadioButtonParts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonParts4.CheckedChanged, RadioButtonParts2.CheckedChanged, RadioButtonPartsN.CheckedChanged
        'イベント発生時にarea24parameterの値をRadioボタンに反映させる
        Area24Set()
        ' The carpet sample is recomputed after Area24Set, because its subdivision depends on
        ' which split radio button is now checked.
        CarpetWHsample()
    End Sub
    '#################################################################################

    Private Sub Area24Set()
        ' 　最小化サブを作る場合　INITIALIZED定数で初期化後に処理する
        If Initialized = False Then Exit Sub
        ''2:4:N領域分割ラジオボタン 初期化
        Select Case True
            ' sw24 encodes the split mode as 2, 4 or 9 (9 standing for the N-way split), and the
            ' same numbers are what Area24Get parses back.
            Case RadioButtonParts2.Checked : sw24 = 2
            Case RadioButtonParts4.Checked : sw24 = 4
            Case RadioButtonPartsN.Checked : sw24 = 9
        End Select
        'Label表示　Form1へ転送
        Form1.LabelArea2or4.Text = CStr(sw24)
        '4角工程道順記録 初期化 true=時計回り
        Select Case True
            ' Select Case True takes the first checked button; if neither work-order button is
            ' checked, sw4C keeps its previous value.
            Case RadioButtonClockWork.Checked : sw4C = True
            Case RadioButtonNZwork.Checked : sw4C = False
        End Select
        '4角工程の道順記録
        Form1.Label4CorNZ.Text = CStr(sw4C)
        groupboxCOLORing()
    End Sub
    '#################################################################################

    Private Sub Area24Get()
        'ラベル文字にFORM1から取得
        sw24 = CInt(Form1.LabelArea2or4.Text)
        Select Case sw24
            Case 2
                RadioButtonParts2.Checked = True
                RadioButtonParts4.Checked = False
                RadioButtonPartsN.Checked = False
            Case 4
                RadioButtonParts2.Checked = False
                RadioButtonParts4.Checked = True
                RadioButtonPartsN.Checked = False
            Case 9
                RadioButtonParts2.Checked = False
                RadioButtonParts4.Checked = False
                RadioButtonPartsN.Checked = True
        End Select
        ' CBool parses the "True"/"False" text that CStr produced in Area24Set.
        sw4C = CBool(Form1.Label4CorNZ.Text)
        Select Case sw4C
            Case Is = False
                ' Both buttons are set explicitly so the pair matches sw4C; each assignment raises
                ' RadioButtonWorks_CheckedChanged, which recolors the groups.
                RadioButtonClockWork.Checked = False
                RadioButtonNZwork.Checked = True
            Case Is = True
                RadioButtonClockWork.Checked = True
                RadioButtonNZwork.Checked = False
        End Select
        groupboxCOLORing()
    End Sub
    '#################################################################################

    Private Sub Area24Get2()
        ' Same restoring as Area24Get, but from the current sw24 and sw4C fields without reading
        ' Form1; a sw24 value other than 2, 4 or 9 leaves the split buttons untouched.
        Select Case sw24
            Case 2
                RadioButtonParts2.Checked = True
                RadioButtonParts4.Checked = False
                RadioButtonPartsN.Checked = False
            Case 4
                RadioButtonParts2.Checked = False
                RadioButtonParts4.Checked = True
                RadioButtonPartsN.Checked = False
            Case 9
                RadioButtonParts2.Checked = False
                RadioButtonParts4.Checked = False
                RadioButtonPartsN.Checked = True
        End Select
        Select Case sw4C
            Case Is = False
                RadioButtonClockWork.Checked = False
                RadioButtonNZwork.Checked = True
            Case Is = True
                RadioButtonClockWork.Checked = True
                RadioButtonNZwork.Checked = False
        End Select
        groupboxCOLORing()
    End Sub
    '#################################################################################

    Private Sub RadioButtonWorks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNZwork.CheckedChanged, RadioButtonClockWork.CheckedChanged
        groupboxCOLORing()
    End Sub
    '#################################################################################

    Private Sub groupboxCOLORing()
        ' Gray marks option groups that do not apply to the current mode, and the ScrollBar color
        ' marks active ones. In 2-split all are gray; in 4-split, clockwise enables GroupBox12 and
        ' Label13, otherwise GroupBox11, Label14 and GroupBox16; in N-split GroupBox15, 11, 14 and
        ' 16 are active.
        Select Case True
            Case RadioButtonParts2.Checked
                GroupBox10.BackColor = Color.Gray
                GroupBox15.BackColor = Color.Gray
                GroupBox12.BackColor = Color.Gray
                Label13.BackColor = Color.Gray
                GroupBox11.BackColor = Color.Gray
                Label14.BackColor = Color.Gray
                GroupBox16.BackColor = Color.Gray
            Case RadioButtonParts4.Checked
                GroupBox10.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                GroupBox15.BackColor = Color.Gray
                If RadioButtonClockWork.Checked Then
                    GroupBox12.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                    Label13.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                    GroupBox11.BackColor = Color.Gray
                    Label14.BackColor = Color.Gray
                    GroupBox16.BackColor = Color.Gray
                Else
                    GroupBox12.BackColor = Color.Gray
                    Label13.BackColor = Color.Gray
                    GroupBox11.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                    Label14.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                    GroupBox16.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                End If
            Case RadioButtonPartsN.Checked
                GroupBox10.BackColor = Color.Gray
                GroupBox15.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                GroupBox12.BackColor = Color.Gray
                Label13.BackColor = Color.Gray
                GroupBox11.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                Label14.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
                GroupBox16.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
        End Select
        ' The area-mode groups are active only when the checkbox is on, and GroupBox42 needs
        ' N-split as well.
        If CheckBox_AreaModeSW.Checked Then
            GroupBox27.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
            If RadioButtonPartsN.Checked Then
                GroupBox42.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
            Else
                GroupBox42.BackColor = Color.Gray
            End If
            Panel1.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
        Else
            GroupBox27.BackColor = Color.Gray
            GroupBox42.BackColor = Color.Gray
            Panel1.BackColor = Color.Gray
        End If
    End Sub
    '#################################################################################

    Private Sub TrackBarUFOcenter_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarUFOcenter.Scroll
        'UFOセンター高さ(div2)
        UFOcenter = TrackBarUFOcenter.Value
        ' The size must be recomputed before the sample is drawn, so the display uses the new
        ' UFOcenter.
        UFOsizeCompute()
        UFOsizeSampleDisp()
    End Sub
    '#################################################################################

    Private Sub RadioButtonCursorShapeL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCursorShapeL4.CheckedChanged, RadioButtonCursorShapeL5.CheckedChanged, RadioButtonCursorShapeL8.CheckedChanged, RadioButtonCursorShapeL9.CheckedChanged, RadioButtonCursorShapeL0.CheckedChanged
        'カーソルシェイプ選択 Large
        Select Case True
            ' Case Is = compares True with each Checked in turn. The handler fires for the button
            ' being unchecked as well as the one being checked, and both calls set the same value
            ' because the current state is read.
            Case Is = RadioButtonCursorShapeL4.Checked : CursorShapeL = "4"
            Case Is = RadioButtonCursorShapeL5.Checked : CursorShapeL = "5"
            Case Is = RadioButtonCursorShapeL8.Checked : CursorShapeL = "8"
            Case Is = RadioButtonCursorShapeL9.Checked : CursorShapeL = "9"
            Case Is = RadioButtonCursorShapeL0.Checked : CursorShapeL = "0"
        End Select
        ' Changing the text and back forces the cursor sample label to repaint with the new shape.
        LabelCursorSample.Text = " "
        LabelCursorSample.Text = ""
    End Sub
    '#################################################################################

    Private Sub RadioButtonCursorShapeS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCursorShapeS4.CheckedChanged, RadioButtonCursorShapeS5.CheckedChanged, RadioButtonCursorShapeS0.CheckedChanged
        'カーソルシェイプ選択 Small
        Select Case True
            Case Is = RadioButtonCursorShapeS4.Checked : CursorShapeS = "4"
            Case Is = RadioButtonCursorShapeS5.Checked : CursorShapeS = "5"
            Case Is = RadioButtonCursorShapeS0.Checked : CursorShapeS = "0"
        End Select
        LabelCursorSample.Text = " "
        LabelCursorSample.Text = ""
    End Sub
    '#################################################################################

    Private Sub RadioButtonUFOshape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonUFOshape5.CheckedChanged, RadioButtonUFOshape0.CheckedChanged, RadioButtonUFOshape8.CheckedChanged, RadioButtonUFOshape4.CheckedChanged, RadioButtonUFOshape9.CheckedChanged
        'UFOシェイプ選択
        Select Case True
            Case Is = RadioButtonUFOshape4.Checked : UFOshape = "4"
            Case Is = RadioButtonUFOshape5.Checked : UFOshape = "5"
            Case Is = RadioButtonUFOshape8.Checked : UFOshape = "8"
            Case Is = RadioButtonUFOshape9.Checked : UFOshape = "9"
            Case Is = RadioButtonUFOshape0.Checked : UFOshape = "0"
        End Select
        ' Shape affects the computed size, so the size is recomputed first and then the sample is
        ' redrawn, as with the center slider.
        UFOsizeCompute()
        UFOsizeSampleDisp()
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_ClickDepths_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_ClickDepth.ValueChanged, NumericUpDown_ClickDepth2.ValueChanged
        CarpetWHsample()
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_LineWidth_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_LineWidth.ValueChanged
        CarpetWHsample()
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_Area1TateYoko_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Area1Yoko.ValueChanged, NumericUpDown_Area1Tate.ValueChanged
        CarpetWHsample()
    End Sub
    '#################################################################################

    Private Sub NumericUpDown_Area2TateYoko_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_Area2Yoko.ValueChanged, NumericUpDown_Area2Tate.ValueChanged
        CarpetWHsample()
    End Sub
    '#################################################################################

    Private Sub CarpetWHsample()
        'NumericUpDown_LineWidthが設定されてない状態では処理を中止
        If Initialized = False Then Exit Sub
        'Area(縦横,Loop)の値初期化
        ClickDepth = CInt(NumericUpDown_ClickDepth.Value)
        ClickDepth2 = CInt(NumericUpDown_ClickDepth2.Value)
        LineWidth = CInt(NumericUpDown_LineWidth.Value)
        '設定の為の領域とフィールドサンプル
        LabelAreaSimulatoinSample.Text = " "
        ' The text toggle forces the area simulation label to repaint.
        LabelAreaSimulatoinSample.Text = ""
        Dim n0, n1, n2, i, j As Integer
        If ModeSW = False Then
            ' h and w are class fields, so the final cell size stays available after this method;
            ' in normal mode the start is the full primary screen.
            h = Screen.PrimaryScreen.Bounds.Height
            w = Screen.PrimaryScreen.Bounds.Width
        Else
            'カーペットバリエーションボタン=「⊿」がONならば
            'Form1カーペット領域の実寸はドラッグで設定(p1.X,p2.X,p1.y,p2.y)
            h = CInt(NumericUpDownP2y.Value - NumericUpDownP1y.Value)
            ' In area mode the start is the dragged rectangle taken from the P1/P2 numeric boxes,
            ' and the Area2 divisors and ClickDepth2 are used.
            w = CInt(NumericUpDownP2x.Value - NumericUpDownP1x.Value)
        End If
        'ボタン=「⊿」がONならばデカルトx,yグラフ（左下隅が[0,0]任意指定の基点座標）
        n0 = LineWidth
        If ModeSW = False Then
            '画面全体を領域に設定
            '画面全体をclickdepth分分割
            Select Case True
                Case RadioButtonParts2.Checked
                    For i = 1 To ClickDepth
                        ' 2-split halves only the longer side at each level, and h when the sides
                        ' are equal. From 1920×1080 with LineWidth 10 at depth 1: h < w, so w =
                        ' 960 + 5 = 965.
                        If h < w Then
                            w = CInt(w / 2 + n0 / 2)
                        Else
                            h = CInt(h / 2 + n0 / 2)
                        End If
                        ' The added line width shrinks by dividing by 1.5, 2.5, 3.5 and so on,
                        ' with a floor of 5; CInt rounds halves to even.
                        n0 = CInt(n0 / (i + 0.5))
                        If n0 < 5 Then n0 = 5
                    Next
                Case RadioButtonParts4.Checked
                    For i = 1 To ClickDepth
                        ' 4-split halves both sides. 1920×1080, LineWidth 10, depth 2: level 1
                        ' gives 545×965 and n0 = CInt(6.67) = 7; level 2 gives 276×486, and n0 = 3
                        ' is raised to 5.
                        h = CInt(h / 2 + n0 / 2)
                        w = CInt(w / 2 + n0 / 2)
                        n0 = CInt(n0 / (i + 0.5))
                        If n0 < 5 Then n0 = 5
                    Next
                Case RadioButtonPartsN.Checked
                    n1 = CInt(NumericUpDown_Area1Tate.Value)
                    n2 = CInt(NumericUpDown_Area1Yoko.Value)
                    For i = 1 To ClickDepth
                        ' N-split removes the line width, divides by the row and column counts,
                        ' then adds the width back: h = 1080, n0 = 10, n1 = 3 gives 1070/3 + 10 =
                        ' 366.67, so 367.
                        h = CInt(((h - n0) / n1) + n0)
                        w = CInt(((w - n0) / n2) + n0)
                        n0 = CInt(n0 / (i + 0.5))
                        If n0 < 5 Then n0 = 5
                    Next
            End Select
        Else
            'カーペットバリエーションモードチェックのON時（部分領域より分割）
            Select Case True
                Case RadioButtonParts2.Checked
                    For j = 1 To ClickDepth2
                        If h < w Then
                            w = CInt(w / 2 + n0 / 2)
                        Else
                            h = CInt(h / 2 + n0 / 2)
                        End If
                        n0 = CInt(n0 / (j + 0.5))
                        If n0 < 5 Then n0 = 5
                    Next
                Case RadioButtonParts4.Checked
                    For j = 1 To ClickDepth2
                        h = CInt(h / 2 + n0 / 2)
                        w = CInt(w / 2 + n0 / 2)
                        n0 = CInt(n0 / (j + 0.5))
                        If n0 < 5 Then n0 = 5
                    Next
                Case RadioButtonPartsN.Checked
                    Dim yk0 As Integer
                    Dim xk0 As Integer
                    yk0 = CInt(NumericUpDown_Area2Tate.Value)
                    xk0 = CInt(NumericUpDown_Area2Yoko.Value)
                    For j = 1 To ClickDepth2
                        h = CInt(((h - n0) / yk0) + n0)
                        w = CInt(((w - n0) / xk0) + n0)
                        n0 = CInt(n0 / (j + 0.5))
                        If n0 < 5 Then n0 = 5
                    Next
            End Select
        End If
        ' The size is clamped to at least 20×20 so the sample labels stay visible after deep
        ' subdivision.
        If h <= 20 Then h = 20
        If w <= 20 Then w = 20
        If ModeSW = False Then
            LabelCarpetWHsample.Text = "縦=" + h.ToString + vbCrLf + "横=" + w.ToString + vbCrLf + "[通常時]" & vbCrLf & "（画面全体から分割）"
            LabelCarpetWHsample.BackColor = Color.FromKnownColor(KnownColor.ScrollBar)
        Else
            LabelCarpetWHsample.Text = "縦=" + h.ToString + vbCrLf + "横=" + w.ToString + vbCrLf + "[モード切替時]" & vbCrLf & "（特定範囲から分割）"
            LabelCarpetWHsample.BackColor = Color.FromKnownColor(KnownColor.ActiveBorder)
        End If
        ' The size label, blink panel and area label are all set to the same h×w so the previews
        ' line up.
        LabelCarpetWHsample.Height = h
        LabelCarpetWHsample.Width = w
        PanelCarpetBlinkSample.Height = LabelCarpetWHsample.Height
        PanelCarpetBlinkSample.Width = LabelCarpetWHsample.Width
        'Ｘ軸（縦割り）とY軸（横割り）の為の基本補正値
        If RadioButton_ScanModeRough.Checked Then mx = 10 Else mx = 5
        'x=縦割補正のための余り値　及び　割らないための余り値
        'y=横割補正のための余り値　及び　割らないための余り値
        hm = h Mod mx
        wm = w Mod mx
        'Z型の時は縦の余りを、それ以外は横の余りを割り切れるように補正する
        If CursorNZworkSW = "ZZ" Or CursorNZworkSW = "ZR" Then
            If hm > 0 Then hm = mx - hm
            wm = 0
        Else
            hm = 0
            If wm > 0 Then wm = mx - wm
        End If
        'ドラッグ領域の大きさ
        LabelCarpetAreaSample.Height = h
        LabelCarpetAreaSample.Width = w
        'RP＝４点座標＆MP＝ＵＦＯ出現点座標
        PointsInitializing()
    End Sub
    '#################################################################################
End Class
