' Draws a hue wheel into PictureBox1 and keeps the RGB controls, the sample label and the preview
' boxes in step with one another. The wheel comes in three styles: solid wedges taken from PCH, a
' 360-step gradient disc taken from PAL, or wedges around an inner gradient disc. Each style can
' be mirrored through DrawFlipImage and is then rotated by TrackBarRotate through RotateBitmap.
' PAL_Generator fills PAL by blending between neighbouring PCH colours, so it must run before
' either gradient style is drawn. The handlers share the flags initialized, NumericRGB_Operation,
' RGB_Control and Picking to stop the numeric boxes, trackbars and reference labels from feeding
' back into each other.
Option Explicit On
Option Strict On
Option Infer Off

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Rotate Disp"
    ''' <summary>
    ''' Draws the combined style: an outer ring of solid PCH wedges, a control-coloured separator
    ''' circle, then a smaller gradient disc built from PAL, one 1° wedge per entry. The result
    ''' replaces PictureBox1.Image after mirroring and rotation.
    ''' </summary>
    Private Sub DispPaletteBlock360()
        ' Angular width of one PCH wedge; with 6 colours this is 60°, and an empty PCH makes the
        ' division infinite.
        Dim PCL_UNIT As Single = CSng(360.0 / PCH.Length)

        Dim rect As RectangleF = New RectangleF(0, _
                                               0, _
                                               PictureBox1.Width, _
                                               PictureBox1.Height)
        ' Insets the drawing area by 2 px on every side. For a 304×204 box, rect becomes
        ' (2,2,300,200).
        rect.X += 2.0!
        rect.Y += 2.0!
        rect.Width -= CSng(2.0! + 2.0!)
        rect.Height -= CSng(2.0! + 2.0!)

        ' The bitmap takes only the inset size, so it is 4 px smaller than the box in each
        ' direction while rect keeps its 2 px offset.
        Dim bmp As New Bitmap(CInt(rect.Width), _
                              CInt(rect.Height))
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.FromKnownColor(KnownColor.Control))

        Dim gbsh As New SolidBrush(Color.FromKnownColor(KnownColor.Control))
        Dim gpen As New Pen(gbsh, 2)

        '区画を分ける色
        Dim PathEx As New System.Drawing.Drawing2D.GraphicsPath
        PathEx.AddEllipse(rect)
        ' Paints the background in the control colour. PathEx and the brush made from it only seed
        ' the gradient loop, which disposes them before its first use.
        g.FillRectangle(gbsh, rect)

        'カラーパレットブラシを作成
        Dim PathGrBr As System.Drawing.Drawing2D.PathGradientBrush = _
                         New System.Drawing.Drawing2D.PathGradientBrush(PathEx)


        Dim CRtemp As Integer  '一時作業用

        Dim EdgW As Integer = 0
        Dim EdgX As Integer = 0
        Dim EdgY As Integer = 0

        ' Fits the largest square that the bitmap can hold and centres it along the longer axis.
        ' For 300×200 this gives EdgW=200, EdgX=50, EdgY=0 and a pie rectangle side of EdgO=199.
        If rect.Width < rect.Height Then
            EdgW = CInt(rect.Width)
            EdgX = 0
            EdgY = CInt((rect.Height - EdgW) / 2)
        Else
            EdgW = CInt(rect.Height)
            EdgX = CInt((rect.Width - EdgW) / 2)
            EdgY = 0
        End If
        Dim EdgO As Integer = EdgW - 1

        ' The separator ring is inset by 10% of the square; for EdgW=200 it sits 20 px inside the
        ' outer edge.
        Dim CRDtemp As Integer = CInt(EdgW * 0.1) '黒い円が出る？
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim i As Integer
        ' Each wedge is centred on i×PCL_UNIT degrees. GDI+ measures angles clockwise from the
        ' positive x axis, so with 60° wedges, wedge 0 spans −30° to +30°, to the right of centre.
        For i = 0 To PCH.Length - 1 '色間隔が等分でない場合
            Using pchBrush As New SolidBrush(PCH(i))
                g.FillPie(pchBrush, _
                          New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                          (i * PCL_UNIT - PCL_UNIT / 2), PCL_UNIT)
            End Using

            ' CheckBoxBL outlines every wedge with the 2 px control-coloured pen, which shows the
            ' wedges as separate blocks.
            If CheckBoxBL.Checked = True Then
                g.DrawPie(gpen, _
                          New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                          (i * PCL_UNIT - PCL_UNIT / 2), PCL_UNIT)
            End If
        Next

        ' Traces a circle 10% inside the edge with a pen 5% of EdgW wide in the control colour.
        ' For EdgW=200 the pen is 10 px wide, which opens a gap between the wedge ring and the
        ' inner disc.
        Dim CRXtemp As Integer = EdgX + CRDtemp
        Dim CRYtemp As Integer = EdgY + CRDtemp
        Dim CRWtemp As Integer = EdgO - CRDtemp * 2
        Dim CRpen As New Pen(gbsh, CSng(EdgW * 0.05))
        g.DrawEllipse(CRpen, New Rectangle(CRXtemp, CRYtemp, CRWtemp, CRWtemp)) 'Colorの空白の円をトレース
        CRpen.Dispose()

        'カラーパレットを回転して表示
        CRtemp = CInt(EdgW * 0.0005)
        ' Shrinks the square to the inner disc. For EdgW=200, CRDtemp=20 and CRtemp=CInt(0.1)=0,
        ' so the disc has EdgW=160, sits at (70,20) and has EdgO=159.
        EdgW = EdgW - CRDtemp * 2 - CRtemp * 2
        EdgX = EdgX + CRDtemp + CRtemp
        EdgY = EdgY + CRDtemp + CRtemp
        EdgO = EdgW - 1

        ' Each PAL entry covers exactly 1°, which matches the 360 entries that PAL_Generator
        ' creates.
        Dim PAL_UNIT As Single = CSng(1.0 / 1.0)
        Dim Colortemp As Color = Color.Black

        Dim T As Integer
        For T = 0 To PAL.Length - 1
            ' Entries that were never assigned stay at the default Color and are skipped, so they
            ' leave the gap behind them in the background colour.
            If PAL(T) = Nothing Then
                Continue For
            End If
            Dim rectX As New RectangleF(CSng(EdgX), CSng(EdgY), CSng(EdgO), CSng(EdgO))
            ' The previous brush and path are disposed before new ones replace them. On the first
            ' pass these are the ones built before the loop, and the last pair is disposed after
            ' the loop.
            PathGrBr.Dispose()
            PathEx.Dispose()
            PathEx = New System.Drawing.Drawing2D.GraphicsPath
            PathEx.AddEllipse(rectX)

            ' The tri-state box picks the centre colour: Checked fades each wedge to black,
            ' Unchecked fades it to white, and Indeterminate uses the wedge's own colour so the
            ' wedge stays flat.
            Select Case CheckBoxWB.CheckState
                Case CheckState.Checked
                    Colortemp = Color.Black 'Brush White/Black Fixed
                Case CheckState.Indeterminate
                    Colortemp = PAL(T) 'Brush #Facing
                Case CheckState.Unchecked
                    Colortemp = Color.White 'Brush White/Black Fixed
            End Select

            Dim BLD As New System.Drawing.Drawing2D.ColorBlend
            ' プロパティ値を指定
            BLD.Colors = New Color() {PAL(T), Colortemp}
            ' For a PathGradientBrush, position 0 is the path boundary and position 1 is the
            ' centre point, so PAL(T) sits on the rim and Colortemp at the middle.
            BLD.Positions = New Single() {0.0F, 1.0F}

            'BRS
            PathGrBr = New System.Drawing.Drawing2D.PathGradientBrush(PathEx)
            PathGrBr.InterpolationColors = BLD
            ' The centre is the middle of the bitmap, which is also the middle of the centred
            ' square, so every 1° wedge shares one focal point.
            PathGrBr.CenterPoint = New PointF(rect.Width / 2, rect.Height / 2)

            'DRAWER
            g.SmoothingMode = Drawing2D.SmoothingMode.None
            ' Each 1° slice starts half a degree before T so that it is centred on angle T. The
            ' fill is drawn without anti-aliasing.
            g.FillPie(PathGrBr, _
                      New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                      (T * PAL_UNIT - 0.5F), PAL_UNIT)

            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using palPen As New Pen(PAL(T))
                ' A 1-px arc in the entry's own colour is then drawn with anti-aliasing, which
                ' smooths the rim of that slice.
                g.DrawArc(palPen, _
                           New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                           (T * PAL_UNIT - 0.5F), PAL_UNIT)
            End Using
        Next T

        ' Mirrors the finished bitmap top to bottom onto itself, so the hues run counter-clockwise
        ' instead of clockwise.
        If CheckBoxReverser.Checked = True Then '鏡像反転
            DrawFlipImage(g, bmp, _
                  0.0F, 0.0F, _
                  False, True)
        End If

        Dim centerX As Single = rect.Width / 2
        Dim centerY As Single = rect.Height / 2

        ' The old image is disposed only after the new one is assigned, so the PictureBox never
        ' holds a disposed image. TrackBarRotate.Value is passed as degrees.
        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = RotateBitmap(bmp, TrackBarRotate.Value, centerX, centerY)
        If oldImage IsNot Nothing Then oldImage.Dispose()

        ' The rotated copy is a separate bitmap, so the source bmp can be disposed here together
        ' with the GDI objects.
        PathGrBr.Dispose()
        PathEx.Dispose()
        gpen.Dispose()
        gbsh.Dispose()
        g.Dispose()
        bmp.Dispose()
    End Sub
    ''' <summary>
    ''' Draws only the PAL gradient disc filling the whole fitted square, using the same steps as
    ''' DispPaletteBlock360 without the wedge ring or the inset, then mirrors, rotates and replaces
    ''' PictureBox1.Image.
    ''' </summary>
    Private Sub DispPalette360()
        Dim rect As RectangleF = New RectangleF(0, _
                                               0, _
                                               PictureBox1.Width, _
                                               PictureBox1.Height)
        rect.X += 2.0!
        rect.Y += 2.0!
        rect.Width -= CSng(2.0! + 2.0!)
        rect.Height -= CSng(2.0! + 2.0!)

        Dim bmp As New Bitmap(CInt(rect.Width), _
                              CInt(rect.Height))
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.FromKnownColor(KnownColor.Control))

        Dim gbsh As New SolidBrush(Color.FromKnownColor(KnownColor.Control))
        Dim gpen As New Pen(gbsh, 2)

        '区画を分ける色
        Dim PathEx As New System.Drawing.Drawing2D.GraphicsPath
        PathEx.AddEllipse(rect)
        g.FillRectangle(gbsh, rect)

        'カラーパレットブラシを作成
        Dim PathGrBr As System.Drawing.Drawing2D.PathGradientBrush = _
                         New System.Drawing.Drawing2D.PathGradientBrush(PathEx)

        Dim EdgW As Integer = 0
        Dim EdgX As Integer = 0
        Dim EdgY As Integer = 0

        If rect.Width < rect.Height Then
            EdgW = CInt(rect.Width)
            EdgX = 0
            EdgY = CInt((rect.Height - EdgW) / 2)
        Else
            EdgW = CInt(rect.Height)
            EdgX = CInt((rect.Width - EdgW) / 2)
            EdgY = 0
        End If
        Dim EdgO As Integer = EdgW - 1

        ' One degree per PAL entry; T×1 − 0.5 centres slice T on angle T.
        Dim PAL_UNIT As Single = CSng(1.0 / 1.0)
        Dim Colortemp As Color = Color.Black

        Dim T As Integer
        For T = 0 To PAL.Length - 1
            If PAL(T) = Nothing Then
                Continue For
            End If
            Dim rectX As New RectangleF(CSng(EdgX), CSng(EdgY), CSng(EdgO), CSng(EdgO))
            PathGrBr.Dispose()
            PathEx.Dispose()
            PathEx = New System.Drawing.Drawing2D.GraphicsPath
            PathEx.AddEllipse(rectX)

            Select Case CheckBoxWB.CheckState
                Case CheckState.Checked
                    Colortemp = Color.Black 'Brush White/Black Fixed
                Case CheckState.Indeterminate
                    Colortemp = PAL(T) 'Brush #Facing
                Case CheckState.Unchecked
                    Colortemp = Color.White 'Brush White/Black Fixed
            End Select

            Dim BLD As New System.Drawing.Drawing2D.ColorBlend
            ' プロパティ値を指定
            BLD.Colors = New Color() {PAL(T), Colortemp}
            BLD.Positions = New Single() {0.0F, 1.0F}

            'BRS
            PathGrBr = New System.Drawing.Drawing2D.PathGradientBrush(PathEx)
            PathGrBr.InterpolationColors = BLD
            ' The bitmap centre equals the square's centre because EdgX and EdgY centre the square
            ' inside rect's size.
            PathGrBr.CenterPoint = New PointF(rect.Width / 2, rect.Height / 2)

            'DRAWER
            g.SmoothingMode = Drawing2D.SmoothingMode.None
            g.FillPie(PathGrBr, _
                      New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                      (T * PAL_UNIT - 0.5F), PAL_UNIT)

            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using palPen As New Pen(PAL(T))
                g.DrawArc(palPen, _
                           New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                           (T * PAL_UNIT - 0.5F), PAL_UNIT)
            End Using
        Next T

        If CheckBoxReverser.Checked = True Then '鏡像反転
            DrawFlipImage(g, bmp, _
                  0.0F, 0.0F, _
                  False, True)
        End If

        Dim centerX As Single = rect.Width / 2
        Dim centerY As Single = rect.Height / 2

        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = RotateBitmap(bmp, TrackBarRotate.Value, centerX, centerY)
        If oldImage IsNot Nothing Then oldImage.Dispose()

        PathGrBr.Dispose()
        PathEx.Dispose()
        gpen.Dispose()
        gbsh.Dispose()
        g.Dispose()
        bmp.Dispose()
    End Sub
    ''' <summary>
    ''' Draws only the solid PCH wedges. When CheckBoxWB is Unchecked, it also blanks a central disc
    ''' so that only a ring of blocks remains.
    ''' </summary>
    Private Sub DispPaletteBlock()
        Dim PCL_UNIT As Single = CSng(360.0 / PCH.Length)

        Dim rect As RectangleF = New RectangleF(0, _
                                               0, _
                                               PictureBox1.Width, _
                                               PictureBox1.Height)
        rect.X += 2.0!
        rect.Y += 2.0!
        rect.Width -= CSng(2.0! + 2.0!)
        rect.Height -= CSng(2.0! + 2.0!)

        Dim bmp As New Bitmap(CInt(rect.Width), _
                              CInt(rect.Height))
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.FromKnownColor(KnownColor.Control))

        Dim gbsh As New SolidBrush(Color.FromKnownColor(KnownColor.Control))
        Dim gpen As New Pen(gbsh, 2)

        '区画を分ける色
        Dim PathEx As New System.Drawing.Drawing2D.GraphicsPath
        PathEx.AddEllipse(rect)
        g.FillRectangle(gbsh, rect)

        Dim CRtemp As Integer  '一時作業用

        Dim EdgW As Integer = 0
        Dim EdgX As Integer = 0
        Dim EdgY As Integer = 0

        If rect.Width < rect.Height Then
            EdgW = CInt(rect.Width)
            EdgX = 0
            EdgY = CInt((rect.Height - EdgW) / 2)
        Else
            EdgW = CInt(rect.Height)
            EdgX = CInt((rect.Width - EdgW) / 2)
            EdgY = 0
        End If
        Dim EdgO As Integer = EdgW - 1

        ' The blank centre is inset by 20% of the square; for EdgW=200, CRtemp=40 and the blanked
        ' disc is 119 px across at (EdgX+40, EdgY+40).
        CRtemp = CInt(EdgW * 0.2)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim i As Integer
        For i = 0 To PCH.Length - 1 '色間隔が等分でない場合
            Using pchBrush As New SolidBrush(PCH(i))
                g.FillPie(pchBrush, _
                          New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                          (i * PCL_UNIT - PCL_UNIT / 2), PCL_UNIT)
            End Using

            If CheckBoxBL.Checked = True Then '区画を分ける色
                g.DrawPie(gpen, _
                          New Rectangle(EdgX, EdgY, EdgO, EdgO), _
                          (i * PCL_UNIT - PCL_UNIT / 2), PCL_UNIT)
            End If
        Next

        ' Only the Unchecked state blanks the centre; Checked and Indeterminate leave the wedges
        ' running to the middle.
        If CheckBoxWB.CheckState = CheckState.Unchecked Then '中央の色
            Dim CRXtemp As Integer = EdgX + CRtemp
            Dim CRYtemp As Integer = EdgY + CRtemp
            Dim CRWtemp As Integer = EdgO - CRtemp * 2
            g.FillEllipse(gbsh, New Rectangle(CRXtemp, _
                                              CRYtemp, _
                                              CRWtemp, _
                                              CRWtemp)) 'Colorの空白の円をトレース
        End If

        If CheckBoxReverser.Checked = True Then '鏡像反転
            DrawFlipImage(g, bmp, _
                  0.0F, 0.0F, _
                  False, True)
        End If

        Dim centerX As Single = rect.Width / 2
        Dim centerY As Single = rect.Height / 2

        Dim oldImage As Image = PictureBox1.Image
        PictureBox1.Image = RotateBitmap(bmp, TrackBarRotate.Value, centerX, centerY)
        If oldImage IsNot Nothing Then oldImage.Dispose()

        PathEx.Dispose()
        gpen.Dispose()
        gbsh.Dispose()
        g.Dispose()
        bmp.Dispose()
    End Sub


    'Bitmapオブジェクトを回転する
    Public Function RotateBitmap(ByVal bmp As Bitmap, _
    ByVal angle As Single, ByVal x As Single, ByVal y As Single) As Bitmap

        '出力先のBitmapを作成
        Dim canvas As Bitmap = New Bitmap(bmp.Width, bmp.Height)
        ' Returns a new bitmap of the same size holding bmp turned by angle degrees about (x,y).
        ' Corners that rotate out of view are lost, and uncovered areas keep the control colour.
        Dim g As Graphics = Graphics.FromImage(canvas)

        g.Clear(Color.FromKnownColor(KnownColor.Control))

        '回転の中心となる座標に移動する
        g.TranslateTransform(-x, -y)
        ' Moving (x,y) to the origin, rotating, then moving back with Append order composes a
        ' rotation about (x,y) instead of about the bitmap's top-left corner.
        g.RotateTransform(angle, System.Drawing.Drawing2D.MatrixOrder.Append)
        g.TranslateTransform(x, y, _
            System.Drawing.Drawing2D.MatrixOrder.Append)
        '補間方法を指定する
        g.InterpolationMode = _
            System.Drawing.Drawing2D.InterpolationMode.HighQualityBilinear
        '画像を描画する
        g.DrawImageUnscaled(bmp, 0, 0)
        '後始末
        g.Dispose()

        ' The caller owns the returned canvas; the callers in this file hand it to PictureBox1 and
        ' dispose the old image.
        Return canvas
    End Function
    '鏡像反転
    Public Sub DrawFlipImage(ByVal gr As Graphics, ByVal bmp As Bitmap, _
      ByVal x As Single, ByVal y As Single, ByVal flipX As Boolean, ByVal flipY As Boolean)
        '描画位置を計算する
        Dim x1 As Single = x
        ' DrawImage with three points maps the image's upper-left, upper-right and lower-left
        ' corners; swapping these points mirrors the drawn image.
        Dim x2 As Single = x + bmp.Width
        Dim x3 As Single = x1
        Dim y1 As Single = y
        Dim y2 As Single = y1
        Dim y3 As Single = y + bmp.Height
        If flipX Then
            x1 = x + bmp.Width
            x2 = x
            x3 = x1
        End If
        ' With flipY on a 100×80 bitmap at (0,0), the points become (0,80), (100,80) and (0,0), so
        ' the top row lands at the bottom.
        If flipY Then
            y1 = y + bmp.Height
            y2 = y1
            y3 = y
        End If

        '画像を描画する
        Dim destinationPoints As Point() = New Point() { _
          New Point(CInt(x1), CInt(y1)), _
          New Point(CInt(x2), CInt(y2)), _
          New Point(CInt(x3), CInt(y3))}
        ' Drawn from a copy: bmp may be the image that gr draws on.
        Using copy As New Bitmap(bmp)
            gr.DrawImage(copy, destinationPoints)
        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Builds the 360-entry PAL by linear blending from each PCH colour to the next, and from the
    ''' last back to the first, so the ring closes without a jump. Every entry is opaque.
    ''' </summary>
    Private Sub PAL_Generator()
        Dim pR, pG, pB As Single
        pR = 0
        pG = 0
        pB = 0
        Dim pA As Integer = 255
        ' PAL is always re-created with indices 0 to 359, which discards any earlier contents.
        ReDim PAL(359)

        ' Steps per segment, rounded: 6 colours give 60; 7 give CInt(51.4)=51, which leaves
        ' entries 357 to 359 unset; 11 give CInt(32.7)=33, which would reach index 362.
        Dim COL60 As Integer = CInt(360 / PCH.Length)

        For i As Integer = 0 To PCH.Length - 1
            Dim CL1, CL2 As Color

            CL1 = PCH(i)
            ' The last segment blends back to PCH(0) to close the wheel.
            If i = PCH.Length - 1 Then
                CL2 = PCH(0)
            Else
                CL2 = PCH(i + 1)
            End If

            For j As Integer = 0 To COL60 - 1
                ' Colour channels are Byte, so the larger value is always subtracted from the
                ' smaller inside the parentheses to keep the Byte difference non-negative.
                ' Example: R from 255 to 0 with COL60=60 and j=30 gives 255 − 255×30/60 = 127.5,
                ' which CInt rounds to 128.
                If CL1.R < CL2.R Then
                    pR = CSng(CL1.R + (CL2.R - CL1.R) * j / COL60)
                Else
                    pR = CSng(CL1.R - (CL1.R - CL2.R) * j / COL60)
                End If
                If CL1.G < CL2.G Then
                    pG = CSng(CL1.G + (CL2.G - CL1.G) * j / COL60)
                Else
                    pG = CSng(CL1.G - (CL1.G - CL2.G) * j / COL60)
                End If
                If CL1.B < CL2.B Then
                    pB = CSng(CL1.B + (CL2.B - CL1.B) * j / COL60)
                Else
                    pB = CSng(CL1.B - (CL1.B - CL2.B) * j / COL60)
                End If
                ' Clamps each channel to 0 to 255 before Color.FromArgb, which rejects values
                ' outside that range.
                If pR > 255 Then pR = 255
                If pR < 0 Then pR = 0
                If pG > 255 Then pG = 255
                If pG < 0 Then pG = 0
                If pB > 255 Then pB = 255
                If pB < 0 Then pB = 0
                ' Skips indices past 359 when rounding COL60 up makes the segments overrun the
                ' array.
                If (j + (i * COL60)) < 360 Then
                    PAL(j + (i * COL60)) = Color.FromArgb(pA, CInt(pR), CInt(pG), CInt(pB))
                End If
            Next
        Next
    End Sub

