' Prepares the main color form when it loads and draws the hue palette image. Load can stop right
' away after a version check. Otherwise it sets paint styles and fills ComboBox1 with the sorted
' KnownColor names. It then reads the color and settings files and applies them. Finally it takes
' Label1's fore or back color as the starting color, writes it into the RGB controls between
' RGB_Control True and False, and redraws the label, the swatches and the palettes. Shown runs
' validation and closes the form after a file error, and PictureBoxGradiation picks a palette
' drawer from the checkbox states.
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '
    '設定関連
    '

    'リセット

    '初期化済みのフラグ(始動時用)

    '色名辞書配列

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When this returns True, loading stops. Cancelled is set, the Shown handler is detached
        ' so its validation and focus code never run, and the form is closed and disposed before
        ' any file is read.
        If brabetroNet.AppVersions() Then
            Cancelled = True
            RemoveHandler Me.Shown, AddressOf Form1_Shown
            Me.Close()
            Me.Dispose()
            Return
        End If

        '設定の初期値
        settei = New String() {"-8388864", "-11179217", "1", "True", "True", "True", "True", "740", "410", "260", "279", "50", "50", "1", "1", "True", "True", "1", "3", "1", ""}

        ' With double buffering, all painting in WM_PAINT and redraw on resize, the owner-drawn
        ' gradients repaint whole and don't flicker.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        ' The sync button reuses the fixing button's Paint handler, so both buttons are drawn by
        ' the same code.
        AddHandler Button_ColorTrackSync.Paint, AddressOf Button_ColorTrackFixing_Paint


        Me.ComboBox1.Items.Clear()


        'KnownColor列舉子の取得
        Dim knownColors As Array = System.Enum.GetValues(GetType(KnownColor))
        'KnownColor列舉子の名前を取得
        Dim cNames As String() = {}
        ' Each KnownColor enum value's name becomes one combo entry once the array is sorted
        ' alphabetically.
        For i As Integer = 0 To knownColors.Length - 1

            '念の為
            If knownColors.GetValue(i) Is Nothing Then
                Continue For
            End If

            ReDim Preserve cNames(i)
            cNames(i) = knownColors.GetValue(i).ToString
        Next i

        'ソート
        Array.Sort(cNames)

        ' Index 0 holds a header with the name count, so color names start at index 1, and
        ' SelectedIndex = 0 below shows the header.
        ComboBox1.Items.Add("色名順 (.NET) ： " & cNames.Length & "色")

        '色名をコンボボックスに設定
        For j1 As Integer = 0 To cNames.Length - 1
            ComboBox1.Items.Add(cNames(j1))
        Next j1


        '
        'BasicColorの扱い
        '

        '基本色をファイルから取得するぞ
        ReadBasicColors()

        '基本色をファイルから登録するぞ
        ReadBasicColorsD()

        '特殊色名をファイルから取得するぞ
        ReadNamedColors()
        ' When the named-color file could not be read, the rest of setup is skipped. Form1_Shown
        ' then reports the error and closes the form.
        If FileError Then
            Exit Sub
        End If

        'マイカラーをファイルから取得するぞ
        ReadCollectedColors(True, "")

        ' The defaults in settei were assigned earlier, so they are in place before this file read
        ' and before settingsInn runs.
        ReadSetteiXML() 'ファイルから設定取得するぞ


        settingsInn()


        '
        '色選択用の画像を作るためのもの
        '

        Me.ComboBox1.SelectedIndex = 0

        ' The checkbox captions are refreshed after the settings are applied, so they match the
        ' loaded states.
        CheckBoxGD_TextChanger()
        CheckBoxCW_TextChanger()
        CheckBoxWB_TextChanger()
        CheckBoxBL_TextChanger()
        CheckBoxReverser_TextChanger()


        '初期化終了
        initialized = True


        '
        '開始時のカラー決定画面の表示色制御
        '

        Dim col As Color = Color.Black

        ' The starting color follows the radio buttons: Label1's text color when foreground is
        ' chosen, otherwise its background.
        If RadioButton_ForeColor.Checked Then
            col = Label1.ForeColor
        Else
            col = Label1.BackColor
        End If

        ColorGimmick_Reset(False)

        '処理区間開始
        RGB_Control = True

        '基準色の用意
        NumericUpDown_R.Value = col.R
        NumericUpDown_G.Value = col.G
        NumericUpDown_B.Value = col.B

        '処理区間終了
        RGB_Control = False


        '選択色画像の初期設定、色情報表示の決定
        PictureBoxGradiation()


        'ラベル初期設定
        Label1ColorChange(col)

        '処理区間開始
        RGB_Control = True

        '基準値の修正
        NumericUpDown_R.Value = col.R
        ' The RGB values are written a second time after the palette and label updates, so the
        ' controls end up holding col again.
        NumericUpDown_G.Value = col.G
        NumericUpDown_B.Value = col.B

        '処理区間終了
        RGB_Control = False


        Label1TextEdit(col)

        '基準となる色（前）
        If RadioButton_ForeColor.Checked Then
            ' Only the reference swatch that matches the radio gets col; the other keeps its
            ' color. PictureBox4 is then painted from both swatches.
            Me.LabelKIJUNcolor1.BackColor = col
        Else
            Me.LabelKIJUNcolor2.BackColor = col
        End If


        '各画像を更新し、マーカーの位置を決定する
        PictureBox2_Paint(col)
        PictureBox3_Paint(col)
        PictureBox4_Paint(LabelKIJUNcolor1.BackColor, LabelKIJUNcolor2.BackColor)


        '2色間の色変化検討を行うのかどうか？
        ' Panel1 is opened first: Mono, unlike .NET, leaves it collapsed when Panel2 collapses.
        Me.SplitContainer3.Panel1Collapsed = False
        ' Only Panel1 stays visible at start.
        Me.SplitContainer3.Panel2Collapsed = True

        Me.Activate()

    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Validity is filled in by this call; when it is False, the whole application exits.
        Call Validatings.ValidationMethod(Validity, Trial, TriPeriod)
        If Validity = False Then System.Windows.Forms.Application.Exit()

        If FileError Then
            MessageBox.Show("必要なファイルがありません。" & vbNewLine _
                            & "当アプリは正常に起動できませんでした。" & vbNewLine _
                            & vbNewLine _
                            & "再インストール（クリーンインストール）が必要です。" & vbNewLine _
                            & "当アプリは終了します。", _
                            "ファイルエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Resetter = True
            Me.Close()
        End If

        ' Focus goes to the color picker button once the form is on screen.
        Me.ButtonColorPicker.Focus()

    End Sub

    Public Sub Label1TextEdit(ByVal c As Color)

        'カラーコード
        Dim code As String = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
        ' The "#RRGGBB" code is rewritten as "0xRRGGBB" for FromHtml, e.g. R=255, G=128, B=0 gives
        ' "#FF8000", then "0xFF8000".
        Dim codeColor As Color = ColorTranslator.FromHtml(code.Replace("#", "0x"))

        '色名
        Dim colName As String = codeColor.Name
        ' The name falls back to codeColor.Name. It is replaced by the dictionary entry when that
        ' name begins with "ff" and ColorNameDic has the upper-case "#RRGGBB" key.
        If colName.StartsWith("ff") AndAlso ColorNameDic.ContainsKey(code) Then
            colName = ColorNameDic(code)
        End If

        ' Hue is shown with two decimals, and saturation and value in percent format, e.g. 0.5
        ' shows as 50.00%.
        Dim hsvText As String = "HSV: " & HsvColor.FromRgb(c).H.ToString("F2") & " | " & HsvColor.FromRgb(c).S.ToString("P2") & " | " & HsvColor.FromRgb(c).V.ToString("p2")
        Dim hslText As String = "HSL: " & HslColor.FromRgb(c).H.ToString("F2") & " | " & HslColor.FromRgb(c).S.ToString("P2") & " | " & HslColor.FromRgb(c).L.ToString("p2")
        Dim hsiText As String = "HSI: " & HsiColor.FromRgb(c).H.ToString("F2") & " | " & HsiColor.FromRgb(c).S.ToString("P2") & " | " & HsiColor.FromRgb(c).I.ToString("p2")

        ' The label shows six lines: the RGB numbers, the hex code, the name, then the HSV, HSL
        ' and HSI values.
        Label1.Text = c.R.ToString & ", " & c.G.ToString & ", " & c.B.ToString & vbCrLf _
                      & code & vbCrLf _
                      & colName & vbCrLf _
                      & hsvText & vbCrLf _
                      & hslText & vbCrLf _
                      & hsiText
        ' Refresh repaints the label at once instead of waiting for the next paint cycle.
        Label1.Refresh()

    End Sub

    Private Sub PictureBoxGradiation()

        ' ReadMyColors runs before every palette redraw.
        ReadMyColors()

        ' CheckBoxGD picks the layout. Checked leaves the choice to CheckBoxCW, whose Checked and
        ' Indeterminate states run PAL_Generator first and draw a 360 variant. Indeterminate draws
        ' the linear strip, and Unchecked draws the rectangle.
        Select Case CheckBoxGD.CheckState
            Case CheckState.Checked
                Select Case CheckBoxCW.CheckState
                    Case CheckState.Checked
                        PAL_Generator()
                        DispPaletteBlock360()
                    Case CheckState.Indeterminate
                        PAL_Generator()
                        DispPalette360()
                    Case CheckState.Unchecked
                        DispPaletteBlock()
                End Select
            Case CheckState.Indeterminate
                DispPaletteLinear()
            Case CheckState.Unchecked
                DispPaletteRectangle()
        End Select

    End Sub

    Private Sub DispPaletteLinear()

        Dim positions() As Single
        Dim blend As ColorBlend
        Dim g As Graphics
        Dim path As GraphicsPath

        '最後に先頭色を加えて一周させる
        Dim cols() As Color = CType(PCH.Clone(), Color())
        ReDim Preserve cols(PCH.Length)
        cols(PCH.Length) = PCH(0)

        positions = New Single(cols.Length - 1) {}

        Dim rect As Rectangle

        ' Each position is i/(n-1) and the last is set to exactly 1.0, because ColorBlend needs
        ' the first position at 0 and the last at 1. With 7 colors: 0, 1/6, …, 5/6, 1.
        For i As Integer = 0 To positions.Length - 2
            positions(i) = CSng(i / (positions.Length - 1))
        Next i
        positions(cols.Length - 1) = 1.0F

        With PictureBox1
            ' The old image is disposed only after the new bitmap is assigned, so the PictureBox
            ' never holds a disposed image.
            Dim oldImage As Image = .Image
            .Image = New Bitmap(.Width, .Height)
            If oldImage IsNot Nothing Then oldImage.Dispose()
            g = Graphics.FromImage(.Image)
        End With
        g.Clear(Color.Transparent)

        rect = PictureBox1.DisplayRectangle
        path = New GraphicsPath()
        path.AddRectangle(rect)

        blend = New ColorBlend()
        blend.Colors = cols
        blend.Positions = positions

        ' In the Indeterminate state the plain hue strip is drawn straight onto the image. In the
        ' other states it is first drawn into an off-screen bitmap, so each column's color can be
        ' sampled.
        If CheckBoxWB.CheckState = CheckState.Indeterminate Then

            Dim brush As New LinearGradientBrush(rect, Color.Black, Color.White, LinearGradientMode.Horizontal)
            brush.InterpolationColors = blend
            g.FillRectangle(brush, rect)
            brush.Dispose()

        Else

            Dim bmp As New Bitmap(rect.Width, rect.Height)
            Dim bmpG As Graphics = Graphics.FromImage(bmp)
            bmpG.Clear(Color.FromKnownColor(KnownColor.Control))

            Dim lineBrush As New LinearGradientBrush(rect, Color.Black, Color.White, LinearGradientMode.Horizontal)
            lineBrush.InterpolationColors = blend
            bmpG.FillRectangle(lineBrush, rect)

            For x As Integer = 0 To bmp.Width - 1

                ' The gradient is horizontal, so row 1 gives the same color as any other row in
                ' the column.
                Dim pixColor As Color = bmp.GetPixel(x, 1)

                ' Checked fades each column from white at the top to the hue at the middle, and
                ' from the hue to black at the bottom.
                If CheckBoxWB.CheckState = CheckState.Checked Then

                    '上半分は白から、下半分は黒へ
                    Dim upperRect As New RectangleF(x, 0.0F, x + 1, CSng(bmp.Height / 2 + 1))
                    Dim lowerRect As New RectangleF(x, CSng(bmp.Height / 2), x + 1, CSng(bmp.Height / 2))
                    Dim upperBrush As New LinearGradientBrush(upperRect, Color.White, pixColor, LinearGradientMode.Vertical)
                    Dim lowerBrush As New LinearGradientBrush(lowerRect, pixColor, Color.Black, LinearGradientMode.Vertical)
                    Dim upperPen As New Pen(upperBrush, 1.0F)
                    Dim lowerPen As New Pen(lowerBrush, 1.0F)

                    g.DrawLine(upperPen, New PointF(x, upperRect.Top), New PointF(x, upperRect.Bottom))
                    g.DrawLine(lowerPen, New PointF(x, lowerRect.Top), New PointF(x, lowerRect.Bottom))

                    upperPen.Dispose()
                    lowerPen.Dispose()
                    upperBrush.Dispose()
                    lowerBrush.Dispose()

                Else

                    '灰色へ
                    Dim grayRect As New Rectangle(New Point(x, 0), New Size(x + 1, bmp.Height))
                    ' Unchecked fades each column from the hue at the top to gray at the bottom.
                    Dim grayBrush As New LinearGradientBrush(grayRect, pixColor, Color.Gray, LinearGradientMode.Vertical)
                    Dim grayPen As New Pen(grayBrush, 1.0F)

                    g.DrawLine(grayPen, New Point(x, 0), New Point(x, grayRect.Height))

                    grayPen.Dispose()
                    grayBrush.Dispose()

                End If

            Next x

            ' In the Checked state the strip brush redraws the middle row, so the pure hue line
            ' stays exact between the two fades.
            If CheckBoxWB.CheckState = CheckState.Checked Then
                Dim centerPen As New Pen(lineBrush, 1.0F)
                g.DrawLine(centerPen, New PointF(0.0F, CSng(bmp.Height / 2)), New PointF(bmp.Width, CSng(bmp.Height / 2)))
                centerPen.Dispose()
            End If

            ' Every brush, pen, bitmap and Graphics made here is disposed at the end, because GDI+
            ' objects hold native handles.
            lineBrush.Dispose()
            bmpG.Dispose()
            bmp.Dispose()

        End If

        path.Dispose()
        g.Dispose()

    End Sub

End Class
