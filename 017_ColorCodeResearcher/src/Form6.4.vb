' Builds a list of base colours (PCH), either as 360 full-saturation hues or from a named group in
' BasicColors.txt, interpolates them into a 360-entry palette (PAL), and paints a horizontal hue
' strip plus an HSV or HSL view with a rotating hue marker. PictureBoxGradiation is the shared
' redraw path: many control events funnel into it, and it does nothing until Initialized is set.
' The hue lives in both NumericUpDownH and TrackBarH, which are kept in step through the
' NumericH_Operation and OperatingH flags so that one control's programmatic update only redraws
' when a user gesture is in progress. CheckBoxShift switches the hue range between 0..360 and
' -180..180, Timer1 lets the cursor's angle around pb1CP drive the hue, and pixel picking in
' PictureBox2 forwards colours to Form1.
Imports System.IO
Imports System.Text

Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItemCopy_R_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy_R.Click
        Dim strSf() As String
        Dim strf As String
        Dim strCols() As String

        ' The tooltip text is expected to hold at least two lines, the second being a
        ' comma-separated list whose first three items are the R, G and B components; this handler
        ' copies item 0.
        If tooltiptext = "" Then Exit Sub
        strSf = tooltiptext.Split(vbCrLf)

        ' An empty second line copies nothing, but the menu is still closed below.
        If strSf(1) = "" Or IsDBNull(strSf(1)) Or strSf(1) Is Nothing Then

        Else
            strCols = strSf(1).Split(",")
            strf = strCols(0).Trim
            Clipboard.SetText(strf)
        End If
        ContextMenuStrip1.Close()

    End Sub

    Private Sub ToolStripMenuItemCopy_G_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy_G.Click
        Dim strSf() As String
        Dim strf As String
        Dim strCols() As String

        If tooltiptext = "" Then Exit Sub
        strSf = tooltiptext.Split(vbCrLf)

        If strSf(1) = "" Or IsDBNull(strSf(1)) Or strSf(1) Is Nothing Then

        Else
            strCols = strSf(1).Split(",")
            ' Same parsing as the R handler; index 1 selects the G component.
            strf = strCols(1).Trim
            Clipboard.SetText(strf)
        End If
        ContextMenuStrip1.Close()

    End Sub


    Private Sub ToolStripMenuItemCopy_B_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItemCopy_B.Click
        Dim strSf() As String
        Dim strf As String
        Dim strCols() As String

        If tooltiptext = "" Then Exit Sub
        strSf = tooltiptext.Split(vbCrLf)

        If strSf(1) = "" Or IsDBNull(strSf(1)) Or strSf(1) Is Nothing Then

        Else
            strCols = strSf(1).Split(",")
            ' Index 2 selects the B component.
            strf = strCols(2).Trim
            Clipboard.SetText(strf)
        End If
        ContextMenuStrip1.Close()

    End Sub


    ''' <summary>
    ''' Draws the HSV hue marker. The value axis runs vertically from the centre (x+r, y+r) for H
    ''' pixels with a white-to-black gradient. A parallel line stands at the rim point for the
    ''' angle, and joining lines plus a dashed diagonal outline the plane at that hue, all drawn in
    ''' the complement of cH. For angle 90 the radians are PI/2, so x1 = x+r and y1 = y+2r, which
    ''' puts the rim point directly below the centre.
    ''' </summary>
    Private Sub DrawRotateLineHSV(ByVal gr As Graphics, ByVal x As Single, ByVal y As Single, ByVal r As Single, ByVal H As Single, _
    ByVal angle As Single)
        Dim x1, y1 As Single
        Dim x0, y0 As Single
        x0 = x + r
        y0 = y + r

        '回す角度をラジアンに直す。
        angle = CSng(angle / (180 / System.Math.PI))
        x1 = CSng(x + r + r * System.Math.Cos(angle))
        y1 = CSng(y + r + r * System.Math.Sin(angle))

        Dim pT As New Point(CInt(x0), CInt(y0))
        Dim pH As New Point(CInt(x0), CInt(y0 + H))

        Dim LGB As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(pT, pH, Color.White, Color.Black)
        Dim sb = New SolidBrush(HueComplement())

        Dim penG As Pen = New Pen(LGB, 3) 'グラデーションした細い線の色。
        Dim PenSb As Pen = New Pen(sb, 3)
        Dim penSbKg As Pen = New Pen(sb, 1)

        'Custom dash pattern.
        Dim dashValues As Single() = {8.0F, 8.0F, 8.0F, 8.0F}

        ' With a pen width of 1, the pattern gives 8-pixel dashes separated by 8-pixel gaps.
        penSbKg.DashPattern = dashValues

        If Timer1.Enabled = True Then
            Dim pM As Point = PictureBox1.PointToClient(Cursor.Position)
            ' The cursor's y is doubled here, matching HueSpin, which doubles vertical offsets in
            ' HSV mode to compensate for the flattened ellipse.
            Dim pA As New Point(pM.X, pM.Y * 2)
            Dim LGBA As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(pT, pA, Color.Black, Color.Gainsboro)

            Dim penDA As Pen = New Pen(LGBA, 3)
            penDA.DashStyle = Drawing2D.DashStyle.Dash
            gr.DrawLine(penDA, x0, y0, pM.X, pM.Y * 2)

            penDA.Dispose() ' グラフィック・オブジェクトの代入も破棄する
            LGBA.Dispose()
        End If
        gr.DrawLine(penG, x0, y0, x0, y0 + H)
        gr.DrawLine(PenSb, x1, y1, x1, y1 + H)
        gr.DrawLine(penSbKg, x1, y1, x0, y0 + H)
        gr.DrawLine(PenSb, x0, y0, x1, y1)
        gr.DrawLine(PenSb, x0, y0 + H, x1, y1 + H)

        penSbKg.Dispose() ' グラフィック・オブジェクトの代入も破棄する
        PenSb.Dispose()
        penG.Dispose()
        sb.Dispose()
        LGB.Dispose()
    End Sub

    ''' <summary>
    ''' Returns a bitmap of the same size whose top third holds the whole source image squashed
    ''' vertically, with the rest filled with the system Control colour. For example, a 300x300
    ''' source is drawn into the 300x100 band at the top. The caller owns the returned bitmap.
    ''' </summary>
    Public Function ShrinkBitmapTHIRD(ByVal bmp As Bitmap) As Bitmap
        Dim bmp2 As New Bitmap(bmp.Width, bmp.Height)
        Dim g2 As Graphics = Graphics.FromImage(bmp2)
        g2.Clear(Color.FromKnownColor(KnownColor.Control))
        g2.DrawImage(bmp, 0, 0, bmp.Width, CSng(bmp.Height / 3))
        '解放する
        g2.Dispose()
        Return bmp2
    End Function

    ''' <summary>
    ''' Draws the HSL hue marker as a double cone. The lightness axis extends y*8/9 above and below
    ''' the centre (for y = 90, that is 80 pixels each way) with a near-white-to-near-black
    ''' gradient. Dashed lines from both axis tips meet at the rim point for the angle, and solid
    ''' lines at that rim point mirror the axis.
    ''' </summary>
    Private Sub DrawRotateLineHSL(ByVal gr As Graphics, ByVal x As Single, ByVal y As Single, ByVal r As Single, ByVal angle As Single)

        Dim x1, y1 As Single
        Dim x0, y0 As Single
        x0 = x + r
        y0 = y + r

        '回す角度をラジアンに直す。
        angle = CSng(angle / (180 / System.Math.PI))
        x1 = CSng(x + r + r * System.Math.Cos(angle))
        y1 = CSng(y + r + r * System.Math.Sin(angle))

        Dim pT As New Point(CInt(x0), CInt(y0))
        Dim pHu As New Point(CInt(x0), CInt(y0 - y * 8 / 9))
        Dim pHd As New Point(CInt(x0), CInt(y0 + y * 8 / 9))

        'グラデーションした細い線の色。
        Dim LGB As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(pHu, pHd, Color.FromArgb(250, 250, 250), Color.FromArgb(35, 35, 35))
        Dim sb = New SolidBrush(HueComplement())

        Dim penG As Pen = New Pen(LGB, 3)
        Dim PenSb As Pen = New Pen(sb, 3)
        Dim penSbKg As Pen = New Pen(sb, 1)

        'Custom dash pattern.
        Dim dashValues As Single() = {8.0F, 8.0F, 8.0F, 8.0F}
        penSbKg.DashPattern = dashValues

        If Timer1.Enabled = True Then
            Dim pM As Point = PictureBox1.PointToClient(Cursor.Position)
            ' The cursor's y is tripled, matching the factor of 3 that HueSpin applies to vertical
            ' offsets in HSL mode.
            Dim pA As New Point(pM.X, pM.Y * 3)
            Dim LGBA As Brush = New System.Drawing.Drawing2D.LinearGradientBrush(pT, pA, Color.White, Color.Gray)

            Dim penDA As Pen = New Pen(LGBA, 3)
            penDA.DashStyle = Drawing2D.DashStyle.Dash
            gr.DrawLine(penDA, x0, y0, pM.X, pM.Y * 3)

            penDA.Dispose() ' グラフィック・オブジェクトの代入も破棄する
            LGBA.Dispose()
        End If
        gr.DrawLine(penG, x0, y0 - y * 8 / 9, x0, y0 + y * 8 / 9)
        gr.DrawLine(PenSb, x1, y1 - y * 8 / 9, x1, y1 + y * 8 / 9)
        gr.DrawLine(penSbKg, x0, y0 - y * 8 / 9, x1, y1)
        gr.DrawLine(penSbKg, x0, y0 + y * 8 / 9, x1, y1)
        gr.DrawLine(PenSb, x0, y0, x1, y1)
        gr.DrawLine(PenSb, x0, y0 - y * 8 / 9, x1, y1 - y * 8 / 9)
        gr.DrawLine(PenSb, x0, y0 + y * 8 / 9, x1, y1 + y * 8 / 9)

        penSbKg.Dispose() ' グラフィック・オブジェクトの代入も破棄する
        PenSb.Dispose()
        penG.Dispose()
        sb.Dispose()
        LGB.Dispose()


    End Sub

    ''' <summary>
    ''' Expands PCH into the 360-entry PAL by linear interpolation between consecutive base colours,
    ''' wrapping the last colour back to the first. Each base colour owns Steps = CInt(360 /
    ''' PCH.Length) slots. With 6 colours, Steps is 60, so PAL(90) (HueI = 1, HueS = 30) lies
    ''' halfway between PCH(1) and PCH(2). With 360 colours, Steps is 1 and PAL simply copies PCH.
    ''' </summary>
    Private Sub PAL_Generator()
        Dim B, G, R As Single
        Dim Steps, Alfa As Integer
        B = 0.0 : G = 0.0 : R = 0.0 : Alfa = 255
        ReDim PAL(359)
        Steps = CInt(360 / (PCH.Length))
        For HueI = 0 To PCH.Length - 1
            Dim C1 As Color = PCH(HueI)
            Dim C2 As Color
            If HueI = PCH.Length - 1 Then
                C2 = PCH(0)
            Else
                C2 = PCH(HueI + 1)

            End If
            For HueS = 0 To Steps - 1
                ' The comparison picks the subtraction order that keeps the channel difference
                ' non-negative, so it fits in CByte. When the channels are equal, the else branch
                ' adds nothing.
                If C1.R < C2.R Then R = C1.R + CByte(C2.R - C1.R) * HueS / Steps Else R = C1.R - CByte(C1.R - C2.R) * HueS / Steps
                If C1.G < C2.G Then G = C1.G + CByte(C2.G - C1.G) * HueS / Steps Else G = C1.G - CByte(C1.G - C2.G) * HueS / Steps
                If C1.B < C2.B Then B = C1.B + CByte(C2.B - C1.B) * HueS / Steps Else B = C1.B - CByte(C1.B - C2.B) * HueS / Steps
                If R > &HFF Then R = &HFF
                If R < &H0 Then R = &H0
                If G > &HFF Then G = &HFF
                If G < &H0 Then G = &H0
                If B > &HFF Then B = &HFF
                If B < &H0 Then B = &H0
                ' When 360 is not an exact multiple of the colour count, CInt rounds Steps. For 11
                ' colours Steps is 33, which would reach index 362, so this guard drops entries
                ' past 359. For 7 colours Steps is 51, which fills only up to 356, leaving the
                ' last slots at the default Color.
                If HueS + (HueI * Steps) < 360 Then PAL(HueS + (HueI * Steps)) = System.Drawing.Color.FromArgb(Alfa, CInt(R), CInt(G), CInt(B))
            Next HueS
        Next HueI

    End Sub

    ''' <summary>
    ''' Paints PictureBoxH as a horizontal gradient through the base colours, then draws a vertical
    ''' line in the complement colour at the current hue. The colour list gets one extra slot that
    ''' repeats its first colour, so the strip ends where it began.
    ''' </summary>
    Private Sub DispPaletteLinear()
        Dim cn2() As Color = CType(Me.PCH.Clone(), Color())
        ReDim Preserve cn2(PCH.Length)
        If CheckBoxShift.Checked = False Then
            cn2(PCH.Length) = PCH(0)
        Else
            ' In shift mode, the list is rotated by half its length so that PCH(kk) sits at the
            ' left edge. With 360 hues, kk is 180, which puts hue 0 at the centre, matching the
            ' -180..180 range. With an odd count, one colour would be skipped and another
            ' repeated, which is why PictureBoxGradiation clears this box for odd MyHue groups.
            Dim kk As Integer = PCH.Length \ 2
            For i As Integer = 0 To kk - 1
                cn2(i) = PCH(i + kk)
            Next
            For i As Integer = kk To PCH.Length - 1

                cn2(i) = PCH(i - kk)

            Next
            cn2(PCH.Length) = cn2(0)
        End If

        Dim cp(cn2.Length - 1) As Single

        ' Positions are evenly spaced from 0 to 1. With 6 base colours there are 7 stops: 0, 1/6,
        ' 2/6, and so on up to 1.
        For i As Integer = 0 To cp.Length - 2
            cp(i) = CSng(i / (cp.Length - 1))
        Next
        cp(cn2.Length - 1) = 1.0

        ' 表示用のカラーグラデーション画像を作成する
        With PictureBoxH
            Dim oldImage As Image = .Image
            .Image = New Bitmap(.Width, .Height)
            ' The old image is disposed only after the new bitmap is assigned, so the box never
            ' refers to a disposed image.
            If oldImage IsNot Nothing Then oldImage.Dispose()
            '描画先とするImageオブジェクトを作成する
            Dim canvas As Graphics = Graphics.FromImage(.Image)
            canvas.Clear(Color.Transparent)
            Dim rec As Rectangle = .DisplayRectangle
            Dim gpath As New Drawing2D.GraphicsPath()
            gpath.AddRectangle(rec)
            Dim cb As New Drawing2D.ColorBlend()
            cb.Colors = cn2
            cb.Positions = cp
            Dim ligBrh As New Drawing2D.LinearGradientBrush(rec, Color.Black, Color.White, Drawing2D.LinearGradientMode.Horizontal)
            ligBrh.InterpolationColors = cb
            canvas.FillRectangle(ligBrh, rec)

            'current degree
            Dim t1 As Single = CSng((degrees(True) / 360) * rec.Width)
            Dim sbd = New SolidBrush(HueComplement())

            Dim PenSb As Pen = New Pen(sbd, 3)
            canvas.DrawLine(PenSb, t1, rec.Top, t1, rec.Bottom)

            PenSb.Dispose() ' グラフィック・オブジェクトの代入も破棄する
            sbd.Dispose()

            gpath.Dispose()
            ligBrh.Dispose()
            canvas.Dispose()
        End With

    End Sub


    ''' <summary>
    ''' Loads the base colours of the group chosen in ComboBoxMyHue from the tab-separated UTF-16
    ''' file. Column 0 is the group name and column 3 is a "#RRGGBB" code. A missing file only shows
    ''' a message and leaves PCH unchanged.
    ''' </summary>
    Private Sub ReadMyColors()
        ' Get the folder path to this application's data file, within
        ' the Application Data system folder.
        Dim panD As String = "FILES"
        Dim datFilename As String = "BasicColors.txt"
        Dim configFolder As String = System.IO.Path.Combine( _
            System.Environment.GetFolderPath( _
                System.Environment.SpecialFolder.ApplicationData), _
                        Application.CompanyName & "\" & Application.ProductName & "\" & panD)
        Dim ConfigFile As String = configFolder & "\" & datFilename
        Dim bt As Boolean = False

        If Not System.IO.File.Exists(ConfigFile) Then
            System.Windows.Forms.MessageBox.Show( _
            "'" & datFilename & "'が存在しません。今回は利用できません。", _
            "ファイルエラー")
            Exit Sub
        End If
        ' Opens and closes the file as a test, repeating the in-use message until the open
        ' succeeds, so the real read below can proceed.
        Do
            Try
                Dim sr_t As StreamReader = New StreamReader(ConfigFile, Encoding.GetEncoding("UTF-16"))
                bt = False
                sr_t.Close()
                sr_t.Dispose()
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show( _
                    "'" & datFilename & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                bt = True
            End Try
        Loop While bt = True

        ' If no line matches, PCH keeps this single default entry.
        ReDim PCH(0)
        Dim ix As Integer = 0
        Dim R, G, B As Integer
        Dim sr As StreamReader = New StreamReader(ConfigFile, Encoding.GetEncoding("UTF-16"))
        Dim s_data As String = sr.ReadLine
        Dim sfg() As String

        Do Until IsNothing(s_data)
            sfg = s_data.Split(vbTab)
            If sfg(0) = ComboBoxMyHue.SelectedItem Then
                ReDim Preserve PCH(ix)
                Dim hexCode As String = sfg(3)
                ' The two hex digits after the '#' are parsed as a VB hex literal; for example,
                ' "#1A2B3C" gives R = &H1A = 26.
                R = CInt("&H" & hexCode.Substring(1, 2))
                G = CInt("&H" & hexCode.Substring(3, 2))
                B = CInt("&H" & hexCode.Substring(5, 2))
                PCH(ix) = System.Drawing.Color.FromArgb(255, R, G, B)
                ix += 1
            Else
                ' Rows of a group are expected to be contiguous: once more than one row has been
                ' collected, the first non-matching line ends the scan.
                If ix > 1 Then
                    Exit Do
                End If
            End If

            s_data = sr.ReadLine
        Loop

        sr.Close()
        sr.Dispose()

    End Sub

    ''' <summary>
    ''' Fills ComboBoxMyHue with group names from column 0 of the same file. Before Initialized is
    ''' set, a missing file only raises FileError without a message.
    ''' </summary>
    Private Sub ReadBasicColors()
        ' Get the folder path to this application's data file, within
        ' the Application Data system folder.
        Dim panD As String = "FILES"
        Dim datFilename As String = "BasicColors.txt"
        Dim configFolder As String = System.IO.Path.Combine( _
            System.Environment.GetFolderPath( _
                System.Environment.SpecialFolder.ApplicationData), _
                        Application.CompanyName & "\" & Application.ProductName & "\" & panD)
        Dim ConfigFile As String = configFolder & "\" & datFilename
        Dim bt As Boolean = False

        If Not System.IO.File.Exists(ConfigFile) Then
            If Initialized = False Then
                FileError = True
                Exit Sub
            End If

            System.Windows.Forms.MessageBox.Show( _
            "'" & datFilename & "'が存在しません。今回は利用できません。", _
            "ファイルエラー")
            Exit Sub
        End If
        Do
            Try
                Dim sr_t As StreamReader = New StreamReader(ConfigFile, Encoding.GetEncoding("UTF-16"))
                bt = False
                sr_t.Close()
                sr_t.Dispose()
            Catch ex As Exception
                System.Windows.Forms.MessageBox.Show( _
                    "'" & datFilename & "'が他で使用中です。先にそちらを閉じてください。", "ファイルエラー")
                bt = True
            End Try
        Loop While bt = True

        Dim groupName As String = ""

        ComboBoxMyHue.Items.Clear()

        Dim sr As StreamReader = New StreamReader(ConfigFile, Encoding.GetEncoding("UTF-16"))
        Dim s_data As String = sr.ReadLine
        Dim sfg() As String

        Do Until IsNothing(s_data)
            sfg = s_data.Split(vbTab)
            ' A name is added whenever it differs from the previous line's, so each contiguous run
            ' of a group yields one entry.
            If sfg(0) <> groupName Then
                groupName = sfg(0)
                ComboBoxMyHue.Items.Add(groupName)
            End If

            s_data = sr.ReadLine
        Loop


        sr.Close()
        sr.Dispose()

        If ComboBoxMyHue.Items.Count > 0 Then
            ' Setting the index raises SelectedIndexChanged, which triggers a redraw through
            ' PictureBoxGradiation.
            ComboBoxMyHue.SelectedIndex = 0
        End If


    End Sub


    Private Sub rbHSVs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHSL.CheckedChanged, rbHSV.CheckedChanged
        PictureBoxGradiation()
    End Sub

    Private Sub CheckBoxMyHue_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxMyHue.CheckedChanged
        ' The group list and the RBcenter options only apply to file-based colours, so they are
        ' enabled together with the checkbox.
        If CheckBoxMyHue.Checked Then
            ComboBoxMyHue.Enabled = True
            RBcenter1.Enabled = True
            RBcenter2.Enabled = True
            RBcenter3.Enabled = True
        Else
            ComboBoxMyHue.Enabled = False
            RBcenter1.Enabled = False
            RBcenter2.Enabled = False
            RBcenter3.Enabled = False
        End If
        PictureBoxGradiation()
    End Sub


    Private Sub RBcenterS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBcenter3.CheckedChanged, RBcenter2.CheckedChanged, RBcenter1.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)

        'チェックされていない時は何もしない
        If rb.Checked = False Then
            Exit Sub
        End If
        PictureBoxGradiation()
    End Sub


    Private Sub RadioButtonIOs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOUT.CheckedChanged, RadioButtonINN.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)

        'チェックされていない時は何もしない
        If rb.Checked = False Then
            Exit Sub
        End If
        PictureBoxGradiation()

    End Sub


    ''' <summary>
    ''' Taking focus on hover lets the mouse wheel act on the list without a click.
    ''' </summary>
    Private Sub ComboBoxMyHue_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxMyHue.MouseEnter
        Dim cb As ComboBox = CType(sender, ComboBox)
        cb.Focus()
    End Sub

    Private Sub ComboBoxMyHue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxMyHue.SelectedIndexChanged
        PictureBoxGradiation()
    End Sub

    ''' <summary>
    ''' Rebuilds everything from scratch in a fixed order: choose PCH, interpolate PAL from it,
    ''' adjust the shift box, paint the strip, then paint the HSV or HSL view and its divider for
    ''' cH. Each step reads what the previous one produced.
    ''' </summary>
    Private Sub PictureBoxGradiation()
        If Not Initialized Then
            Exit Sub
        End If

        If Not CheckBoxMyHue.Checked Then

            GenerateMaxHue360()

        Else
            ReadMyColors()
        End If
        PAL_Generator()

        If CheckBoxMyHue.Checked Then
            ' Clearing the checkbox here raises CheckBoxShift_CheckedChanged, which calls this
            ' method again.
            If PCH.Length Mod 2 > 0 Then
                CheckBoxShift.Checked = False
            End If

        End If

        DispPaletteLinear()
        If rbHSV.Checked Then
            DispPaletteHSV()
            HSVcolorDivider(cH)
        Else
            DispPaletteHSL()
            HSLcolorDivider(cH)
        End If
    End Sub

    ''' <summary>
    ''' Fills PCH with one fully saturated, full-brightness colour per degree, from 0 to 359.
    ''' </summary>
    Private Sub GenerateMaxHue360()
        'Save data in class
        Dim RGB As New RGBcnv.RGB
        Dim HSB As New HSBcnv.HSB

        'R,G,B
        Dim rh, gh, bh As Integer
        'Value
        Dim vh As Double = 0.0
        Dim vs As Double = 0.0
        Dim vb As Double = 0.0

        ' ReDim PCH(359) gives 360 entries, one for each degree from 0 to 359.
        ReDim PCH(359)
        For i As Integer = 0 To 359
            vh = CDbl(i)
            vs = CDbl(1.0)                    'Set in order to visually.
            vb = CDbl(1.0)
            RGB = HSBcnv.HSBtoRGB(vh, vs, vb)
            rh = CInt(RGB._Red)
            gh = CInt(RGB._Green)
            bh = CInt(RGB._Blue)
            'Store color
            PCH(i) = Color.FromArgb(rh, gh, bh)
        Next

    End Sub

    ''' <summary>
    ''' Converts the hue in NumericUpDownH to a saturated, full-brightness colour. In shift mode,
    ''' negative hues are moved into 0..359 (for example, -90 becomes 270), and 360 is folded to 0.
    ''' </summary>
    Private Function ColorOfHue() As Color

        'Save data in class
        Dim RGB As New RGBcnv.RGB
        Dim HSB As New HSBcnv.HSB

        'R,G,B
        Dim rh, gh, bh As Integer
        'Value
        Dim vh As Double = 0.0
        Dim vs As Double = 0.0
        Dim vb As Double = 0.0

        vh = CDbl(NumericUpDownH.Value)
        If CheckBoxShift.Checked And vh < 0 Then
            vh += 360  'vh ranges 0-360.
        End If
        vs = CDbl(1.0) 'Set in order to visually.
        vb = CDbl(1.0)
        If vh = 360 Then
            vh = 0
        End If

        RGB = HSBcnv.HSBtoRGB(vh, vs, vb)
        rh = CInt(RGB._Red)
        gh = CInt(RGB._Green)
        bh = CInt(RGB._Blue)
        'Store color

        Return System.Drawing.Color.FromArgb(rh, gh, bh)

    End Function

    ''' <summary>
    ''' Returns the opposite hue of cH at full saturation and brightness, and is used for every
    ''' marker line. For example, a hue of 200 gives 20, and a hue of 180 gives 360, which is folded
    ''' to 0.
    ''' </summary>
    Private Function HueComplement() As Color

        'Save data in class
        Dim RGB As New RGBcnv.RGB
        Dim HSB As New HSBcnv.HSB

        'R,G,B
        Dim rh, gh, bh As Integer
        'Value
        Dim vh As Double = 0.0
        Dim vs As Double = 0.0
        Dim vb As Double = 0.0

        HSB = HSBcnv.RGBtoHSB(cH.R, cH.G, cH.B)
        vh = HSB._Hue
        vs = CDbl(1.0) 'Set in order to visually.
        vb = CDbl(1.0)
        If vh > 180 Then
            vh = vh - 180
        Else
            vh = vh + 180
        End If
        If vh = 360 Then
            vh = 0
        End If

        RGB = HSBcnv.HSBtoRGB(vh, vs, vb)
        rh = CInt(RGB._Red)
        gh = CInt(RGB._Green)
        bh = CInt(RGB._Blue)
        'Store color

        Return System.Drawing.Color.FromArgb(rh, gh, bh)

    End Function

    Private Sub PictureBoxS_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxH.SizeChanged, PictureBox1.SizeChanged
        PictureBoxGradiation()
    End Sub

    Private Sub NumericUpDownH_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDownH.ValueChanged
        ' NumericH_Operation is set only by user gestures (mouse down, key down, PictureBox1
        ' clicks), so changes made by code, such as those from TrackBarH, do not redraw twice.
        If NumericH_Operation Then
            TrackBarH.Value = CInt(NumericUpDownH.Value)
            NumericUpDownH.Refresh()
            PictureBoxGradiation()
        End If
    End Sub

    Private Sub NumericUpDownH_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownH.MouseDown
        NumericH_Operation = True
    End Sub

    Private Sub NumericUpDownH_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownH.MouseUp
        NumericH_Operation = False
    End Sub


    Private Sub NumericUpDownH_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NumericUpDownH.MouseWheel
        ' The handler is posted with BeginInvoke so that it runs after the control has applied the
        ' wheel step; reading Value here would still give the old number.
        Me.BeginInvoke(New MethodInvoker(AddressOf NumericUpDownH_WheelApply))
    End Sub

    Private Sub NumericUpDownH_WheelApply()
        TrackBarH.Value = CInt(NumericUpDownH.Value)
        PictureBoxGradiation()
    End Sub

    Private Sub NumericUpDownH_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDownH.KeyDown
        NumericH_Operation = True
    End Sub

    Private Sub NumericUpDownH_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles NumericUpDownH.KeyUp
        ' Syncs the track bar and redraws once per key press, then clears the flag that KeyDown
        ' set.
        If NumericH_Operation Then
            TrackBarH.Value = CInt(NumericUpDownH.Value)
            NumericUpDownH.Refresh()
            PictureBoxGradiation()
        End If

        NumericH_Operation = False
    End Sub

    Private Sub TrackBarH_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarH.ValueChanged
        ' OperatingH is true only between Scroll and MouseUp, so setting TrackBarH.Value from code
        ' does not echo back into NumericUpDownH.
        If OperatingH Then
            NumericUpDownH.Value = CDec(TrackBarH.Value)
            NumericUpDownH.Refresh()
            PictureBoxGradiation()
        End If
    End Sub

    Private Sub TrackBarH_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBarH.Scroll
        OperatingH = True
    End Sub

    Private Sub TrackBarH_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TrackBarH.MouseUp
        OperatingH = False
    End Sub

    Private Sub TrackBarH_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarH.MouseLeave
        ' Moves focus off the track bar when the pointer leaves it.
        DataGridViewSC.Focus()
    End Sub

    Private Sub CheckBoxShift_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBoxShift.CheckedChanged
        Dim CC As Double = CDbl(NumericUpDownH.Value)
        ' Both controls are set to 0 first, a value inside both ranges, so that changing Minimum
        ' and Maximum never conflicts with the current value.
        NumericUpDownH.Value = CDec(0)
        TrackBarH.Value = 0
        If Not CheckBoxShift.Checked Then
            NumericUpDownH.Minimum = CDec(0)
            NumericUpDownH.Maximum = CDec(360)
            TrackBarH.Minimum = 0
            TrackBarH.Maximum = 360
            ' When switching to 0..360, negative hues are moved up; for example, -90 becomes 270.
            If CC < 0 Then
                NumericUpDownH.Value = CDec(CC + 360)
                TrackBarH.Value = CInt(CC + 360)
            Else
                NumericUpDownH.Value = CDec(CC)
                TrackBarH.Value = CInt(CC)
            End If
        Else
            NumericUpDownH.Minimum = CDec(-180)
            NumericUpDownH.Maximum = CDec(180)
            TrackBarH.Minimum = -180
            TrackBarH.Maximum = 180
            ' When switching to -180..180, hues of 180 and above wrap down; for example, 270
            ' becomes -90 and 180 becomes -180.
            If CC < 180 Then
                NumericUpDownH.Value = CDec(CC)
                TrackBarH.Value = CInt(CC)
            Else
                NumericUpDownH.Value = CDec(CC - 360)
                TrackBarH.Value = CInt(CC - 360)
            End If
        End If
        PictureBoxGradiation()
    End Sub

    ''' <summary>
    ''' Returns the current track value as a hue. In shift mode, d = False maps it into 0..359 (-90
    ''' gives 270), while d = True adds 180 to give the strip position (-90 gives 90).
    ''' </summary>
    Private Function degrees(ByVal d As Boolean) As Integer
        Dim dg As Integer = 0
        If Not CheckBoxShift.Checked Then
            dg = TrackBarH.Value
        Else
            If Not d Then
                If TrackBarH.Value < 0 Then
                    dg = TrackBarH.Value + 360
                Else
                    dg = TrackBarH.Value
                End If
            Else
                dg = TrackBarH.Value + 180
            End If
        End If

        Return dg
    End Function

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' A click toggles cursor tracking: the flag and Timer1 switch together, and while the flag
        ' is set, HueSpin's writes to NumericUpDownH trigger redraws.
        Select Case NumericH_Operation
            Case False
                NumericH_Operation = True
                Timer1.Enabled = True
            Case True
                NumericH_Operation = False
                Timer1.Enabled = False
        End Select
        PictureBoxGradiation()
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        ' Leaving the box always stops tracking and redraws once, which removes the cursor line.
        NumericH_Operation = False
        Timer1.Enabled = False
        PictureBoxGradiation()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If NumericH_Operation Then
            HueSpin()
        End If
    End Sub

    ''' <summary>
    ''' Turns the cursor position into a hue angle around pb1CP. Vertical offsets are stretched by 2
    ''' (HSV) or 3 (HSL) to undo the squashed ellipse before Atan2 is applied.
    ''' </summary>
    Private Sub HueSpin()
        Dim yox, ysc, D As Double
        Dim tD As Single
        Dim p As Point = PictureBox1.PointToClient(Cursor.Position)
        Dim x, y As Single
        x = CSng(p.X)
        y = CSng(p.Y)
        '球座標を取得
        Dim pX, pY As Single
        pX = pb1CP.X
        pY = pb1CP.Y
        Dim radius As Single = r
        tD = 0
        If rbHSV.Checked Then
            tD = CSng(Math.Sqrt(Math.Pow(x - pX, 2) + Math.Pow((y - pY) / 2, 2)))
        Else
            tD = CSng(Math.Sqrt(Math.Pow(x - pX, 2) + Math.Pow((y - pY) / 3, 2)))
        End If
        yox = 0 : ysc = 0 : D = 0
        Dim d2 As Double = 0
        ' Below the centre, the angle is measured directly. For example, in HSV mode a cursor 10
        ' pixels right and 5 below gives Atan2(10, 10) = 45 degrees.
        If y > pY Then
            'x > pX the bottom is high.
            yox = x - pX
            ysc = y - pY
            If rbHSV.Checked Then
                ysc *= 2
            Else
                ysc *= 3
            End If
            d2 = Math.Atan2(ysc, yox)
            D = d2 * (180 / Math.PI)
        Else
            'the bottom is low.
            yox = pX - x
            ysc = pY - y
            If rbHSV.Checked Then
                ysc *= 2
            Else
                ysc *= 3
            End If
            d2 = Math.Atan2(ysc, yox)
            D = d2 * (180 / Math.PI) + 180
        End If

        If Not CheckBoxShift.Checked Then
            NumericUpDownH.Value = CDec(D)
        Else
            ' In shift mode, angles of 180 or more are expressed as negatives to fit -180..180.
            If D < 180 Then
                NumericUpDownH.Value = CDec(D)
            Else
                NumericUpDownH.Value = CDec(D - 360)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Picks the colour under the cursor, shows it in Label1, saves it, and sends it to Form1.
    ''' Form1 fixes the colour only when feedback is enabled, then runs its copy step.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        If Not Initialized Then
            Exit Sub
        End If
        Dim PBX As System.Windows.Forms.PictureBox = CType(sender, System.Windows.Forms.PictureBox)
        Dim color As Color = PBX_GetPixelColor(PBX)
        Label1.BackColor = color
        Label1.Refresh()
        Label1ColorSave()
        Form1.PickingColorChange(color)
        If CheckBoxFeedBack.Checked Then
            Form1.PickingColorFixing(color)
        End If
        Form1.CopyProc()

    End Sub

    ''' <summary>
    ''' Gives a live preview only; nothing is saved or copied.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox2.MouseMove
        If Not Initialized Then
            Exit Sub
        End If
        Dim PBX As System.Windows.Forms.PictureBox = CType(sender, System.Windows.Forms.PictureBox)
        Dim color As Color = PBX_GetPixelColor(PBX)
        Label1.BackColor = color
        Label1.Refresh()
        Form1.PickingColorChange(color)

    End Sub

    ''' <summary>
    ''' Reads the pixel under the cursor from the box's image and updates LabelPoints. When the
    ''' cursor lies outside the box, the function exits early and returns the default Color.
    ''' </summary>
    Private Function PBX_GetPixelColor(ByVal PBX As System.Windows.Forms.PictureBox) As System.Drawing.Color

        Dim cc, cp As Point
        Dim bmp As New Bitmap(PBX.Width, PBX.Height)

        bmp = CType(PBX.Image, Bitmap)
        Dim c As System.Drawing.Color
        cp = Cursor.Position
        cc = New Point(cp.X, Cursor.Position.Y)
        cc = PBX.PointToClient(CType(cc, Point))
        If cc.X < 0 Or cc.X > PBX.Width Then
            Exit Function
        End If
        If cc.Y < 0 Or cc.Y > PBX.Height Then
            Exit Function
        End If

        c = bmp.GetPixel(cc.X, cc.Y)
        PBXpoint(cc, c)

        Return c


    End Function

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseLeave
        If Not Initialized Then
            Exit Sub
        End If
        ' Restores Form1 and Label1 once the pointer leaves, undoing the hover preview.
        Form1.PickingColorReset()
        Label1ColorBack()
    End Sub

    Private Sub PBXpoint(ByVal p As Point, ByVal c As Color)
        Dim hex As String
        Dim c2 As System.Drawing.Color


        ' Only R, G and B are formatted, so the alpha of the sampled pixel is not carried into c2.
        hex = String.Format("#{0:X2}{1:X2}{2:X2}", c.R, c.G, c.B)
        c2 = System.Drawing.ColorTranslator.FromHtml(hex.Replace("#", "0x")) 'カラーコードからColor構造体への変換
        LabelPoints.Text = p.ToString & vbCrLf & c2.Name
        LabelPoints.Refresh()
    End Sub

    Private Sub PictureBoxH_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxH.Click
        If Not Initialized Then
            Exit Sub
        End If
        Dim PBX As System.Windows.Forms.PictureBox = CType(sender, System.Windows.Forms.PictureBox)
        ' Toggles the same gesture flag that NumericUpDownH_ValueChanged checks, and then hands
        ' the strip to HorizontalHue.
        Select Case NumericH_Operation
            Case False
                NumericH_Operation = True
            Case True
                NumericH_Operation = False
        End Select
        HorizontalHue(PBX)
    End Sub

End Class
