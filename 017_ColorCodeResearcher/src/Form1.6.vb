' Handles colour picking and display for the form: the system colour dialog, hover sampling over
' four gradient maps, a timer-driven screen sampler, clipboard copy and paste of the current
' colour, and the channel ranges used when channels move in step. A picked colour goes into
' NumericUpDown_R/G/B, with RGB_Control set while they are written, then to Label1TextEdit, and
' the maps are redrawn through PictureBox2_Paint, PictureBox3_Paint and PictureBox4_Paint. Shared
' flags decide which input is live: TimerSW and Picking for the screen sampler, and MyPicking for
' hovering over the maps. initialized is the early-exit guard in many handlers. Many actions first
' call ColorPickerEnabler or clear Button_ColorTrackSync.Tag, which stops sampling and drops any
' channel-sync mode before a new colour is applied.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Computes the lowest and highest value each channel may take so that the three channels can
    ''' be shifted together while keeping the given gaps inside 0..255. The signed differences place
    ''' the channels on a common scale (wR, wG, wB, with R at 0). The order of those positions
    ''' decides which channels are raised at the bottom and which are capped at the top, and the
    ''' absolute differences are used as the margins.
    ''' </summary>
    Private Sub ColorFixingMinMax(ByVal ColorDiff_RG As Integer,          '//>RとGの差[絶対値]
                                  ByVal ColorDiff_RB As Integer,          '//>RとBの差[絶対値]
                                  ByVal ColorDiff_GB As Integer,          '//>GとBの差[絶対値]
                                  ByRef rMin As Integer, ByRef rMax As Integer,
                                  ByRef gMin As Integer, ByRef gMax As Integer,
                                  ByRef bMin As Integer, ByRef bMax As Integer)
        Dim wR, wG, wB As Integer
        Dim wRG_Diff, wRB_Diff, wGB_Diff As Integer

        wRG_Diff = Math.Abs(ColorDiff_RG)                  'WORK:R,G差[R_G]を代入(絶対値(正の数))
        wRB_Diff = Math.Abs(ColorDiff_RB)                  'WORK:R,B差[R_B]を代入(絶対値(正の数))
        wGB_Diff = Math.Abs(ColorDiff_GB)                  'WORK:G,B差[G_B]を代入(絶対値(正の数))
        wR = 0
        wG = 0
        wB = 0
        ' Tag selects the sync mode. RGB, RG and RB all place G and B relative to R. GB keeps R
        ' and G level and places only B, relative to G. Any other Tag, including Nothing, leaves
        ' all three at 0 and so yields the full 0..255 range for every channel below.
        Select Case Button_ColorTrackSync.Tag
            Case "RGB", "RG", "RB"                         '//>R,G,B原色連動
                wR = 0                                                '//>R,G,Bの作業用[wR,wG,wB]にR,G,Bの最小値を代入
                wG = 0 - ColorDiff_RG
                wB = 0 - ColorDiff_RB
            Case "GB"                                      '//>G,B原色連動
                wR = 0                                                '//>R,G,Bの作業用[wR,wG,wB]にR,G,Bの最小値を代入
                wG = 0
                wB = 0 - ColorDiff_GB
        End Select

        '///>R,G,Bの作業用[wR,wG,wB]でR,G,Bの大小比較
        Select Case True
            ' Select Case True runs the first branch whose test is True. The outer test orders R
            ' against G, and each inner test orders G against B.
            Case wR = wG   '二つが同時に最小の場合
                Select Case True
                    Case wG = wB   'RGBが全て同時に最小
                        rMin = 0
                        gMin = 0
                        bMin = 0

                        rMax = 255
                        gMax = 255
                        bMax = 255
                    ' Example: RG=0, RB=40 and GB=40 give wR=wG=0 and wB=-40, so B sits 40 below R
                    ' and G. That sets rMin=gMin=40 and bMax=215, leaving R and G in 40..255 and B
                    ' in 0..215.
                    Case wG > wB   '(wR=wG)>wB
                        rMin = 0 + wRB_Diff
                        gMin = 0 + wGB_Diff
                        bMin = 0

                        rMax = 255
                        gMax = 255
                        bMax = 255 - wGB_Diff
                    Case wG < wB  '(wR=wG)<wB
                        rMin = 0
                        gMin = 0
                        bMin = 0 + wGB_Diff

                        rMax = 255 - wRB_Diff
                        gMax = 255 - wGB_Diff
                        bMax = 255
                End Select
            Case wR > wG   'R>Gの場合
                Select Case True
                    Case wG = wB   'R>(wG=wB)
                        rMin = 0 + wRG_Diff
                        gMin = 0
                        bMin = 0

                        rMax = 255
                        gMax = 255 - wRG_Diff
                        bMax = 255 - wRB_Diff
                    ' Example in RGB mode: RG=10, RB=30 and GB=20 give wG=-10 and wB=-30. R is
                    ' highest, so R runs 30..255, G runs 20..245 and B runs 0..225. Lowering R to
                    ' its minimum of 30 brings B to exactly 0.
                    Case wG > wB   'R>(wG>wB)
                        rMin = 0 + wRB_Diff
                        gMin = 0 + wGB_Diff
                        bMin = 0

                        rMax = 255
                        gMax = 255 - wRG_Diff
                        bMax = 255 - wRB_Diff
                    Case wG < wB  'R>(wG<wB)
                        ' With G lowest, whether R or B is higher decides which channel keeps its
                        ' maximum at 255.
                        If wR > wB Then       'R>wB>wG
                            rMin = 0 + wRG_Diff
                            gMin = 0
                            bMin = 0 + wGB_Diff

                            rMax = 255
                            gMax = 255 - wRG_Diff
                            bMax = 255 - wRB_Diff
                        Else                  'wR<=wB>wG
                            rMin = 0 + wRG_Diff
                            gMin = 0
                            bMin = 0 + wGB_Diff

                            rMax = 255 - wRB_Diff
                            gMax = 255 - wGB_Diff
                            bMax = 255
                        End If
                End Select
            Case wR < wG   'R<Gの場合
                Select Case True
                    Case wG = wB   'R<(wG=wB)
                        rMin = 0
                        gMin = 0 + wRG_Diff
                        bMin = 0 + wRB_Diff

                        rMax = 255 - wRG_Diff
                        gMax = 255
                        bMax = 255
                    Case wG > wB   'R<(wG>wB)
                        ' G is highest here, so gMax stays 255 in both arms. Comparing R with B
                        ' decides which of them gets a minimum of 0.
                        If wR > wB Then       'wG>wR>wB
                            rMin = 0 + wRB_Diff
                            gMin = 0 + wGB_Diff
                            bMin = 0

                            rMax = 255 - wRG_Diff
                            gMax = 255
                            bMax = 255 - wGB_Diff
                        Else                  'wG>wB>=wR
                            rMin = 0
                            gMin = 0 + wRG_Diff
                            bMin = 0 + wRB_Diff

                            rMax = 255 - wRG_Diff
                            gMax = 255
                            bMax = 255 - wGB_Diff
                        End If
                    Case wG < wB  'R<(wG<wB)
                        rMin = 0
                        gMin = 0 + wRG_Diff
                        bMin = 0 + wRB_Diff

                        rMax = 255 - wRB_Diff
                        gMax = 255 - wGB_Diff
                        bMax = 255
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Opens the system colour dialog seeded with the colour being edited, offers both reference
    ''' colours as custom colours, and applies the choice to the fore or back colour on OK.
    ''' </summary>
    Private Sub ButtonColorDialog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonColorDialog.Click

        Dim result As DialogResult

        ' ColorPickerEnabler stops screen sampling and first copies the colour for the checked
        ' radio into its reference label, so the reference colours read next match what is shown.
        ColorPickerEnabler()

        Dim tmpColor1 As Color = LabelKIJUNcolor1.BackColor 'tmpColor1
        Dim tmpColor2 As Color = LabelKIJUNcolor2.BackColor 'tmpColor2

        ' The hex string is built in B, G, R order because ColorDialog.CustomColors takes integers
        ' in the Windows 0x00BBGGRR layout. For pure red (255,0,0) this gives "#0000FF", which
        ' CInt reads back as 255.
        Dim HexColor1 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpColor1.B, tmpColor1.G, tmpColor1.R) 'HexColor1
        Dim HexColor2 As String = String.Format("#{0:X2}{1:X2}{2:X2}", tmpColor2.B, tmpColor2.G, tmpColor2.R) 'HexColor2

        ' Replacing # with &H turns the string into a Visual Basic hex literal that CInt accepts.
        Dim tHexColor1 As Integer = CInt(HexColor1.Replace("#", "&H"))
        Dim tHexColor2 As Integer = CInt(HexColor2.Replace("#", "&H"))

        Select Case True
            Case RadioButton_ForeColor.Checked      'ForeColorラジオがON
                '初期色指定
                ColorDialog1.Color = tmpColor1

                ' The colour being edited is listed first among the custom colours, and the other
                ' reference colour second.
                ColorDialog1.CustomColors = New Integer() {tHexColor1, tHexColor2}

            Case RadioButton_BackColor.Checked     'BackColorラジオがON
                ColorDialog1.Color = tmpColor2

                ColorDialog1.CustomColors = New Integer() {tHexColor2, tHexColor1}

        End Select

        ' FullOpen shows the custom-colour panel already expanded when the dialog opens.
        ColorDialog1.FullOpen = True

        'ダイアログ表示
        result = ColorDialog1.ShowDialog()

        ' Any result other than OK leaves Label1 and the panel colours untouched.
        Select Case result
            Case DialogResult.OK
                Select Case True
                    Case RadioButton_BackColor.Checked     'BackColorラジオがON
                        TableLayoutPanel_Label1.BackColor = ColorDialog1.Color         'BackColorパネルに選択色を設定
                    Case RadioButton_ForeColor.Checked      'ForeColorラジオがON
                        Label1.ForeColor = ColorDialog1.Color                          'ForeColorパネルに選択色を設定
                End Select
                ColorGimmick_Reset(False) '色連動状態クリア（全て)
        End Select
    End Sub

    '■　色表示パネル操作
    '**PictureBox_Click イベント
    Private Sub PictureBoxS_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click
        ' Clicking any of the four maps toggles MyPicking, which turns hover sampling on or off.
        ' Nothing happens while the screen-sampling timer is running.
        If Not initialized Then Exit Sub
        If TimerSW Then Exit Sub
        ColorPickerEnabler()
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        ColorGimmick_Reset(False) '色連動状態クリア（全て)
        Select Case MyPicking
            Case False
                MyPicking = True
            Case True
                MyPicking = False
        End Select
    End Sub

    '**PictureBox1_MouseMove イベント
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles PictureBox1.MouseMove      'カラーマップ
        ' Hover sampling over the colour map runs only after a click has set MyPicking, and only
        ' while the screen sampler is off.
        If Not initialized Then Exit Sub
        If Not MyPicking Then Exit Sub
        If TimerSW Then Exit Sub
        Dim PvoxControl As PictureBox = CType(sender, PictureBox)
        Dim PvoxBitMap As Bitmap
        PvoxBitMap = CType(PvoxControl.Image, Bitmap)

        ' The cursor position is read from Cursor.Position and converted to client coordinates.
        ' These are then passed straight to GetPixel as image coordinates.
        Dim ptP As Point = New Point(Cursor.Position.X, Cursor.Position.Y)
        ptP = PvoxControl.PointToClient(ptP)
        ' Points outside DisplayRectangle are ignored. Right and Bottom are exclusive, so with
        ' Left at 0 a control 200 pixels wide accepts X from 0 to 199.
        If ptP.X < PvoxControl.DisplayRectangle.Left Or ptP.X >= PvoxControl.DisplayRectangle.Right Then Exit Sub
        If ptP.Y < PvoxControl.DisplayRectangle.Top Or ptP.Y >= PvoxControl.DisplayRectangle.Bottom Then Exit Sub
        Dim tempColor As Color
        tempColor = PvoxBitMap.GetPixel(ptP.X, ptP.Y)
        PickingColorChange(tempColor)

    End Sub
    '**PictureBoxB_MouseMove イベント
    Private Sub PictureBoxB_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles PictureBox2.MouseMove, PictureBox3.MouseMove, PictureBox4.MouseMove      ' 明度マップ、階調マップ、2値階調マップ

        ' Hover sampling over the brightness, gradient and two-colour maps. Unlike the colour map,
        ' the picked colour is applied at once to the RGB controls and the label text.
        If Not initialized Then Exit Sub
        If Not MyPicking Then Exit Sub
        If TimerSW Then Exit Sub

        Dim PvoxControl As PictureBox = CType(sender, PictureBox)
        Dim PvoxBitMap As Bitmap
        PvoxBitMap = CType(PvoxControl.Image, Bitmap)
        Dim ptP As Point = New Point(Cursor.Position.X, Cursor.Position.Y)
        ptP = PvoxControl.PointToClient(ptP)
        If ptP.X < PvoxControl.DisplayRectangle.Left Or ptP.X >= PvoxControl.DisplayRectangle.Right Then Exit Sub
        If ptP.Y < PvoxControl.DisplayRectangle.Top Or ptP.Y >= PvoxControl.DisplayRectangle.Bottom Then Exit Sub
        ' Only X matters. Each of these maps is filled with a horizontal gradient, so every row
        ' holds the same colours. Reading row 1 also stays clear of the pointer triangle that
        ' PictureBox2_Paint draws between Height-15 and Height-5.
        Dim tempColor As Color = PvoxBitMap.GetPixel(ptP.X, 1)
        Label1ColorChange(tempColor)
        ' RGB_Control is True only while the three NumericUpDown values are written, the same
        ' bracket used in Timer1_Tick and in the paste handler.
        RGB_Control = True
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        NumericUpDown_R.Value = tempColor.R
        NumericUpDown_G.Value = tempColor.G
        NumericUpDown_B.Value = tempColor.B
        RGB_Control = False
        Label1TextEdit(tempColor)
    End Sub

    '**PictureBox(S1,S2) MouseLeave イベント
    Private Sub PictureBoxS_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        PictureBox1.MouseLeave, PictureBox2.MouseLeave, PictureBox3.MouseLeave, PictureBox4.MouseLeave
        ' Leaving any map while hover sampling is on ends it and calls PickingColorReset. When
        ' MyPicking is already False, the handler exits early.
        If Not initialized Then Exit Sub
        If Not MyPicking Then Exit Sub
        If TimerSW Then Exit Sub
        If MyPicking Then
            MyPicking = False
            PickingColorReset()
        End If
    End Sub
    '■　明度マップ制御
    '**PictureBox_Paint
    Public Sub PictureBox2_Paint(ByVal c As Color)
        ' Draws the brightness map for c as a horizontal gradient from black through c to white.
        ' The gradient is written into a new bitmap that replaces the PictureBox image.
        If Not initialized Then Exit Sub

        Dim pvo As PictureBox : pvo = PictureBox2
        ' The bitmap matches the control size, which the MouseMove handlers rely on when they pass
        ' client coordinates to GetPixel.
        Dim bmp As Bitmap = New Bitmap(pvo.Width, pvo.Height) '色合いマップ用ビットマップを作成！
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim rect As Rectangle = pvo.DisplayRectangle
        Dim gp As Drawing2D.GraphicsPath


        gp = New Drawing2D.GraphicsPath
        gp.AddRectangle(rect)
        Dim cb As Drawing2D.ColorBlend = New Drawing2D.ColorBlend
        Dim hsv As Single = c.GetBrightness()
        ' The position of c is fixed at the midpoint whatever its brightness. PositionS is
        ' therefore half the width, and the pointer always sits at the centre; for a box 200
        ' pixels wide, VX is 100.
        hsv = 0.5F
        cb.Colors = New Color() {Color.Black, c, Color.White}
        cb.Positions = New Single() {0.0F, hsv, 1.0F}
        Dim PositionS As Single = rect.Width * hsv
        ' The two end colours passed here are replaced by InterpolationColors, whose three stops
        ' define the actual gradient.
        Dim lgb As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(rect, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
        lgb.InterpolationColors = cb
        ' settei(3) holds the gamma-correction setting. Its text is converted with CBool, so it
        ' must be a value CBool can convert.
        If CBool(settei(3).ToString) = True Then
            lgb.GammaCorrection = True  'ガンマ補正有効か否か（デフォルト偽)[設定保持]
        Else
            lgb.GammaCorrection = False
        End If

        g.FillRectangle(lgb, rect)
        lgb.Dispose()
        gp.Dispose()
        Dim brs As SolidBrush = New SolidBrush(c)

        ' settei(15) switches the pointer on. The pointer's colour comes from ColorReverser(c),
        ' and the first brush is disposed before it is replaced.
        If CBool(settei(15).ToString) = True Then  '指針ポインタを描く

            Dim VX As Integer = CInt(PositionS)
            Dim SS As Color = ColorReverser(c)
            brs.Dispose()
            brs = New SolidBrush(SS)

            ' The pointer is a triangle whose 10-pixel base lies along Height-5, with its apex 10
            ' pixels higher. For VX=100 the base runs from 95 to 105; near the edges it is clamped
            ' to 0 and to the control width.
            Dim pts(2) As Point
            Dim SS_min As Integer = VX - 5
            Dim SS_max As Integer = VX + 5
            If SS_min < 0 Then SS_min = 0
            If SS_max > pvo.Width Then SS_max = pvo.Width
            pts(0) = New Point(SS_min, pvo.Height - 5)
            pts(1) = New Point(VX, pvo.Height - 15)
            pts(2) = New Point(SS_max, pvo.Height - 5)
            g.FillPolygon(brs, pts) '指針ポインタ
        End If

        g.Dispose()
        brs.Dispose()
        ' The old image is disposed only after the new one is assigned, so the PictureBox never
        ' holds a disposed bitmap.
        Dim oldImage As Image = pvo.Image
        pvo.Image = CType(bmp, Image)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        pvo.Refresh()
    End Sub
    '■　階調マップ制御
    '**PictureBox_Paint 階調マップ
    Public Sub PictureBox3_Paint(ByVal c As Color)
        ' Draws the gradient map for c as a horizontal gradient between the two colours
        ' KeitouSyoku derives from c. Both of those colours keep c's differences between channels.
        If Not initialized Then Exit Sub
        Dim pvo As PictureBox : pvo = PictureBox3
        Dim c1 As Color = Color.Black
        Dim c2 As Color = Color.Black
        KeitouSyoku(c, c1, c2)

        '2. ビットマップの作成
        Dim bmp As Bitmap = New Bitmap(pvo.Width, pvo.Height)

        '3. Graphicsオブジェクトの作成
        Dim g As Graphics = Graphics.FromImage(bmp)

        '4. 画面の描画
        Dim mp As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(
            g.VisibleClipBounds, c1, c2, Drawing2D.LinearGradientMode.Horizontal)
        ' Unlike PictureBox2_Paint, gamma correction is only ever switched on here. When the
        ' setting is off, the brush keeps its default.
        If CBool(settei(3).ToString) = True Then
            mp.GammaCorrection = True  'ガンマ補正有効か否か（デフォルト偽)[設定保持]
        End If

        g.FillRectangle(mp, g.VisibleClipBounds)
        mp.Dispose()

        'リソースを解放する
        g.Dispose()

        'PictureBox3に表示する
        Dim oldImage As Image = pvo.Image
        ' Uses the same assign-then-dispose order as PictureBox2_Paint.
        pvo.Image = CType(bmp, Image)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        pvo.Refresh()
    End Sub

    '階調マップ色決定 | 階調マップの左側、右側色
    Private Sub KeitouSyoku(ByVal c As Color,
                            ByRef c1 As Color,
                            ByRef c2 As Color)
        ' Returns in c1 the darkest and in c2 the brightest colour that keep c's differences
        ' between channels. c1 lowers every channel by the smallest one, and c2 raises every
        ' channel until the largest reaches 255. Example: c=(200,100,50) has max 200 and min 50,
        ' so c1=(150,50,0) and c2=(255,155,105).
        Dim WR, WG, WB As Single
        Dim Master As Single
        Dim MinVal As Single
        Dim HSV_Val As Single
        Dim KR, KG, KB As Single

        WR = CSng(c.R) : WG = CSng(c.G) : WB = CSng(c.B)
        HSV_Val = 0 : KR = 0 : KG = 0 : KB = 0 : Master = 0

        '最大値の抽出
        If WR > Master Then Master = WR
        If WG > Master Then Master = WG
        If WB > Master Then Master = WB

        '最小値の抽出
        MinVal = 255
        If WR < MinVal Then MinVal = WR
        If WG < MinVal Then MinVal = WG
        If WB < MinVal Then MinVal = WB

        '左側の色
        HSV_Val = 0
        ' HSV_Val 0 removes the first term, leaving each channel minus the minimum. The result
        ' cannot fall below 0, since no channel is below the minimum.
        KR = (255 - (Master - MinVal)) * HSV_Val + (WR - MinVal)
        KG = (255 - (Master - MinVal)) * HSV_Val + (WG - MinVal)
        KB = (255 - (Master - MinVal)) * HSV_Val + (WB - MinVal)
        c1 = Color.FromArgb(CInt(KR), CInt(KG), CInt(KB))

        '右側の色
        HSV_Val = 1
        ' With HSV_Val 1, each channel becomes channel + (255 - Master), which never exceeds 255.
        KR = (255 - (Master - MinVal)) * HSV_Val + (WR - MinVal)
        KG = (255 - (Master - MinVal)) * HSV_Val + (WG - MinVal)
        KB = (255 - (Master - MinVal)) * HSV_Val + (WB - MinVal)
        c2 = Color.FromArgb(CInt(KR), CInt(KG), CInt(KB))
    End Sub

    '■　2値(BW)階調マップ制御***************(引数を二つ渡すので要注意！！！)
    '**PictureBox_Paint
    Public Sub PictureBox4_Paint(ByVal c1 As Color, ByVal c2 As Color)
        ' Draws the two-colour map as a horizontal gradient from c1 on the left to c2 on the
        ' right. The callers here pass the reference colours LabelKIJUNcolor1 and
        ' LabelKIJUNcolor2.
        If Not initialized Then Exit Sub

        Dim pvo As PictureBox : pvo = PictureBox4

        '2. ビットマップの作成
        Dim bmp As Bitmap = New Bitmap(pvo.Width, pvo.Height)

        '3. Graphicsオブジェクトの作成
        Dim g As Graphics = Graphics.FromImage(bmp)

        '4. 画面の描画
        Dim mp As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(
            g.VisibleClipBounds, c1, c2, Drawing2D.LinearGradientMode.Horizontal)
        If CBool(settei(3).ToString) = True Then
            mp.GammaCorrection = True  'ガンマ補正有効か否か（デフォルト偽)[設定保持]
        End If

        g.FillRectangle(mp, g.VisibleClipBounds)
        mp.Dispose()

        'リソースを解放する
        g.Dispose()

        'PictureBox4に表示する
        Dim oldImage As Image = pvo.Image
        pvo.Image = CType(bmp, Image)
        If oldImage IsNot Nothing Then oldImage.Dispose()
        pvo.Refresh()
    End Sub
    '■　汎用スポイトモード
    Private Sub ButtonColorPicker_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ButtonColorPicker.MouseClick
        ' Toggles the screen sampler. Starting it sets TimerSW and Picking and changes the button
        ' caption. Stopping it by mouse calls PickingColorReset and does not store the sampled
        ' colour in a reference label, unlike stopping with Enter or Space. Keyboard activation
        ' does not raise MouseClick, so the keys toggle the sampler only through PreviewKeyDown.
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        Picking = False
        Select Case TimerSW
            Case False                                 'タイマー状態 <OFF>の処理
                Timer1.Start()
                TimerSW = True
                Picking = True
                ButtonColorPicker.Text = "スペースまたはEnterキーで確定"
            Case True                                  'タイマー状態 <ON>の処理
                Timer1.Stop()
                TimerSW = False
                Picking = False
                ButtonColorPicker.Text = "Color Picker"
                PickingColorReset()
        End Select
    End Sub

    '汎用スポイトボタン[PreviewKeyDown]イベント
    Private Sub ButtonColorPicker_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles ButtonColorPicker.PreviewKeyDown
        ' Enter and Space toggle the sampler like a mouse click, but stopping here keeps the
        ' sampled colour. It is written to the reference label for the checked radio, and then
        ' CopyProc is called.
        Select Case e.KeyCode

            Case Keys.Enter, Keys.Space
                Button_ColorTrackSync.Tag = Nothing
                ColorTrackSyncModeChange()
                Picking = False
                Select Case TimerSW
                    Case False                                 'タイマー状態 <OFF>の処理
                        Timer1.Start()
                        TimerSW = True
                        Picking = True
                        ButtonColorPicker.Text = "スペースまたはEnterキーで確定"
                    Case True
                        Timer1.Stop()
                        TimerSW = False
                        Picking = False
                        ButtonColorPicker.Text = "Color Picker"
                        Select Case RadioButton_ForeColor.Checked
                            Case True
                                LabelKIJUNcolor1.BackColor = Label1.ForeColor
                            Case False
                                LabelKIJUNcolor2.BackColor = TableLayoutPanel_Label1.BackColor
                        End Select
                        CopyProc()

                End Select
            ' Escape always stops the sampler without storing the colour and calls
            ' PickingColorReset, whether or not the sampler was running.
            Case Keys.Escape
                Button_ColorTrackSync.Tag = Nothing
                ColorTrackSyncModeChange()
                Picking = False
                Timer1.Stop()
                TimerSW = False
                Picking = False
                ButtonColorPicker.Text = "Color Picker"
                PickingColorReset()
        End Select
    End Sub

    ''' <summary>
    ''' Stops the screen sampler and clears the sync mode. It then stores the current colour for the
    ''' checked radio in its reference label: Label1's fore colour for ForeColor, and the panel's
    ''' back colour otherwise. Focus moves to the picker button, so Enter, Space and Escape reach
    ''' its PreviewKeyDown handler.
    ''' </summary>
    Private Sub ColorPickerEnabler()
        If Not initialized Then Exit Sub
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        Timer1.Stop()
        TimerSW = False
        Picking = False
        ButtonColorPicker.Focus()

        Select Case RadioButton_ForeColor.Checked
            Case True
                LabelKIJUNcolor1.BackColor = Label1.ForeColor
            Case False
                LabelKIJUNcolor2.BackColor = TableLayoutPanel_Label1.BackColor
        End Select
    End Sub

    '■　Timerイベント
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' On each tick while the sampler runs, samples the screen pixel under the mouse.
        ' CopyFromScreen copies a 1x1 area at MousePosition into a bitmap, and that bitmap's only
        ' pixel is the colour.
        If Not initialized Then Exit Sub
        ' MyPicking is cleared so that hover sampling over the maps stays off while the screen
        ' sampler runs.
        MyPicking = False
        Picking = True
        Dim bn As Bitmap = New Bitmap(1, 1)
        Dim tmpColor As Color
        Dim g As Graphics = Graphics.FromImage(bn)
        g.CopyFromScreen(New Point(Control.MousePosition.X, Control.MousePosition.Y), New Point(0, 0), bn.Size)
        tmpColor = bn.GetPixel(0, 0)
        g.Dispose()
        bn.Dispose()

        RGB_Control = True
        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()
        NumericUpDown_R.Value = tmpColor.R
        NumericUpDown_G.Value = tmpColor.G
        NumericUpDown_B.Value = tmpColor.B
        RGB_Control = False
        Label1TextEdit(tmpColor)
        ' Maps 2 and 3 follow the sampled colour. Map 4 is redrawn from the reference colours,
        ' which the tick does not change.
        PictureBox2_Paint(tmpColor)
        PictureBox3_Paint(tmpColor)

        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)
    End Sub


    'RGBコピー(Label1)
    Private Sub ToolStripMenuItemCopyRGB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyRGB.Click
        RGB_TextCopy()
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Copies the red value from Label1's text: the first line is split on commas, and the first
    ''' piece, trimmed, goes to the clipboard. CChar(vbCrLf) keeps only the carriage return, so the
    ''' first line ends at the first CR. For a first line "12, 34, 56", this copies "12".
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_R_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy_R.Click
        ColorPickerEnabler()
        Dim tempSplit1 As String
        Dim MySplit0() As String = Nothing
        Dim MySplit1() As String
        Dim tmpRGB As String = Label1.Text
        MySplit0 = tmpRGB.Split(CChar(vbCrLf))
        ' An empty first line copies nothing, and the menu still closes.
        If MySplit0(0) = "" Or IsDBNull(MySplit0(0)) Or MySplit0(0) Is Nothing Then
        Else
            MySplit1 = MySplit0(0).Split(CChar(","))
            tempSplit1 = MySplit1(0).Trim
            Clipboard.SetText(tempSplit1)
        End If
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Same as the red item but takes the second comma-separated piece, which is "34" for "12, 34,
    ''' 56".
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_G_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy_G.Click
        ColorPickerEnabler()
        Dim tempSplit1 As String
        Dim MySplit0() As String
        Dim MySplit1() As String
        Dim tmpRGB As String = Label1.Text
        MySplit0 = tmpRGB.Split(CChar(vbCrLf))
        If MySplit0(0) = "" Or IsDBNull(MySplit0(0)) Or MySplit0(0) Is Nothing Then
        Else
            MySplit1 = MySplit0(0).Split(CChar(","))
            tempSplit1 = MySplit1(1).Trim
            Clipboard.SetText(tempSplit1)
        End If
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Same as the red item but takes the third comma-separated piece, which is "56" for "12, 34,
    ''' 56".
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy_B.Click
        ColorPickerEnabler()
        Dim tempSplit1 As String
        Dim MySplit0() As String
        Dim MySplit1() As String
        Dim tmpRGB As String = Label1.Text
        MySplit0 = tmpRGB.Split(CChar(vbCrLf))
        If MySplit0(0) = "" Or IsDBNull(MySplit0(0)) Or MySplit0(0) Is Nothing Then
        Else
            MySplit1 = MySplit0(0).Split(CChar(","))
            tempSplit1 = MySplit1(2).Trim
            Clipboard.SetText(tempSplit1)
        End If
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyHexSharp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyHexSharp.Click       'Hex→cbCopy
        Hex_TextCopy(True)
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyHexOnly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyHexOnly.Click       'Hex→cbCopy
        Hex_TextCopy(False)
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Copies the whole of Label1's text, every line included.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy.Click
        ColorPickerEnabler()
        Clipboard.SetText(Label1.Text)
        ContextMenuStrip1.Close()
    End Sub

    Private Sub ToolStripMenuItemCopyKnown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyKnown.Click
        Known_TextCopy()
        ContextMenuStrip1.Close()
    End Sub


    Private Sub ToolStripMenuItemCopyBitMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopyBitMap.Click
        BitMapColorCopy()
        ContextMenuStrip1.Close()
    End Sub


    'コレクションへ登録
    Private Sub ToolStripMenuItemAddCollection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemAddCollection.Click
        ' Adds Label1's second line, split on vbCr and trimmed, as the first column of a new row
        ' in dtTblCC. Trim also removes the line feed left at the start of that piece.
        ColorPickerEnabler()
        If Not initialized Then Exit Sub
        Dim tmpName As String = Label1.Text
        Dim vCC_Names() As String = tmpName.Split(New Char() {vbCr})
        Dim NameStr As String = vCC_Names(1).Trim

        dtRowCC = dtTblCC.NewRow             'Collectionテーブル[CollectionColor]Rows行追加
        dtRowCC(0) = NameStr
        dtTblCC.Rows.Add(dtRowCC)
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' Reads the clipboard text and passes it to ColorCodeCheckMaker together with catchError and
    ''' y. If the read fails, or catchError is True after the call, an error box is shown and no
    ''' colour is applied. Otherwise y is applied like a sampled colour and also stored as the
    ''' reference colour for the checked radio.
    ''' </summary>
    Private Sub ToolStripMenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPaste.Click
        If Not initialized Then Exit Sub
        ColorPickerEnabler()
        Dim x As String = "" : Dim catchError As Boolean = False : Dim y As Color = Color.Black
        Try
            x = Clipboard.GetText()       'cbPaste
        Catch ex As Exception
            catchError = True
        End Try

        If catchError = False Then
            Call ColorCodeCheckMaker(x, catchError, y)
        End If

        If catchError = True Then
            Dim message As String = "貼り付けに失敗しました。"
            ' The rejected text is added to the message only when x is not Nothing.
            If IsDBNull(x) = False Then
                If x IsNot Nothing Then
                    message = message & vbCrLf & "[ " & x & " ]は色として認識できません。"
                End If
            End If
            MessageBox.Show(message, "ColorCodeResearcher", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Button_ColorTrackSync.Tag = Nothing
        ColorTrackSyncModeChange()

        RGB_Control = True
        NumericUpDown_R.Value = y.R
        NumericUpDown_G.Value = y.G
        NumericUpDown_B.Value = y.B
        RGB_Control = False
        Label1TextEdit(y)

        ' Both branches redraw maps 2 and 3 with y and differ only in which reference label
        ' receives it. Map 4 is then redrawn from both reference colours.
        Select Case RadioButton_ForeColor.Checked
            Case True
                LabelKIJUNcolor1.BackColor = y
                PictureBox2_Paint(y)
                PictureBox3_Paint(y)
            Case False
                LabelKIJUNcolor2.BackColor = y
                PictureBox2_Paint(y)
                PictureBox3_Paint(y)
        End Select
        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)
        ContextMenuStrip1.Close()
    End Sub
End Class
