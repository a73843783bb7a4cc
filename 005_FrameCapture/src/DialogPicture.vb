Imports System.Drawing.Imaging

''' <summary>
''' 確認画面：撮影した画像（Form1 の画像テーブル）を表示・保存し、画質調整の複製を作る
''' </summary>
Public Class DialogPicture

    '表示中の画像テーブル位置
    Public ITP As Integer
    'Form1 側から拡張子を変更中
    Public CBXKchgbyF1 As Boolean
    '枠色の切替（グレー５色／RGB系７色）
    Private ReadOnly GrayColors() As Color = {Color.White, Color.Silver, Color.Gray, Color.DimGray, Color.Black}
    Private ReadOnly RgbColors() As Color = {Color.Red, Color.Yellow, Color.Lime, Color.Cyan, Color.Blue, Color.Magenta, Color.White}
    Private ColorIndex As Integer

    Private Sub DialogPicture_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ToolTip1.Active = Form1.optDiagPicHINT
        '保存形式は本体画面と同じもの
        Dim rbs() As RadioButton = {Form1.RB_bmp1, Form1.RB_gif1, Form1.RB_jpg1, Form1.RB_png1, Form1.RB_tif1}
        CBXKchgbyF1 = True
        For i As Integer = 0 To rbs.Length - 1
            If rbs(i).Checked Then ComboBoxKAKUCHO.SelectedIndex = i
        Next
        CBXKchgbyF1 = False
        ComboBoxAdjust.SelectedIndex = 0
        If Form1.settei IsNot Nothing AndAlso Form1.settei(21) <> "" Then CheckBoxColorChange.CheckState = Form1.settei(21)
        If Form1.settei IsNot Nothing AndAlso Form1.settei(22) <> "" Then CheckBoxThreeMinutes.Checked = Form1.settei(22)
        CheckBoxAutoReSize.Checked = CBool(Form1.optAutoReSize)
        Timer1.Start()
    End Sub

    Private Sub DialogPicture_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        '閉じても画像は保持し、非表示にする（本体画面の［確認］で再表示）
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Form1.DiagPicLocation = Me.Location
            Form1.DiagPicIsDisplayed = False
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' ITP 番目の画像と、位置・ファイル名を表示する
    ''' </summary>
    Public Sub DispITP()
        If ITP > Form1.ITL Then ITP = Form1.ITL
        If ITP < 0 Then ITP = 0
        PictureBox1.Image = Form1.ImageTbl(ITP)
        LabelITP.Text = (ITP + 1).ToString & " / " & (Form1.ITL + 1).ToString
        TextBoxFileName.Text = Form1.TextBoxFileName1.Text + Form1.TextBoxNumbering1.Text
        Form1.DiagPicTimerCountDown = Form1.optDiagPicTimer
        If CheckBoxAutoReSize.Checked AndAlso PictureBox1.Image IsNot Nothing Then
            Dim sz As Size = Form1.ImgSzTbl(ITP)
            Me.ClientSize = New Size(Math.Max(sz.Width + 8, FlowLayoutPanel1.PreferredSize.Width), sz.Height + 8 + FlowLayoutPanel1.Height)
        End If
    End Sub

    ''' <summary>
    ''' 前後の画像へのボタンの有効・無効
    ''' </summary>
    Public Sub BackForeCheck()
        ButtonBack.Enabled = ITP > 0
        ButtonFore.Enabled = ITP < Form1.ITL
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonBack.Click
        ITP -= 1
        DispITP()
        BackForeCheck()
    End Sub

    Private Sub ButtonFore_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFore.Click
        ITP += 1
        DispITP()
        BackForeCheck()
    End Sub

    Private Sub ComboBoxKAKUCHO_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxKAKUCHO.SelectedIndexChanged
        If CBXKchgbyF1 Then Exit Sub
        Dim rbs() As RadioButton = {Form1.RB_bmp1, Form1.RB_gif1, Form1.RB_jpg1, Form1.RB_png1, Form1.RB_tif1}
        rbs(ComboBoxKAKUCHO.SelectedIndex).Checked = True
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonSave.Click
        Form1.BitMapAutoSave()
        TextBoxFileName.Text = Form1.TextBoxFileName1.Text + Form1.TextBoxNumbering1.Text
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCopy.Click
        Clipboard.SetImage(PictureBox1.Image)
    End Sub

    Private Sub ButtonDuplex_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDuplex.Click
        Form1.DuplexOne_proc(ITP)
        ITP = Math.Min(ITP + 1, Form1.ITMAX)
        DispITP()
        BackForeCheck()
    End Sub

    Private Sub ButtonDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDelete.Click
        If Form1.ITL = 0 Then
            ButtonClearAll_Click(sender, e)
            Return
        End If
        Form1.DeleteOne_proc(ITP)
        DispITP()
        BackForeCheck()
    End Sub

    Private Sub ButtonClearAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClearAll.Click
        Form1.ClearAll_proc()
        ITP = 0
        PictureBox1.Image = Nothing
        Form1.DiagPicIsDisplayed = False
        Me.Hide()
    End Sub

    '選んだ画質調整をオプションの調整値で表示中の画像に施し、その複製を次の位置に加える
    Private Sub ComboBoxAdjust_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxAdjust.SelectionChangeCommitted
        Dim img As Image = Form1.ImageTbl(ITP)
        If img Is Nothing Then Exit Sub
        If Form1.optGammaMINUS Then img = CreateGammaMINUSedImage(img)
        Select Case ComboBoxAdjust.SelectedIndex
            Case 1 : img = AdjustBrightness(img, Convert.ToInt32(Form1.optBrightness))
            Case 2 : img = AdjustContrast(img, Convert.ToSingle(Form1.optContrast))
            Case 3 : img = ChangeSaturation(img, Form1.xR, Form1.xG, Form1.xB, Form1.optSATURATION)
            Case 4 : img = CreateSepiatoneImage(img)
            Case 5 : img = CreateNegativeImage(img)
            Case 6 : img = CreateColorCorrectedImage(img, Form1.optScaleR, Form1.optScaleG, Form1.optScaleB)
            Case 7
                img = New Bitmap(img)
                AdjustColorImage(img, Form1.optPlusR, Form1.optPlusG, Form1.optPlusB)
            Case 8
                img = New Bitmap(img)
                CorrectDivideColorImage(img, Form1.optJOSUU, Form1.optJoWAY)
            Case 9 : img = CreateGrayscaleImage(img, Form1.xR, Form1.xG, Form1.xB)
            Case 10
                Dim bmp As New Bitmap(img)
                Select Case Form1.optRBbw
                    Case 0 : img = Create1bppImage(bmp, Form1.optSIKII)
                    Case 1 : img = Create1bppImageWithRandomDithering(bmp)
                    Case 2 : img = Create1bppImageWithOrderedDithering(bmp)
                    Case 3 : img = Create1bppImageWithErrorDiffusion(bmp, Form1.optSIKII)
                    Case Else
                        SimplifiedColorImage(bmp, New String() {"HSV", "HSL", "R", "G", "B", "Average"}(Form1.optRBbw - 4))
                        img = bmp
                End Select
        End Select
        If Form1.optGammaPLUS Then img = CreateGammaAdjustedImage(img)
        Form1.DuplexSimul_proc(ITP, img, img.Size)
        ITP = Math.Min(ITP + 1, Form1.ITL)
        DispITP()
        BackForeCheck()
    End Sub

    '１秒ごと：枠色の切替と自動消去
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ColorIndex += 1
        Select Case CheckBoxColorChange.CheckState
            Case CheckState.Checked : PanelFrame.BackColor = GrayColors(ColorIndex Mod GrayColors.Length)
            Case CheckState.Indeterminate : PanelFrame.BackColor = RgbColors(ColorIndex Mod RgbColors.Length)
            Case Else : PanelFrame.BackColor = SystemColors.ControlDark
        End Select
        If CheckBoxThreeMinutes.Checked And Visible Then
            Form1.DiagPicTimerCountDown -= 1
            If Form1.DiagPicTimerCountDown <= 0 Then Me.Close()
        End If
    End Sub

#Region "画質調整"

    '色変換の行列（ColorMatrix と同じ並び：行 R,G,B,A,平行移動）を掛けた新しい画像を返す
    Private Shared Function DrawWithMatrix(ByVal img As Image, ByVal m As Single()()) As Image
        Dim bmp As New Bitmap(img)
        EachPixel(bmp, Sub(p, i, x, y)
                           Dim r As Double = p(i + 2) / 255.0, g As Double = p(i + 1) / 255.0, b As Double = p(i) / 255.0
                           For c As Integer = 0 To 2
                               p(i + 2 - c) = Clip(255 * (r * m(0)(c) + g * m(1)(c) + b * m(2)(c) + m(4)(c)))
                           Next
                       End Sub)
        Return bmp
    End Function

    '各ピクセルの B,G,R,A を書き換える（32bppARGB）
    Private Shared Sub EachPixel(ByVal bmp As Bitmap, ByVal fn As Action(Of Byte(), Integer, Integer, Integer))
        Dim rect As New Rectangle(0, 0, bmp.Width, bmp.Height)
        Dim bd As BitmapData = bmp.LockBits(rect, ImageLockMode.ReadWrite, PixelFormat.Format32bppArgb)
        Dim buf(bd.Stride * bmp.Height - 1) As Byte
        Runtime.InteropServices.Marshal.Copy(bd.Scan0, buf, 0, buf.Length)
        For y As Integer = 0 To bmp.Height - 1
            For x As Integer = 0 To bmp.Width - 1
                fn(buf, y * bd.Stride + x * 4, x, y)
            Next
        Next
        Runtime.InteropServices.Marshal.Copy(buf, 0, bd.Scan0, buf.Length)
        bmp.UnlockBits(bd)
    End Sub

    Private Shared Function Clip(ByVal v As Double) As Byte
        Return CByte(Math.Max(0, Math.Min(255, Math.Round(v))))
    End Function

    '明るさ（-100～100）
    Public Shared Function AdjustBrightness(ByVal img As Image, ByVal brightness As Integer) As Image
        Dim b As Single = brightness / 100.0F
        Return DrawWithMatrix(img, New Single()() {
            New Single() {1, 0, 0, 0, 0}, New Single() {0, 1, 0, 0, 0}, New Single() {0, 0, 1, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {b, b, b, 0, 1}})
    End Function

    'コントラスト（-100～100）：中間の灰色を中心に拡げる・縮める
    Public Shared Function AdjustContrast(ByVal img As Image, ByVal contrast As Single) As Image
        Dim c As Single = 1 + contrast / 100.0F
        Dim t As Single = 0.5F * (1 - c)
        Return DrawWithMatrix(img, New Single()() {
            New Single() {c, 0, 0, 0, 0}, New Single() {0, c, 0, 0, 0}, New Single() {0, 0, c, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {t, t, t, 0, 1}})
    End Function

    '彩度（-100～100）：係数 rw,gw,bw の明るさとの混合
    Public Shared Function ChangeSaturation(ByVal img As Image, ByVal rw As Single, ByVal gw As Single, ByVal bw As Single, ByVal saturation As Single) As Image
        Dim s As Single = 1 + saturation / 100.0F
        Dim r As Single = (1 - s) * rw, g As Single = (1 - s) * gw, b As Single = (1 - s) * bw
        Return DrawWithMatrix(img, New Single()() {
            New Single() {r + s, r, r, 0, 0}, New Single() {g, g + s, g, 0, 0}, New Single() {b, b, b + s, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {0, 0, 0, 0, 1}})
    End Function

    Public Shared Function CreateSepiatoneImage(ByVal img As Image) As Image
        Return DrawWithMatrix(img, New Single()() {
            New Single() {0.393F, 0.349F, 0.272F, 0, 0}, New Single() {0.769F, 0.686F, 0.534F, 0, 0}, New Single() {0.189F, 0.168F, 0.131F, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {0, 0, 0, 0, 1}})
    End Function

    Public Shared Function CreateNegativeImage(ByVal img As Image) As Image
        Return DrawWithMatrix(img, New Single()() {
            New Single() {-1, 0, 0, 0, 0}, New Single() {0, -1, 0, 0, 0}, New Single() {0, 0, -1, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {1, 1, 1, 0, 1}})
    End Function

    'RGB補正：R,G,B それぞれに倍率を掛ける
    Public Shared Function CreateColorCorrectedImage(ByVal img As Image, ByVal scaleR As Single, ByVal scaleG As Single, ByVal scaleB As Single) As Image
        Return DrawWithMatrix(img, New Single()() {
            New Single() {scaleR, 0, 0, 0, 0}, New Single() {0, scaleG, 0, 0, 0}, New Single() {0, 0, scaleB, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {0, 0, 0, 0, 1}})
    End Function

    '白黒/係数：R,G,B に係数を掛けた和を灰色の明るさにする
    Public Shared Function CreateGrayscaleImage(ByVal img As Image, ByVal rw As Single, ByVal gw As Single, ByVal bw As Single) As Image
        Return DrawWithMatrix(img, New Single()() {
            New Single() {rw, rw, rw, 0, 0}, New Single() {gw, gw, gw, 0, 0}, New Single() {bw, bw, bw, 0, 0},
            New Single() {0, 0, 0, 1, 0}, New Single() {0, 0, 0, 0, 1}})
    End Function

    'RGB調整：R,G,B それぞれに値を加える（画像そのものを書き換え）
    Public Shared Sub AdjustColorImage(ByVal bmp As Bitmap, ByVal plusR As Integer, ByVal plusG As Integer, ByVal plusB As Integer)
        EachPixel(bmp, Sub(p, i, x, y)
                           p(i) = Clip(p(i) + plusB)
                           p(i + 1) = Clip(p(i + 1) + plusG)
                           p(i + 2) = Clip(p(i + 2) + plusR)
                       End Sub)
    End Sub

    'RGB減色：各値を「除数」段階にまとめる（way 1:暗いほう 2:中間判定 3:明るいほう）
    Public Shared Sub CorrectDivideColorImage(ByVal bmp As Bitmap, ByVal josuu As Integer, ByVal way As Integer)
        Dim steps As Integer = Math.Max(josuu, 2) - 1
        Dim level = Function(v As Byte) As Byte
                        Dim pos As Double = v * steps / 255.0
                        Dim k As Double = Math.Floor(pos)
                        If way = 3 Then k = Math.Ceiling(pos)
                        If way = 2 AndAlso pos - k >= 0.5 Then k += 1
                        Return Clip(k * 255.0 / steps)
                    End Function
        EachPixel(bmp, Sub(p, i, x, y)
                           p(i) = level(p(i))
                           p(i + 1) = level(p(i + 1))
                           p(i + 2) = level(p(i + 2))
                       End Sub)
    End Sub

    'ガンマ補正（optGammaValue の逆数乗：明るく）
    Public Shared Function CreateGammaAdjustedImage(ByVal img As Image) As Image
        Return GammaImage(img, 1 / Form1.optGammaValue)
    End Function

    'ガンマ解除（optGammaValue 乗：暗く）
    Public Shared Function CreateGammaMINUSedImage(ByVal img As Image) As Image
        Return GammaImage(img, Form1.optGammaValue)
    End Function

    Private Shared Function GammaImage(ByVal img As Image, ByVal gamma As Double) As Image
        Dim bmp As New Bitmap(img)
        EachPixel(bmp, Sub(p, i, x, y)
                           For c As Integer = 0 To 2
                               p(i + c) = Clip(255 * Math.Pow(p(i + c) / 255.0, gamma))
                           Next
                       End Sub)
        Return bmp
    End Function

    '白黒２値（1bpp）の画像を明るさ 0～1 の判定から作る
    Private Shared Function Make1bpp(ByVal bmp As Bitmap, ByVal isWhite As Func(Of Double, Integer, Integer, Boolean)) As Bitmap
        Dim src As New Bitmap(bmp)
        Dim lum(bmp.Width * bmp.Height - 1) As Double
        EachPixel(src, Sub(p, i, x, y) lum(y * bmp.Width + x) = (0.299 * p(i + 2) + 0.587 * p(i + 1) + 0.114 * p(i)) / 255.0)
        Dim dst As New Bitmap(bmp.Width, bmp.Height, PixelFormat.Format1bppIndexed)
        Dim bd As BitmapData = dst.LockBits(New Rectangle(0, 0, dst.Width, dst.Height), ImageLockMode.WriteOnly, PixelFormat.Format1bppIndexed)
        Dim buf(bd.Stride * dst.Height - 1) As Byte
        For y As Integer = 0 To dst.Height - 1
            For x As Integer = 0 To dst.Width - 1
                If isWhite(lum(y * dst.Width + x), x, y) Then buf(y * bd.Stride + (x >> 3)) = buf(y * bd.Stride + (x >> 3)) Or CByte(&H80 >> (x And 7))
            Next
        Next
        Runtime.InteropServices.Marshal.Copy(buf, 0, bd.Scan0, buf.Length)
        dst.UnlockBits(bd)
        Return dst
    End Function

    'しきい値
    Public Shared Function Create1bppImage(ByVal bmp As Bitmap, ByVal threshold As Single) As Bitmap
        Return Make1bpp(bmp, Function(v, x, y) v >= threshold)
    End Function

    '砂絵（しきい値を乱数にする）
    Public Shared Function Create1bppImageWithRandomDithering(ByVal bmp As Bitmap) As Bitmap
        Dim rnd As New Random()
        Return Make1bpp(bmp, Function(v, x, y) v > rnd.NextDouble())
    End Function

    '網版（4x4 の組織的ディザ）
    Public Shared Function Create1bppImageWithOrderedDithering(ByVal bmp As Bitmap) As Bitmap
        Dim bayer(,) As Integer = {{0, 8, 2, 10}, {12, 4, 14, 6}, {3, 11, 1, 9}, {15, 7, 13, 5}}
        Return Make1bpp(bmp, Function(v, x, y) v > (bayer(y Mod 4, x Mod 4) + 0.5) / 16.0)
    End Function

    '点描（誤差拡散法：Floyd-Steinberg）
    Public Shared Function Create1bppImageWithErrorDiffusion(ByVal bmp As Bitmap, ByVal threshold As Single) As Bitmap
        Dim w As Integer = bmp.Width
        Dim err(w * bmp.Height - 1) As Double
        Return Make1bpp(bmp, Function(v, x, y)
                                 Dim cur As Double = v + err(y * w + x)
                                 Dim white As Boolean = cur >= threshold
                                 Dim e As Double = cur - If(white, 1.0, 0.0)
                                 If x + 1 < w Then err(y * w + x + 1) += e * 7 / 16
                                 If y + 1 < bmp.Height Then
                                     If x > 0 Then err((y + 1) * w + x - 1) += e * 3 / 16
                                     err((y + 1) * w + x) += e * 5 / 16
                                     If x + 1 < w Then err((y + 1) * w + x + 1) += e / 16
                                 End If
                                 Return white
                             End Function)
    End Function

    '白黒：HSV の V、HSL の L、R、G、B、RGB平均 のいずれかを R,G,B ３値ともに適用し直す
    Public Shared Sub SimplifiedColorImage(ByVal bmp As Bitmap, ByVal way As String)
        EachPixel(bmp, Sub(p, i, x, y)
                           Dim b As Integer = p(i), g As Integer = p(i + 1), r As Integer = p(i + 2)
                           Dim v As Byte
                           Select Case way
                               Case "HSV" : v = CByte(Math.Max(r, Math.Max(g, b)))
                               Case "HSL" : v = Clip((Math.Max(r, Math.Max(g, b)) + Math.Min(r, Math.Min(g, b))) / 2.0)
                               Case "R" : v = CByte(r)
                               Case "G" : v = CByte(g)
                               Case "B" : v = CByte(b)
                               Case Else : v = Clip((r + g + b) / 3.0)
                           End Select
                           p(i) = v : p(i + 1) = v : p(i + 2) = v
                       End Sub)
    End Sub

#End Region

End Class
