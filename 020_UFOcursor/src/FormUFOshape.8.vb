' Paints the two direction buttons and advances the metronome that steps the mouse cursor through
' the characters of CycleTXT. Each Paint handler draws an outline whose geometry depends on
' UFOshape, then overlays a filled symbol (pointA or pointB) that is scaled, rotated and
' positioned on the button. Both timer handlers route each tick either to ManualAndTicked, which
' only counts and re-centres the cursor, or to OneCycle. OneCycle advances the beat, repeat and
' character counters, picks a sound through SoundSearch, and moves the cursor to the point built
' by procCenter or procArrow. Every step is skipped until Initialized is true, because the sizes
' and counters it reads are set elsewhere.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.ComponentModel.Com2Interop
Imports System.Drawing.Text

Partial Public Class FormUFOshape
    Inherits System.Windows.Forms.Form

    '/**** ワンステップループ(v1.3.3.0) ****/

    Private Sub ExButtonUR_Paint(sender As Object, e As PaintEventArgs) Handles ExButtonUR.Paint
        ' Until initialization finishes, the sizes read below (BTNmargin, UFOpt3, UFOsize and so
        ' on) are not relied on, and the button keeps only its default painting.
        If Not Initialized Then Exit Sub                                            '初期化中は終了

        '回転マーク用（中抜き文字×2）
        Dim solidBrush As New SolidBrush(ExButtonUR.ForeColor)

        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias '高品質(SmoothingMode.AntiAlias)
        ' Draws the button outline for the current shape; a UFOshape value outside these five
        ' cases draws no outline.
        Select Case UFOshape  '図形種類
            Case "4"
                ' Shape "4" gets a single thin black six-point outline, with no gray border.
                Dim p() As Point = {New Point(0, 0), New Point(0, BTNmargin), New Point(BTNdiffer, BTNmargin), _
                                    New Point(BTNdiffer, BTNpt3), New Point(BTNpt3, BTNpt3), New Point(BTNpt3, 0)}
                Dim myPen As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "5"
                Dim p() As Point = {New Point(UFOpt3 - BTNpt3, 0), New Point(0, BTNmargin + BTNpt3 - UFOpt3), _
                                    New Point(BTNrt2, UFOpt3 + UFOrt2 - BTNpt3), New Point(UFOpt3 + UFOrt2 - BTNpt3, UFOrt2)}
                ' The polygon is drawn twice, first with a 4-pixel dark gray pen and then with a
                ' 1-pixel black pen, so the black edge sits on a gray halo.
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "9"
                ' Each `/` here yields a Double, which is rounded to the nearest integer (ties to
                ' even) when it becomes a Point coordinate; for example (7 + 6) / 2 = 6.5 becomes
                ' 6.
                Dim p() As Point = {New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, UFOpt3 / 2), New Point(0, BTNmargin + BTNpt3 / 2), _
                                    New Point((BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3), New Point((BTNpt3 + BTNrt2) / 2 + BTNpt3 / 2, BTNmargin + BTNpt3 + (BTNpt3 + BTNrt2) / 2), _
                                    New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3 / 2, UFOpt3 + (UFOpt3 + UFOrt2) / 2), New Point(UFOsize / 2 - (BTNpt3 + BTNrt2) / 2 - UFOpt3, UFOpt3)}
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "8"
                Dim p() As Point = {New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin + BTNpt3), _
                                        New Point(BTNpt3 + BTNmargin, UFOpt3), New Point(BTNdiffer, 0)}
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "0"
                ' Shape "0" is a ring segment: two straight edges meet at Alin1, and two arcs are
                ' cut from a large UFOsize circle and a smaller BTNsize circle inset by BTNmargin.
                Dim Arct1 As Point = New Point(BTNdiffer + BTNdiffRnd, 0)
                Dim Arct2 As Point = New Point(BTNdiffer + BTNdiffRnd + UFOpt3, UFOpt3)
                Dim Alin1 As Point = New Point((BTNdiffer + BTNdiffRnd) - (UFOrt2 / 2), UFOsize / 2) ' 2015.07.29
                ' Both rectangles are shifted left by the same amount (UFOpt3 + UFOrt2 - BTNdiffer
                ' - BTNdiffRnd), so only the part of each circle facing this button falls inside
                ' the control.
                Dim rect2 As New Rectangle(0 - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), 0, UFOsize, UFOsize) ' 2015.07.29
                Dim rect1 As New Rectangle(BTNmargin - (UFOpt3 + UFOrt2 - BTNdiffer - BTNdiffRnd), BTNmargin, BTNsize, BTNsize) ' 2015.07.29
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(myPen, Arct1, Alin1)
                e.Graphics.DrawLine(myPen, Arct2, Alin1)
                ' GDI+ measures angles clockwise from the positive x axis; starting at 337.5 and
                ' sweeping -45 ends at 292.5, so both arcs cover the band centred on 315 degrees.
                e.Graphics.DrawArc(myPen, rect2, 337.5, -45)
                e.Graphics.DrawArc(myPen, rect1, 292.5, 45)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(myPen, Arct1, Alin1)
                e.Graphics.DrawLine(myPen, Arct2, Alin1)
                e.Graphics.DrawArc(myPen, rect2, 337.5, -45)
                e.Graphics.DrawArc(myPen, rect1, 292.5, 45)
                myPen.Dispose()
        End Select

        ' Second pass: per shape, chooses the anchor (xpos, ypos), a diagonal offset Ascale and a
        ' scale factor AsymbolX for the filled symbol; an unlisted shape leaves Ascale and
        ' AsymbolX at 0.
        Dim xpos As Integer = 0
        Dim ypos As Integer = 0
        Dim Ascale As Single
        Dim AsymbolX As Single = 0
        Select Case UFOshape
            Case "4"
                xpos = BTNdiffer
                ypos = BTNmargin / 2
                ' Ascale grows with Asz and with the ratio BTNmargin / UFOpt3. When the centering
                ' label reads True, a larger multiplier replaces the default. The label text is
                ' converted to Boolean, so it must read True or False.
                Ascale = BTNmargin / UFOpt3 * Asz * 10
                If Form1.LabelUFOxrosCentering.Text Then Ascale = BTNmargin / UFOpt3 * Asz * 38       'DALTEDOR-227
                '0.33-->0.45へ拡大
                AsymbolX = BTNmargin / UFOpt3 * 0.45F
            Case "5"
                xpos = UFOpt3 - BTNpt3
                ypos = UFOrt2 / 2
                Ascale = BTNmargin / UFOpt3 * Asz * 25
                If Form1.LabelUFOxrosCentering.Text Then Ascale = BTNmargin / UFOpt3 * Asz * 39       'DALTEDOR-227
                AsymbolX = BTNmargin / UFOpt3 * 0.32F
            Case "9"
                xpos = UFOrt2 - (BTNpt3 + BTNrt2) / 2
                ypos = UFOpt3
                Ascale = BTNmargin / UFOpt3 * Asz * 35.5
                If Form1.LabelUFOxrosCentering.Text Then Ascale = BTNmargin / UFOpt3 * Asz * 62       'DALTEDOR-227
                AsymbolX = BTNmargin / UFOpt3 * 0.38F
            Case "8"
                xpos = BTNdiffer
                ypos = UFOpt3 / 2
                Ascale = BTNmargin / UFOpt3 * Asz * 35.5
                If Form1.LabelUFOxrosCentering.Text Then Ascale = BTNmargin / UFOpt3 * Asz * 58       'DALTEDOR-227
                AsymbolX = BTNmargin / UFOpt3 * 0.4F
            Case "0"
                xpos = BTNdiffer + BTNdiffRnd
                ypos = UFOpt3 / 2
                Ascale = BTNmargin / UFOpt3 * Asz * 35.5
                If Form1.LabelUFOxrosCentering.Text Then Ascale = BTNmargin / UFOpt3 * Asz * 58       'DALTEDOR-227
                AsymbolX = BTNmargin / UFOpt3 * 0.4F
        End Select
        'DALTEDOR-241
        If Form1.LabelUFOxrosBigger.Text Then AsymbolX = AsymbolX * 1.5F
        ' VB's And evaluates both sides, so ExButtonUR.Tag must be non-Nothing even when the
        ' symbol character is "N".
        If Not Form1.LabelUFOxrosChar.Text = "N" And Not ExButtonUR.Tag.ToString = "" Then
            Dim gp As New System.Drawing.Drawing2D.GraphicsPath
            ' pointA holds the symbol outline in its own unscaled coordinates; the transforms
            ' below map it onto the button.
            gp.AddPolygon(pointA)
            '方向回転変換マトリクス
            e.Graphics.ResetTransform()
            '移動=(X-SPOT,Y-SPOT)移動モード
            e.Graphics.TranslateTransform(xpos + ypos - Ascale, ypos + Ascale)
            ' With the default prepend order, the symbol's points are scaled first, then rotated
            ' 90 degrees, then translated. The translation subtracts Ascale from x and adds it to
            ' y, so a larger Ascale moves the symbol equally left and down.
            e.Graphics.RotateTransform(90)
            ' Example: BTNmargin 20 and UFOpt3 40 give AsymbolX 0.5 × 0.45 = 0.225 for shape "4";
            ' the Bigger option makes it 0.3375.
            e.Graphics.ScaleTransform(AsymbolX, AsymbolX)
            e.Graphics.FillPath(solidBrush, gp)   '実行
            ' Clears the transform so any later drawing on this Graphics uses plain button
            ' coordinates.
            e.Graphics.ResetTransform()
            '開放
            gp.Dispose()
        End If
        solidBrush.Dispose()
    End Sub

    Private Sub ExButtonUM_Paint(sender As Object, e As PaintEventArgs) Handles ExButtonUM.Paint
        If Not Initialized Then Exit Sub                                            '初期化中は終了

        '回転マーク用（中抜き文字×2）
        Dim solidBrush As New SolidBrush(ExButtonUM.ForeColor)

        ' Acy is an extra vertical drop added to ypos when positioning the symbol; it is 0 unless
        ' the shape or the centering option sets it.
        Dim Acy As Single '角度(中央)

        Dim ypos As Integer = 0
        Dim AsymbolX As Single = 0

        'Form scale fill graphics are drawn for Ex button.
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias '高品質(SmoothingMode.AntiAlias)
        ' Same two-layer outline scheme as the UR button, with geometry for the upper-middle
        ' position.
        Select Case UFOshape  '図形種類
            Case "4"
                Dim p() As Point = {New Point(0, 0), New Point(0, BTNmargin), New Point(BTNpt3, BTNmargin), New Point(BTNpt3, 0)}
                Dim myPen As New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "5"
                Dim p() As Point = {New Point(UFOpt3, 0), New Point(0, UFOpt3), New Point(UFOpt3 - BTNpt3, BTNmargin + BTNpt3), _
                                    New Point(UFOpt3, BTNmargin), New Point(UFOpt3 + BTNpt3, BTNmargin + BTNpt3), New Point(UFOpt3 * 2, UFOpt3)}
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "9"
                Dim p() As Point = {New Point((UFOpt3 + UFOrt2) / 2, 0), New Point(0, UFOpt3 / 2), New Point((UFOpt3 + UFOrt2) / 2 - (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2), _
                                    New Point((UFOpt3 + UFOrt2) / 2, BTNmargin), New Point((UFOpt3 + UFOrt2) / 2 + (BTNpt3 + BTNrt2) / 2, BTNmargin + BTNpt3 / 2), New Point(UFOpt3 + UFOrt2, UFOpt3 / 2)}
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "8"
                Dim p() As Point = {New Point(0, 0), New Point(BTNdiffer, BTNmargin), _
                                    New Point(BTNdiffer + BTNrt2, BTNmargin), New Point(UFOrt2, 0)}
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawPolygon(myPen, p)
                myPen.Dispose()
            Case "0"
                Dim Acrs1 As Point = New Point(0, 0)
                Dim Acrs2 As Point = New Point(UFOrt2, 0)
                Dim Aline As Point = New Point(UFOrt2 / 2, UFOsize / 2) ' 2015.07.29
                Dim rect2 As New Rectangle(0 - (UFOpt3), 0, UFOsize, UFOsize) ' 2015.07.29
                Dim rect1 As New Rectangle(BTNmargin - UFOpt3, BTNmargin, BTNsize, BTNsize) ' 2015.07.29
                Dim myPen As New Pen(Brushes.DarkGray, 4)
                e.Graphics.DrawLine(myPen, Acrs1, Aline)
                e.Graphics.DrawLine(myPen, Acrs2, Aline)
                ' These arcs span 247.5 to 292.5 degrees, the band centred on 270 (straight up),
                ' one eighth of a turn from the UR button's band.
                e.Graphics.DrawArc(myPen, rect2, 292.5, -45)
                e.Graphics.DrawArc(myPen, rect1, 247.5, 45)
                myPen.Dispose()
                myPen = New Pen(Brushes.Black, 1)
                e.Graphics.DrawLine(myPen, Acrs1, Aline)
                e.Graphics.DrawLine(myPen, Acrs2, Aline)
                e.Graphics.DrawArc(myPen, rect2, 292.5, -45)
                e.Graphics.DrawArc(myPen, rect1, 247.5, 45)
                myPen.Dispose()
        End Select
        ' Case Else covers shapes "8" and "0" as well as any other value, so AsymbolX is never 0
        ' here, unlike on the UR button.
        Select Case UFOshape
            Case "4"
                ypos = BTNmargin / 2
                Acy = 0
                If Form1.LabelUFOplusCentering.Text Then Acy = BTNmargin / UFOpt3 * Asz * 25       '2015.07.26
                AsymbolX = BTNmargin / UFOpt3 * 0.45F
            Case "5"
                ypos = BTNmargin / 2
                ' Shape "5" is the only one that drops the symbol below ypos even without the
                ' centering option.
                Acy = BTNmargin / UFOpt3 * Asz * 18
                If Form1.LabelUFOplusCentering.Text Then Acy = BTNmargin / UFOpt3 * Asz * 38       '2015.07.26
                AsymbolX = BTNmargin / UFOpt3 * 0.32F
            Case "9"
                ypos = BTNmargin / 2
                Acy = 0
                If Form1.LabelUFOplusCentering.Text Then Acy = BTNmargin / UFOpt3 * Asz * 38       '2015.07.26
                AsymbolX = BTNmargin / UFOpt3 * 0.38F
            Case Else
                ypos = BTNmargin / 2
                Acy = 0
                If Form1.LabelUFOplusCentering.Text Then Acy = BTNmargin / UFOpt3 * Asz * 32       '2015.07.26
                AsymbolX = BTNmargin / UFOpt3 * 0.4F '0.33-->0.4へ拡大
        End Select
        'DALTEDOR-241
        If Form1.LabelUFOplusBigger.Text Then AsymbolX = AsymbolX * 1.5F
        ' As on the UR button, both conditions are evaluated, so ExButtonUM.Tag must not be
        ' Nothing.
        If Not Form1.LabelUFOplusChar.Text = "N" And Not ExButtonUM.Tag.ToString = "" Then
            Dim gp As New System.Drawing.Drawing2D.GraphicsPath
            gp.AddPolygon(pointB)
            '方向回転変換マトリクス
            e.Graphics.ResetTransform()
            '移動=(X-SPOT,Y-SPOT)移動モード
            e.Graphics.TranslateTransform(ExButtonUM.Width / 2, ypos + Acy)
            e.Graphics.RotateTransform(45)
            e.Graphics.ScaleTransform(AsymbolX, AsymbolX)
            e.Graphics.FillPath(solidBrush, gp)   '実行
            e.Graphics.ResetTransform()
            '開放
            gp.Dispose()
        End If
        solidBrush.Dispose()

    End Sub

    Private Sub Timer1_miliSecDX_Elapsed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1_miliSecDX.Elapsed
        ' Ticks are ignored while the form is hidden, so the counters freeze rather than advance
        ' unseen.
        If Not Me.Visible Then Exit Sub                                            '非表示中は終了
        ' Any TimerSW value other than "1" means manual mode: sound is stopped and the tick only
        ' advances the manual counters.
        If TimerSW <> "1" Then '毎回チェック⇒ある意味タイマー動作中
            Form1.StopSoundWave() 'DALTEDOR-20150804
            ManualAndTicked()
            Exit Sub
        End If

        ' In running mode a tick advances one beat only while the metronome switch is on.
        If swMetronome = True Then OneCycle(False)

        ' Setting TopMost on and then off raises the form to the front without leaving it pinned
        ' above other windows.
        Me.TopMost = True
        Me.TopMost = False
    End Sub

    ''' <summary>
    ''' Same logic as the Elapsed handler above, attached to the Tick event of the other timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1_miliSec.Tick
        If Not Me.Visible Then Exit Sub                                            '非表示中は終了
        If TimerSW <> "1" Then '毎回チェック⇒ある意味タイマー動作中
            Form1.StopSoundWave() 'DALTEDOR-20150804
            ManualAndTicked()
            Exit Sub
        End If

        If swMetronome = True Then OneCycle(False)

        Me.TopMost = True
        Me.TopMost = False
    End Sub

    ''' <summary>
    ''' Keeps its own manual counters, separate from OneCycle's, so switching modes does not disturb
    ''' the running position.
    ''' </summary>
    Private Sub ManualAndTicked()
        If Not Initialized Then Exit Sub                                            '初期化中は終了

        ' Example: with CycleMeter 4, CycleRepeat 2 and a 3-character CycleTXT, manualcounter
        ' steps every 8 ticks and wraps to 0 on tick 24.
        manualcycle = manualcycle + 1
        If manualcycle > CycleMeter - 1 Then
            manualcycle = 0
            manualrepeat = manualrepeat + 1
            If manualrepeat > CycleRepeat - 1 Then
                manualrepeat = 0
                ' On wrapping past the last character, the mouse is parked at the centre of
                ' FormUFOcursor.
                If manualcounter >= CycleTXT.Length - 1 Then
                    manualcounter = 0
                    Dim p_Dock_Point As Point
                    p_Dock_Point.X = FormUFOcursor.Location.X + FormUFOcursor.Width / 2
                    p_Dock_Point.Y = FormUFOcursor.Location.Y + FormUFOcursor.Height / 2
                    Cursor.Position = p_Dock_Point
                Else
                    manualcounter = manualcounter + 1
                End If
            End If
            ' Runs at every beat-cycle wrap, not only on a character change: notifies the carpet
            ' form and brings the three forms to the front, with FormUFOcursor activated.
            FormUFOcarpet.UFOcarpetMessage("Cursor")
            Me.TopMost = True
            FormUFOcarpet.TopMost = True
            FormUFOcursor.TopMost = True
            FormUFOcursor.Activate()
        End If
    End Sub

    ''' <summary>一打分、またはCycleの先頭から開始(True:CarpetClick)</summary>
    ''' <param name="nextstep"></param>
    ''' <remarks></remarks>
    Private Sub OneCycle(ByVal nextstep As Boolean)

        If Not Initialized Then Exit Sub                                            '初期化中は終了

        ' Periodic mode nests three counters: cycle counts beats 0..CycleMeter-1, repeat counts
        ' cycles 0..CycleRepeat-1, and counter indexes CycleTXT.
        If Not nextstep Then '周期処理の場合
            cycle = cycle + 1
            If cycle > CycleMeter - 1 Then
                cycle = 0
                repeat = repeat + 1
                If repeat > CycleRepeat - 1 Then
                    repeat = 0
                    ' The carpet is told "Cursor" only when counter wraps back to the first
                    ' character.
                    If counter >= CycleTXT.Length - 1 Then
                        counter = 0
                        FormUFOcarpet.UFOcarpetMessage("Cursor")
                    Else
                        counter = counter + 1
                    End If
                End If
                Me.TopMost = True
                FormUFOcarpet.TopMost = True
                FormUFOcursor.TopMost = True
                FormUFOcursor.Activate()
            End If
        Else  '１打分の場合
            ' A single step jumps straight to beat 0 of the next character, so the beat-0 sound
            ' and position logic below applies.
            cycle = 0
            repeat = 0
            If counter >= CycleTXT.Length - 1 Then
                counter = 0
                FormUFOcarpet.UFOcarpetMessage("Cursor")
            Else
                counter = counter + 1
            End If
            Me.TopMost = True
            FormUFOcarpet.TopMost = True
            FormUFOcursor.TopMost = True
            FormUFOcursor.Activate()
        End If

        colorReset()
        FormUFOcursor.LabelGiji.BackColor = colorSelect

        FormUFOcursor.LabelGiji.TextAlign = ContentAlignment.MiddleCenter

        ' counter stays between 0 and CycleTXT.Length - 1 because of the wraps above; an empty
        ' CycleTXT would make this Substring throw.
        Dim Achar As String = CycleTXT.Substring(counter, 1)
        Dim arw8 As Boolean = False 'DALTEDOR-05/31
        ' String.Contains checks for a substring, so any single character found in arw8C marks an
        ' arrow step.
        If arw8C.Contains(Achar) Then arw8 = True

        Dim p_Dock_Point As Point
        Dim wavS As String = ""
        ' Called on every beat, but wavS is used only on beat 0 of an arrow step.
        SoundSearch(wavS)
        ' Beats 0 to 3 each compute the cursor target; beat 0 and, when CycleThird is 0, beat 2
        ' use wavPath0, and the other beats use wavPath1. If cycle reaches 4 or more, no branch
        ' runs and p_Dock_Point keeps its default (0, 0).
        Select Case cycle
            Case 0
                If arw8 = False Then
                    procCenter(p_Dock_Point, Achar)
                    If MetroSoundSW Then Form1.PlaySoundWave(Form1.wavPath0)
                Else
                    procArrow(p_Dock_Point, Achar)
                    If MetroSoundSW Then Form1.PlaySoundWave(wavS)
                End If
            Case 1
                If arw8 = False Then
                    procCenter(p_Dock_Point, Achar)
                Else
                    procArrow(p_Dock_Point, Achar)
                End If
                If MetroSoundSW Then Form1.PlaySoundWave(Form1.wavPath1)
            Case 2
                If arw8 = False Then
                    procCenter(p_Dock_Point, Achar)
                Else
                    procArrow(p_Dock_Point, Achar)
                End If
                If CycleThird = 0 Then
                    If MetroSoundSW Then Form1.PlaySoundWave(Form1.wavPath0)
                Else
                    If MetroSoundSW Then Form1.PlaySoundWave(Form1.wavPath1)
                End If
            Case 3
                If arw8 = False Then
                    procCenter(p_Dock_Point, Achar)
                Else
                    procArrow(p_Dock_Point, Achar)
                End If
                If MetroSoundSW Then Form1.PlaySoundWave(Form1.wavPath1)
        End Select

        ' Writing " " and then "" guarantees two real Text changes, even if the label was already
        ' empty.
        FormUFOcursor.LabelGiji.Text = " "
        FormUFOcursor.LabelGiji.Text = ""

        ' The cursor moves only after the label has been recoloured, so both reflect the same
        ' step.
        Cursor.Position = p_Dock_Point
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Returns the sound for the current position in wav. If counter lies inside an occurrence of
    ''' one of the six pattern blocks, the sound is the organ tone for its offset within that block.
    ''' Otherwise wav is wavPath0 if at least one block is absent from CycleTXT, and "" if all are
    ''' present.
    ''' </summary>
    Private Sub SoundSearch(ByRef wav As String)
        If Not Initialized Then Exit Sub                                            '初期化中は終了

        ' Order matters: the first block containing counter wins, and the first four blocks map to
        ' wavOrgan4 while the last two map to wavOrgan8.
        Dim blocks() As String = {arw4pR, arw4pC, arw4xR, arw4xC, arw8R, arw8C}
        Dim length As Integer = -1
        Dim startpos As Integer = -1
        wav = ""
        For i As Integer = 0 To blocks.Length - 1
            If CycleTXT.Contains(blocks(i)) Then
                startpos = -1
                Do
                    ' Searching from startpos + 1 visits every occurrence, including overlapping
                    ' ones.
                    startpos = CycleTXT.IndexOf(blocks(i), startpos + 1)
                    If startpos = -1 Then Exit Do
                    ' Example: a block found at index 3 with counter 5 gives offset 2, so
                    ' wavOrgan4(2) or wavOrgan8(2) is chosen.
                    If startpos <= counter And counter < startpos + blocks(i).Length Then
                        length = counter - startpos
                        If i < 4 Then
                            wav = Form1.wavOrgan4(length)
                        Else
                            wav = Form1.wavOrgan8(length)
                        End If
                        ' Setting the loop variable past its bound ends the For loop once Next
                        ' increments it.
                        i = blocks.Length
                        Exit Do
                    End If
                Loop
            Else
                ' An absent block overwrites wav with wavPath0, but a present block that does not
                ' contain counter leaves wav unchanged.
                wav = Form1.wavPath0
            End If
        Next
    End Sub

End Class