#Region "Numeric-Value 変化を RGB に転写 [[NumericUpDown_RGB]]/ ColorTrackSyncBtn"


    'ColorTrackSyncBtn-2
    'Colors Binder-Track-Num 機能
    ''' <summary>
    ''' NumericUpDown_RGB_ValueChanged Box for Color Picking 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NumericUpDown_RGB_ValueChanged(sender As Object, e As EventArgs) _
    Handles NumericUpDown_R.ValueChanged, NumericUpDown_G.ValueChanged,
    NumericUpDown_B.ValueChanged
        ' Ignores changes raised while the form is still being set up.
        If Not initialized Then
            Return
        End If
        ' Copies the boxes into the trackbars only while NumericRGB_Operation is set;
        ' ColorGimmick_Reset clears it while it writes the trackbars itself.
        If NumericRGB_Operation = True Then ''イベント加工　TrackBar/Numeric計測値入れ替え
            TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
            TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
            TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
        End If

        'ラベルの色を変更する
        Dim r, g, b As Integer
        Dim ColorResearch As Color
        r = Convert.ToInt32(NumericUpDown_R.Value)
        g = Convert.ToInt32(NumericUpDown_G.Value)
        b = Convert.ToInt32(NumericUpDown_B.Value)
        ' The three-argument FromArgb makes the colour opaque and needs each box value to be
        ' between 0 and 255.
        ColorResearch = Color.FromArgb(r, g, b)
        Label1ColorChange(ColorResearch)
        Label1TextEdit(ColorResearch)
        ' While Picking or RGB_Control is set, the reference labels and previews are left alone.
        ' Otherwise the colour is stored in LabelKIJUNcolor1 for the text colour or
        ' LabelKIJUNcolor2 for the background, and the previews are repainted.
        If Not Picking And Not RGB_Control Then
            If RadioButton_ForeColor.Checked = True Then
                LabelKIJUNcolor1.BackColor = ColorResearch
            Else
                LabelKIJUNcolor2.BackColor = ColorResearch
            End If
            PictureBox2_Paint(ColorResearch)
            PictureBox3_Paint(ColorResearch)
            PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)
        End If

        ' The tooltip text is rebuilt after each change so that it shows the current values.
        ToolTip1.SetToolTip(Me.NumericUpDown_R, RGB_ToolTipText()) ''ToolTip for TrackBar
        ToolTip1.SetToolTip(Me.NumericUpDown_G, RGB_ToolTipText()) ''ToolTip for TrackBar
        ToolTip1.SetToolTip(Me.NumericUpDown_B, RGB_ToolTipText()) ''ToolTip for TrackBar
    End Sub
    'NumericUpDown のラベルの色を変更する
    ''' <summary>
    ''' NumericUpDown_RGB_ValueChanged Box Side 
    ''' </summary>
    ''' <param name="c"></param>
    ''' <remarks></remarks>
    Public Sub Label1ColorChange(ByVal c As Color)
        ' Select Case True runs the first branch whose radio button is checked; if neither is
        ' checked, no property changes, but formTOOLcolorChange still runs.
        If Not initialized Then
            Return
        End If
        '決定したい色
        Dim FDN As Boolean = True 'ForeColor/BackColor RadioButtonDeterminer
        Select Case FDN
            Case RadioButton_BackColor.Checked
                TableLayoutPanel_Label1.BackColor = c
                Exit Select
            Case RadioButton_ForeColor.Checked
                Label1.ForeColor = c
                Exit Select
        End Select
        ' Mirrors the change into FormTOOL when that window is active.
        formTOOLcolorChange() ''FormTOOL Color Change to This Selected Color
    End Sub
    'FormTOOL Color Change to This Selected Color
    Private Sub formTOOLcolorChange()
        Dim ColorOri As Color = Color.Black '最終的にはColor取得変数として活用
        Dim ColorINN As Color '内部色
        Dim colorINV As Color
        Dim ColorINNalpha As Integer '内部色のアルファ値

        Dim FDN As Boolean = True 'ForeColor/BackColor RadioButtonDeterminer
        Select Case FDN
            Case RadioButton_BackColor.Checked
                ColorOri = TableLayoutPanel_Label1.BackColor
                Exit Select
            Case RadioButton_ForeColor.Checked
                ColorOri = Label1.ForeColor
                Exit Select
        End Select

        ' Acts only when formTOOLsw is set and FormTOOL's cbxINN box is ticked. It shows the
        ' colour as HTML text on a background with FormTOOL's alpha, and uses the inverted colour
        ' for the text.
        If formTOOLsw = True Then
            If FormTOOL.cbxINN.Checked = True Then ''FormTOOL用内部色操作
                ColorINNalpha = 255
                ColorINNalpha = FormTOOL.TrackBar_ColorA.Value '255
                ColorINN = Color.FromArgb(ColorINNalpha, ColorOri.R, ColorOri.G, ColorOri.B)

                colorINV = ColorReverser(ColorOri) ''''内部反転色
                FormTOOL.Label1.Text = ColorTranslator.ToHtml(ColorOri)
                FormTOOL.Label1.BackColor = ColorINN
                FormTOOL.Label1.ForeColor = colorINV
                FormTOOL.Refresh()
            End If
        End If
    End Sub
    'Colors Binder-Num-Track 機能
    ''' <summary>
    ''' NumericUpDown_RGB_KeyDown Box Side
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NumericUpDown_RGB_KeyDown(sender As Object, e As KeyEventArgs) _
    Handles NumericUpDown_R.KeyDown, NumericUpDown_G.KeyDown, NumericUpDown_B.KeyDown
    End Sub
    ''' <summary>
    ''' NumericUpDown_RGB_KeyUp Box Side
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub NumericUpDown_RGB_KeyUp(sender As Object, e As KeyEventArgs) _
    Handles NumericUpDown_R.KeyUp, NumericUpDown_G.KeyUp, NumericUpDown_B.KeyUp
        ' Enter or Tab repeats the ValueChanged refresh for a typed value, without the trackbar
        ' copy and without the initialized check.
        If (e.KeyCode = Keys.Return) OrElse (e.KeyCode = Keys.Enter) OrElse (e.KeyCode = Keys.Tab) Then

            'ラベルの色を変更する
            Dim r, g, b As Integer
            Dim ColorResearch As Color
            r = Convert.ToInt32(NumericUpDown_R.Value)
            g = Convert.ToInt32(NumericUpDown_G.Value)
            b = Convert.ToInt32(NumericUpDown_B.Value)
            ColorResearch = Color.FromArgb(r, g, b)
            Label1ColorChange(ColorResearch)
            Label1TextEdit(ColorResearch)
            If Not Picking And Not RGB_Control Then
                If RadioButton_ForeColor.Checked = True Then
                    LabelKIJUNcolor1.BackColor = ColorResearch
                Else
                    LabelKIJUNcolor2.BackColor = ColorResearch
                End If
                PictureBox2_Paint(ColorResearch)
                PictureBox3_Paint(ColorResearch)
                PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)
            End If

            ToolTip1.SetToolTip(Me.NumericUpDown_R, RGB_ToolTipText()) ''ToolTip for TrackBar
            ToolTip1.SetToolTip(Me.NumericUpDown_G, RGB_ToolTipText()) ''ToolTip for TrackBar
            ToolTip1.SetToolTip(Me.NumericUpDown_B, RGB_ToolTipText()) ''ToolTip for TrackBar
        End If
    End Sub

    'マウスホイール（マウスホイール操作による数値増減）
    Private Sub NumericUpDown_R_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_R.MouseWheel
        ' After a wheel step, the box's value is copied straight into the matching trackbar;
        ' TrackBar.Value throws if the value is outside the trackbar's range.
        NumericUpDown_R.Refresh()
        TrackBar_ColorR.Value = Convert.ToInt32(NumericUpDown_R.Value)
    End Sub
    Private Sub NumericUpDown_G_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_G.MouseWheel
        NumericUpDown_G.Refresh()
        TrackBar_ColorG.Value = Convert.ToInt32(NumericUpDown_G.Value)
    End Sub
    Private Sub NumericUpDown_B_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDown_B.MouseWheel
        NumericUpDown_B.Refresh()
        TrackBar_ColorB.Value = Convert.ToInt32(NumericUpDown_B.Value)
    End Sub
