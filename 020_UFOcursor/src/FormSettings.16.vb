' Keeps the settings form's preview controls in step with the user's choices and loads the stored
' setting values. UFOsizeSampleDisp repaints a nine-button grid from the UFO colors, the cursor
' colors, the arrow-style radio buttons and the ClicksA position, and the opacity1 scroll handler
' calls it after storing its value. The other opacity scroll handlers each store one opacity field
' and recolor their own sample labels. Every opacity becomes an alpha channel by multiplying by
' 2.55, so 100 gives 255 and 50 gives 128, since CInt rounds 127.5 to even. ReadSetteiXML fills
' the settei array from the Settings instance or from settei_init.xml, then hands over to
' settingsInn.
Option Strict On
Option Explicit On
Option Infer Off
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

#Region "ＵＦＯカーソルのサイズ見本表示処理"

    ''' <summary>
    ''' Rebuilds the whole grid preview on each call: colors first, then glyphs, then the ClicksA
    ''' highlight, and finally every glyph is moved from Text into Tag.
    ''' </summary>
    Private Sub UFOsizeSampleDisp()
        ' Until Initialized is set, calls return before any control is touched.
        If Not Initialized Then Exit Sub

        ' The panel behind the grid gets the same opacity1 alpha as the buttons.
        PanelUFOsizeSample.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), c.R, c.G, c.B)

        ' All nine buttons are reset to the normal UFO colors on every call, so a highlight left
        ' by an earlier ClicksA value does not linger.
        Dim UFOsColor_Normal As Color = Color.FromArgb(CInt(opacity1 * 2.55), UFOsColor.R, UFOsColor.G, UFOsColor.B)
        ExButtonCenter.BackColor = UFOsColor_Normal
        ExButtonUL.BackColor = UFOsColor_Normal
        ExButtonML.BackColor = UFOsColor_Normal
        ExButtonBL.BackColor = UFOsColor_Normal
        ExButtonBM.BackColor = UFOsColor_Normal
        ExButtonBR.BackColor = UFOsColor_Normal
        ExButtonMR.BackColor = UFOsColor_Normal
        ExButtonUR.BackColor = UFOsColor_Normal
        ExButtonUM.BackColor = UFOsColor_Normal

        Dim UFOsForeColor_Normal As Color = Color.FromArgb(CInt(opacity1 * 2.55), UFOsForeColor.R, UFOsForeColor.G, UFOsForeColor.B)
        ExButtonCenter.ForeColor = UFOsForeColor_Normal
        ExButtonUL.ForeColor = UFOsForeColor_Normal
        ExButtonML.ForeColor = UFOsForeColor_Normal
        ExButtonBL.ForeColor = UFOsForeColor_Normal
        ExButtonBM.ForeColor = UFOsForeColor_Normal
        ExButtonBR.ForeColor = UFOsForeColor_Normal
        ExButtonMR.ForeColor = UFOsForeColor_Normal
        ExButtonUR.ForeColor = UFOsForeColor_Normal
        ExButtonUM.ForeColor = UFOsForeColor_Normal

        '下９個のテキストをセット
        Select Case True
            ' Select Case True takes the first checked radio button. If no button of a group is
            ' checked, these texts are not set, and because the end of this method clears every
            ' Text, those buttons end up with an empty Tag.
            Case RadioButtonCharPLUS_Arrow.Checked, RadioButtonCharPLUS_Triangle.Checked, RadioButtonCharPLUS_Cuneiform.Checked
                ExButtonML.Text = "←"
                ExButtonBM.Text = "↓"
                ExButtonMR.Text = "→"
                ExButtonUM.Text = "↑"
            Case RadioButtonCharPLUS_None.Checked
                ExButtonML.Text = ""
                ExButtonBM.Text = ""
                ExButtonMR.Text = ""
                ExButtonUM.Text = ""
        End Select

        Select Case True
            Case RadioButtonCharXROS_Arrow.Checked, RadioButtonCharXROS_Triangle.Checked, RadioButtonCharXROS_Cuneiform.Checked
                ExButtonUL.Text = "↖"
                ExButtonBL.Text = "↙"
                ExButtonBR.Text = "↘"
                ExButtonUR.Text = "↗"
            Case RadioButtonCharXROS_None.Checked
                ExButtonUL.Text = ""
                ExButtonBL.Text = ""
                ExButtonBR.Text = ""
                ExButtonUR.Text = ""
        End Select

        ' Cursor sample table: arrows in both groups give "↖" for the cursor and selected sample
        ' and "↑" for the normal sample; only orthogonal arrows give "↑" everywhere; only diagonal
        ' arrows give "↖" everywhere; no arrows give empty text.
        If RadioButtonCharPLUS_Arrow.Checked OrElse RadioButtonCharPLUS_Triangle.Checked OrElse RadioButtonCharPLUS_Cuneiform.Checked Then
            If RadioButtonCharXROS_Arrow.Checked OrElse RadioButtonCharXROS_Triangle.Checked OrElse RadioButtonCharXROS_Cuneiform.Checked Then
                LabelCursorSample.Text = "↖"  'Cursor
                ButtonUFOsSampleSelect.Text = "↖"
                ButtonUFOsSampleNormal.Text = "↑"
            ElseIf RadioButtonCharXROS_None.Checked Then
                LabelCursorSample.Text = "↑"  'Cursor
                ButtonUFOsSampleSelect.Text = "↑"
                ButtonUFOsSampleNormal.Text = "↑"
            End If
        ElseIf RadioButtonCharPLUS_None.Checked Then
            If RadioButtonCharXROS_Arrow.Checked OrElse RadioButtonCharXROS_Triangle.Checked OrElse RadioButtonCharXROS_Cuneiform.Checked Then
                LabelCursorSample.Text = "↖"  'Cursor
                ButtonUFOsSampleSelect.Text = "↖"
                ButtonUFOsSampleNormal.Text = "↖"
            ElseIf RadioButtonCharXROS_None.Checked Then
                LabelCursorSample.Text = ""  'Cursor
                ButtonUFOsSampleSelect.Text = ""
                ButtonUFOsSampleNormal.Text = ""
            End If
        End If

        ' The center shows a bar whose height falls as the transmission value rises: 1 gives a
        ' full block, 8 the lowest bar. And evaluates both operands. For ClicksA 8 or 9 the center
        ' text is cleared here and replaced below.
        If ClicksA < 8 And CheckBoxUFOSpeedMeter.Checked = True Then
            Select Case True
                Case RadioButtonTransmission1.Checked
                    ExButtonCenter.Text = "█"
                Case RadioButtonTransmission2.Checked
                    ExButtonCenter.Text = "▆"
                Case RadioButtonTransmission4.Checked
                    ExButtonCenter.Text = "▃"
                Case RadioButtonTransmission8.Checked
                    ExButtonCenter.Text = "▂"
            End Select
        Else
            ExButtonCenter.Text = ""
        End If

        '↓１２個のサンプル、もうちょっとどうにかならないかな。
        Select Case ClicksA
            ' Values 0 to 7 highlight one outer button, going counterclockwise from upper left:
            ' UL, ML, BL, BM, BR, MR, UR, UM. Any value above 9 leaves the grid in normal colors.
            Case 0  'UL
                ExButtonUL.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonUL.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 1  'ML
                ExButtonML.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonML.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 2  'BL
                ExButtonBL.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonBL.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 3  'BM
                ExButtonBM.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonBM.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 4  'BR
                ExButtonBR.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonBR.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 5  'MR
                ExButtonMR.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonMR.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 6  'UR
                ExButtonUR.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonUR.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            Case 7  'UM
                ExButtonUM.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonUM.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            ' Position 8 marks and highlights only the center.
            Case 8  'center
                ExButtonCenter.Text = "◎"
                ExButtonCenter.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonCenter.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
            ' Position 9 marks the center with a square and highlights all nine buttons.
            Case 9
                ExButtonCenter.Text = "□"
                Dim UFOsColor_Select As Color = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
                ExButtonCenter.BackColor = UFOsColor_Select
                ExButtonUL.BackColor = UFOsColor_Select
                ExButtonML.BackColor = UFOsColor_Select
                ExButtonBL.BackColor = UFOsColor_Select
                ExButtonBM.BackColor = UFOsColor_Select
                ExButtonBR.BackColor = UFOsColor_Select
                ExButtonMR.BackColor = UFOsColor_Select
                ExButtonUR.BackColor = UFOsColor_Select
                ExButtonUM.BackColor = UFOsColor_Select

                Dim UFOsForeColor_Select As Color = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
                ExButtonCenter.ForeColor = UFOsForeColor_Select
                ExButtonUL.ForeColor = UFOsForeColor_Select
                ExButtonML.ForeColor = UFOsForeColor_Select
                ExButtonBL.ForeColor = UFOsForeColor_Select
                ExButtonBM.ForeColor = UFOsForeColor_Select
                ExButtonBR.ForeColor = UFOsForeColor_Select
                ExButtonMR.ForeColor = UFOsForeColor_Select
                ExButtonUR.ForeColor = UFOsForeColor_Select
                ExButtonUM.ForeColor = UFOsForeColor_Select
        End Select

        'プレビュー表示された後、再ペイントされないよう文字を消しておく
        LabelCursorSample.Tag = LabelCursorSample.Text
        ' Glyphs must be set before this point. Afterwards Text is empty and only Tag holds them,
        ' so any code that needs a glyph has to read Tag.
        ButtonUFOsSampleSelect.Tag = ButtonUFOsSampleSelect.Text
        ButtonUFOsSampleNormal.Tag = ButtonUFOsSampleNormal.Text
        LabelCursorSample.Text = ""
        ButtonUFOsSampleSelect.Text = ""
        ButtonUFOsSampleNormal.Text = ""

        'プレビュー表示された後、再ペイントされないよう文字を消しておく
        ExButtonCenter.Tag = ExButtonCenter.Text
        ExButtonUL.Tag = ExButtonUL.Text
        ExButtonML.Tag = ExButtonML.Text
        ExButtonBL.Tag = ExButtonBL.Text
        ExButtonBM.Tag = ExButtonBM.Text
        ExButtonBR.Tag = ExButtonBR.Text
        ExButtonMR.Tag = ExButtonMR.Text
        ExButtonUR.Tag = ExButtonUR.Text
        ExButtonUM.Tag = ExButtonUM.Text
        ExButtonCenter.Text = ""
        ExButtonUL.Text = ""
        ExButtonML.Text = ""
        ExButtonBL.Text = ""
        ExButtonBM.Text = ""
        ExButtonBR.Text = ""
        ExButtonMR.Text = ""
        ExButtonUR.Text = ""
        ExButtonUM.Text = ""
    End Sub

    ''' <summary>
    ''' Stores the new opacity1, shows it in the label and recolors the two UFO sample buttons
    ''' before redrawing the grid.
    ''' </summary>
    Private Sub HScrollBar_Opacity1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_Opacity1.Scroll
        Label_Opacity1.Text = HScrollBar_Opacity1.Value.ToString
        opacity1 = HScrollBar_Opacity1.Value

        ' The selected and normal sample buttons get their colors only here. UFOsizeSampleDisp
        ' sets their glyphs but not their colors.
        ButtonUFOsSampleSelect.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
        ButtonUFOsSampleSelect.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)

        ButtonUFOsSampleNormal.BackColor = Color.FromArgb(CInt(opacity1 * 2.55), UFOsColor.R, UFOsColor.G, UFOsColor.B)
        ButtonUFOsSampleNormal.ForeColor = Color.FromArgb(CInt(opacity1 * 2.55), UFOsForeColor.R, UFOsForeColor.G, UFOsForeColor.B)

        ' Called last so the grid uses the opacity1 value just stored.
        UFOsizeSampleDisp()
    End Sub