#End Region

#Region "Button colorChanger"

    Private Sub RadioButton_Colors_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton_ForeColor.CheckedChanged, RadioButton_BackColor.CheckedChanged
        Dim rbt As RadioButton = CType(sender, RadioButton)
        ' Switching radios raises CheckedChanged on both buttons; the Checked test lets only the
        ' newly checked one do the work.
        If rbt.Checked Then
            'Color Change For Radiobutton
            RadioButton_BackColor.ForeColor = rbtFcrOf
            RadioButton_ForeColor.ForeColor = rbtFcrOf
            RadioButton_BackColor.BackColor = rbtBcrOf
            RadioButton_ForeColor.BackColor = rbtBcrOf
            Dim ROX As Boolean = True
            Select Case ROX
                Case RadioButton_BackColor.Checked
                    RadioButton_BackColor.ForeColor = rbtFcrOn
                    RadioButton_BackColor.BackColor = rbtBcrOn
                    Exit Select
                Case RadioButton_ForeColor.Checked
                    RadioButton_ForeColor.ForeColor = rbtFcrOn
                    RadioButton_ForeColor.BackColor = rbtBcrOn
                    Exit Select
            End Select

            ' With True, the controls reload from the reference labels instead of from the sample
            ' label.
            ColorGimmick_Reset(True)
        End If
    End Sub

    Private Sub Button_ColorReverse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_ColorReverse.Click
        ColorPickerEnabler()
        Dim ColorRES As Color
        Dim ROX As Boolean = True
        ' Select Case True reads the colour of whichever target, text or background, is chosen.
        Select Case ROX
            Case RadioButton_ForeColor.Checked
                ColorRES = Label1.ForeColor
                Exit Select
            Case RadioButton_BackColor.Checked
                ColorRES = TableLayoutPanel_Label1.BackColor
                Exit Select
        End Select

        ' Writes the inverted colour back to the same target, then re-syncs the controls from the
        ' label with ColorGimmick_Reset(False).
        ColorRES = ColorReverser(ColorRES)

        Select Case ROX
            Case RadioButton_ForeColor.Checked
                Label1.ForeColor = ColorRES
                Exit Select
            Case RadioButton_BackColor.Checked
                TableLayoutPanel_Label1.BackColor = ColorRES
                Exit Select
        End Select

        ColorGimmick_Reset(False)
    End Sub
    ''' <summary>
    ''' Inverts each channel and returns an opaque colour, so any alpha is dropped. Example:
    ''' (10,200,255) becomes (245,55,0).
    ''' </summary>
    Public Function ColorReverser(ByVal c As Color) As Color
        Dim rgb(2) As Integer
        rgb(0) = c.R
        rgb(1) = c.G
        rgb(2) = c.B
        For i As Integer = 0 To 2
            rgb(i) = 255 - rgb(i)
        Next
        c = Color.FromArgb(rgb(0), rgb(1), rgb(2))
        Return c
    End Function

    Private Sub Button_ColorComplementary_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_ColorComplementary.Click
        ColorPickerEnabler()
        Dim ColorRES As Color
        Dim ROX As Boolean = True ''Color complement code (7)
        Select Case ROX
            Case RadioButton_ForeColor.Checked
                'hsv value
                'hsv complement
                'rgb value as color complement code
                ColorRES = Label1.ForeColor
                ' 今回の目標は、Hue値をずらして(180°), RGB値として取り出すだけ
                Exit Select
            Case RadioButton_BackColor.Checked
                'hsv value
                'hsv complement
                ColorRES = TableLayoutPanel_Label1.BackColor
                Exit Select
        End Select

        ColorRES = ColorComplement(ColorRES)

        Select Case ROX
            Case RadioButton_ForeColor.Checked
                Label1.ForeColor = ColorRES
                Exit Select
            Case RadioButton_BackColor.Checked
                TableLayoutPanel_Label1.BackColor = ColorRES
                Exit Select
        End Select

        ColorGimmick_Reset(False) 'Color complement code  (8) 'Color complement code 9'完'

    End Sub
    Public Function ColorComplement(ByVal c As Color) As Color
        Dim hsv As New HsvColor(0.0F, 0.0F, 0.0F)
        hsv = HsvColor.FromRgb(c)
        ' Turns the hue 180° and keeps it in [0,360). Example: 30 becomes 210, 200 becomes 20, and
        ' exactly 180 becomes 360, which the next check maps to 0.
        If hsv.H > 180.0F Then
            hsv.H = hsv.H - 180.0F
        Else
            hsv.H = hsv.H + 180.0F
        End If
        If hsv.H = 360.0F Then
            hsv.H = 0.0F
        End If
        ' Only the hue changes; saturation and value pass back through HsvColor unchanged.
        c = HsvColor.ToRgb(hsv)
        Return c
    End Function

    ''' <summary>
    ''' Swaps the text colour and background colour, then re-syncs every control from the label.
    ''' </summary>
    Private Sub Button_ReverseColors2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_ReverseColors2.Click
        ColorPickerEnabler()
        Dim colorTemp As Color
        colorTemp = Label1.ForeColor
        Label1.ForeColor = TableLayoutPanel_Label1.BackColor
        TableLayoutPanel_Label1.BackColor = colorTemp
        ColorGimmick_Reset(False)
    End Sub

    ''' <summary>
    ''' Loads a core colour into the trackbars, the label text and the previews. With sw False the
    ''' colours come from the sample label; with True they come from the reference labels.
    ''' </summary>
    Public Sub ColorGimmick_Reset(ByVal sw As Boolean)
        If Not initialized Then
            Return
        End If
        ' Clearing NumericRGB_Operation stops NumericUpDown_RGB_ValueChanged from copying values
        ' back into the trackbars while this method sets them; it is set again at the end.
        NumericRGB_Operation = False
        Button_ColorTrackSync.Tag = Nothing 'キラキラ光る同期ボタン //Backcolor of CoreColor
        ColorTrackSyncModeChange()
        Dim ColorCore As Color
        Dim ColorReverse_Track As Color
        ' The core is the chosen target (text or background), and ColorReverse_Track is the other
        ' one.
        If sw = False Then
            Dim ROX As Boolean = True 'Color complement code (11) 
            Select Case ROX
                Case RadioButton_ForeColor.Checked
                    ColorCore = Label1.ForeColor
                    ColorReverse_Track = TableLayoutPanel_Label1.BackColor
                    Exit Select
                Case RadioButton_BackColor.Checked
                    ColorCore = TableLayoutPanel_Label1.BackColor
                    ColorReverse_Track = Label1.ForeColor
                    Exit Select
            End Select
        Else
            Dim ROX As Boolean = True 'Color complement code (14) 
            Select Case ROX
                Case RadioButton_ForeColor.Checked
                    ColorCore = LabelKIJUNcolor1.BackColor
                    ColorReverse_Track = LabelKIJUNcolor2.BackColor
                    Exit Select
                Case RadioButton_BackColor.Checked
                    ColorCore = LabelKIJUNcolor2.BackColor
                    ColorReverse_Track = LabelKIJUNcolor1.BackColor
                    Exit Select
            End Select
        End If

        ' While RGB_Control is set, NumericUpDown_RGB_ValueChanged skips its reference-label and
        ' preview updates, so this method controls them below.
        RGB_Control = True 'typical Code for Color RGB transfer(2)
        TrackBar_ColorR.Value = CInt(ColorCore.R)
        TrackBar_ColorG.Value = CInt(ColorCore.G)
        TrackBar_ColorB.Value = CInt(ColorCore.B)
        RGB_Control = False 'typical Code for Color RGB transfer(2)

        Label1TextEdit(ColorCore) 'レーベルの色 //nameColor Change切替　完

        ' Only when the colours came from the sample label are they written back to the reference
        ' labels; with sw True the reference labels are already the source.
        If sw = False Then
            If RadioButton_ForeColor.Checked = True Then
                LabelKIJUNcolor1.BackColor = ColorCore 'Backcolor of CoreColor 
                LabelKIJUNcolor2.BackColor = ColorReverse_Track 'BackColor of ReverseColor
            Else
                LabelKIJUNcolor2.BackColor = ColorCore 'Backcolor of CoreColor 
                LabelKIJUNcolor1.BackColor = ColorReverse_Track 'BackColor of ReverseColor
            End If
        End If
        PictureBox2_Paint(ColorCore) 'Backcolor of CoreColor
        PictureBox3_Paint(ColorCore) 'Backcolor of CoreColor
        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor) 'Backcolor of CoreColor
        ' Restoring the flag last means the preview updates above run before the numeric boxes
        ' drive the trackbars again.
        NumericRGB_Operation = True
    End Sub


#End Region

    ''' <summary>
    ''' Rebuilds the tooltip whenever the pointer enters one of the three colour trackbars, so it
    ''' shows the current values.
    ''' </summary>
    Private Sub TrackBar_ColorS_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar_ColorR.MouseEnter, TrackBar_ColorB.MouseEnter, TrackBar_ColorG.MouseEnter
        Dim T As TrackBar = CType(sender, TrackBar)
        ToolTip1.SetToolTip(T, RGB_ToolTipText()) ''ToolTip for TrackBar
    End Sub


End Class