#End Region
#Region "その他"
    ''' <summary>
    ''' opacity2 drives the area sample's alpha and also half of the area line alpha computed in the
    ''' opacity5 handler.
    ''' </summary>
    Private Sub HScrollBar_Opacity2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_Opacity2.Scroll
        Label_Opacity2.Text = HScrollBar_Opacity2.Value.ToString
        opacity2 = HScrollBar_Opacity2.Value

        LabelAreaSample.BackColor = Color.FromArgb(CInt(opacity2 * 2.55), AreaColor.R, AreaColor.G, AreaColor.B)

        ' Called after the area sample's color has changed.
        AreaMsgColoring()
    End Sub
    ''' <summary>
    ''' opacity3 sets only the carpet sample's alpha.
    ''' </summary>
    Private Sub HScrollBar_Opacity3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_Opacity3.Scroll
        Label_Opacity3.Text = HScrollBar_Opacity3.Value.ToString
        opacity3 = HScrollBar_Opacity3.Value
        LabelCarpetSample.BackColor = Color.FromArgb(CInt(opacity3 * 2.55), CarpetColor.R, CarpetColor.G, CarpetColor.B)
    End Sub
    ''' <summary>
    ''' opacity4 sets the alpha of the cursor label, the moving-cursor sample and the scanner
    ''' sample. The cursor label's glyph comes from UFOsizeSampleDisp.
    ''' </summary>
    Private Sub HScrollBar_Opacity4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_Opacity4.Scroll
        Label_Opacity4.Text = HScrollBar_Opacity4.Value.ToString
        opacity4 = HScrollBar_Opacity4.Value
        LabelCursorSample.BackColor = Color.FromArgb(CInt(opacity4 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
        LabelCursorSample.ForeColor = Color.FromArgb(CInt(opacity4 * 2.55), CursorForeColor.R, CursorForeColor.G, CursorForeColor.B)
        LabelMovCsrSmpl.BackColor = Color.FromArgb(CInt(opacity4 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
        LabelScannerCursorMoveSample.BackColor = Color.FromArgb(CInt(opacity4 * 2.55), CursorColor.R, CursorColor.G, CursorColor.B)
    End Sub
    Private Sub HScrollBar_Opacity5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_Opacity5.Scroll
        Label_Opacity5.Text = HScrollBar_Opacity5.Value.ToString
        opacity5 = HScrollBar_Opacity5.Value
        ' The line alpha is the average of the two opacities. With opacity2 at 60 and opacity5 at
        ' 20, (60 + 20) / 2 = 40, and 40 * 2.55 = 102.
        LabelAreaLineSample.BackColor = Color.FromArgb(CInt((opacity2 + opacity5) / 2 * 2.55), AreaLineColor.R, AreaLineColor.G, AreaLineColor.B)

        AreaMsgColoring()
    End Sub
    ''' <summary>
    ''' opacity6 sets only the macro sample's alpha.
    ''' </summary>
    Private Sub HScrollBar_Opacity6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar_Opacity6.Scroll
        Label_Opacity6.Text = HScrollBar_Opacity6.Value.ToString
        opacity6 = HScrollBar_Opacity6.Value

        LabelMacroSample.BackColor = Color.FromArgb(CInt(opacity6 * 2.55), MacroColor.R, MacroColor.G, MacroColor.B)
    End Sub


    ''' <summary>
    ''' Fills settei and then calls settingsInn. If settei_init.xml cannot be read, it sets
    ''' FuseiBoushi and returns without calling settingsInn.
    ''' </summary>
    Private Sub ReadSetteiXML()
        If Not Initialized Then Exit Sub
        Dim fileExists As Boolean = False
        ' LoadFromXmlFile reports through fileExists whether a saved settings file was found.
        Settings.LoadFromXmlFile(fileExists)
        If fileExists Then
            ' When a saved file exists, settei is resized to that array's length and filled with a
            ' copy of its elements.
            ReDim settei(Settings.Instance.Settei.Length - 1)
            Settings.Instance.Settei.CopyTo(settei, 0)
        Else


            Dim ds As New DataSet("設定")
            Dim t0 As DataTable = ds.Tables.Add("settings")
            ' Makes one string column per existing settei element, named 値0, 値1 and so on, so
            ' settei must already be allocated with the expected length.
            For cnt As Integer = 0 To settei.Length - 1
                t0.Columns.Add("値" & cnt.ToString, Type.GetType("System.String"))
            Next

            '起動時読み込み固定設定 settei_init.xml
            Dim configPath As String
            ' The fallback file is FILES\settei_init.xml under the company and product folder in
            ' the user's roaming application data.
            configPath = IO.Path.Combine( _
                Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _
                Application.CompanyName & "\" & Application.ProductName & "\FILES")

            Dim settingsPath As String = configPath & "\settei_init.xml"
            Dim reader0 As System.IO.StreamReader = Nothing
            Try
                ' Encoding.Default reads the file in the system's ANSI code page.
                reader0 = New System.IO.StreamReader(settingsPath, System.Text.Encoding.Default)
                ds.ReadXml(reader0)
            Catch ex As Exception
                ' Any failure to open or parse the file stops here: the user sees an error and
                ' FuseiBoushi is set.
                System.Windows.Forms.MessageBox.Show("必要なファイルがありません。" & vbCrLf & "ＵＦＯカーソルは起動できません。", "不正な起動方法です", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                FuseiBoushi = True
                Exit Sub
            Finally
                If reader0 IsNot Nothing Then
                    reader0.Close()
                End If
            End Try

            reader0.Close()


            reader0.Dispose()

            ' Column index i is copied into settei(i). A null cell keeps the value already in
            ' settei, and when there are several rows the last row wins.
            For Each row As DataRow In t0.Rows
                For index As Integer = 0 To t0.Columns.Count - 1
                    If Not row.IsNull(index) Then settei(index) = CStr(row(index))
                Next
            Next

            t0.Dispose()
            ds.Dispose()
        End If

        ' Reached from both branches, so settingsInn always sees a filled settei.
        settingsInn()

    End Sub
#End Region
End Class
