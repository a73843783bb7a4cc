' Shows the characters of a chosen font in the DGVEx_PUA grid and describes the current or hovered
' cell. Column 0 holds a row label that is drawn into the row header. For a cell, the code builds
' its Unicode code, decimal value, Shift_JIS code and description into labels, a tooltip and the
' large LabelPUA preview. Choosing a font, from ListBoxFonts or in the other mode from
' ComboBoxFonts, goes through Tab4_Disp. Tab4_Disp applies the font, looks the name up in
' EUDC_Link to show whether a linked file exists, and ends with PUAcurrent. Button1 and Button2
' register, change or remove that link and then call Tab4_Disp again so the indicators follow.
' CheckBoxMode swaps which controls are visible and docked, and mouse enter/leave handlers move
' keyboard focus so Ctrl+C reaches the grid.
Imports System.IO
Imports System.Xml.Serialization
Imports Microsoft.Win32
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleared by Tab4_Disp on every font change, before the linked file's descriptions are read
    ''' again.
    ''' </summary>
    Private DescDic As New Dictionary(Of String, String)
    ''' <summary>
    ''' Set by Tab4_Disp to the linked file's name without folder or extension, but only when that
    ''' file exists; the other branches leave the previous value in place.
    ''' </summary>
    Private CurrentEudcFileName As String
    ''' <summary>
    ''' While True, the cell hover handlers return at once, so no highlight is applied or restored.
    ''' </summary>
    Private DgvMouseCursorPassing As Boolean

    ''' <summary>
    ''' Background colour of the hovered cell, saved by CellMouseEnter before it paints the cell
    ''' OrangeRed and written back by CellMouseLeave; the restore is skipped when this equals Black.
    ''' </summary>
    Private BC As Color
    ''' <summary>
    ''' Either "UP" or "DOWN", set by whichever LabelPUA size button was pressed; Timer2 reads it to
    ''' know which step to repeat.
    ''' </summary>
    Private UpDown As String


#Region "EUDC 登録リンク"



    ' Groud Cell Custom ... Fill zero data.
    Private Sub DGVEx_PUA_CellPainting(sender As Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DGVEx_PUA.CellPainting
        Dim dgv As DataGridView = CType(sender, DataGridView)
        ' Only row header cells pass: the header column has index -1, and the column header row
        ' (RowIndex -1) is excluded.
        If e.ColumnIndex < 0 And e.RowIndex >= 0 Then
            'セルを描画する
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)
            '目的の矩形を取得する
            Dim rect As Rectangle = e.CellBounds
            '上下左右に２ピクセルずつ内部に狭くする
            rect.Inflate(-2, -2)

            'セルに表示する文字列
            TextRenderer.DrawText(e.Graphics, dgv(0, e.RowIndex).Value.ToString, e.CellStyle.Font, rect, e.CellStyle.ForeColor, _
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            ' Marking the event handled stops the grid from painting its own header content over
            ' the column-0 label just drawn.
            e.Handled = True
        End If
    End Sub

    Private Sub DGVEx_PUA_MouseEnter(sender As Object, e As System.EventArgs) Handles DGVEx_PUA.MouseEnter
        'キーボード入力情報（Ctrl+C）をメインフォームで拾うため、
        'PUA表示のメインのDataGridViewにフォーカスセットする
        DGVEx_PUA.Select()
    End Sub

    ''' <summary>
    ''' Leaving the grid rebuilds the display for the current cell, replacing any hover text, and
    ''' moves focus away so the grid stops taking keys.
    ''' </summary>
    Private Sub DGVEx_PUA_MouseLeave(sender As Object, e As System.EventArgs) Handles DGVEx_PUA.MouseLeave
        PUAcurrent()
        CheckBoxMode.Select()
    End Sub

    Private Sub DGVEx_PUA_CurrentCellChanged(sender As Object, e As System.EventArgs) Handles DGVEx_PUA.CurrentCellChanged
        PUAcurrent()
    End Sub

    ''' <summary>
    ''' Builds the code texts, tooltip and preview for the grid's current cell; called on
    ''' current-cell change, on mouse leave and at the end of Tab4_Disp.
    ''' </summary>
    Private Sub PUAcurrent()
        '=============================================
        ' Cell Current
        '=============================================
        Dim dgv As DataGridView = Me.DGVEx_PUA
        If dgv.CurrentCell Is Nothing Then
            Exit Sub
        End If
        Dim col_ As Integer = dgv.CurrentCell.ColumnIndex
        Dim row_ As Integer = dgv.CurrentCell.RowIndex
        If col_ < 0 Or row_ < 0 Then
            Exit Sub
        End If
        ' Column 0 only carries the row label shown in the header, so it has no character to
        ' describe.
        If col_ = 0 Then
            Exit Sub
        End If
        Dim str As String
        Dim strU = "", strUd = "", strJis = "", strU2 As String = ""
        ' A Nothing value compares equal to "" in VB, so null and empty cells both take the
        ' placeholder branch.
        str = dgv(col_, row_).Value
        If str <> "" Then
            ' Example: a cell holding U+E000 gives AscW 57344, Hex "E000", so strU is "U+E000" and
            ' strUd shows decimal=57344.
            strU2 = Hex(AscW(str)).PadLeft(4, "0"c)
            strU = "U+" & strU2
            strUd = "  (decimal=" & AscW(str) & ")"

            ' Plain string comparison, valid here because both sides are "U+" plus four upper-case
            ' hex digits: "U+E757" passes, "U+E758" gets "-" with no Shift_JIS lookup.
            If strU <= "U+E757" Then
                'SJIS
                strJis = GetCodeCHRtoSJIS(str)
            Else
                strJis = "  -  "
            End If
        Else
            strU = "  -  "
            strUd = "  (decimal= - )"
            strJis = "  -  "
        End If

        '---------------------------------------------------------------
        ' [Unicode ⇒ ShiftJIS ]
        ' No description
        ShowUserDescription(strU2)
        ' The description is read back from the label that ShowUserDescription has just updated;
        ' for an empty cell strU2 is "".
        Dim desc As String = Label_Description.Text

        Dim Ftitle As String = "Font : " & dgv.DefaultCellStyle.Font.Name
        Dim fsizeTitle As String = "Size : "
        Dim fsize = fsizeTitle & dgv.DefaultCellStyle.Font.Size.ToString("0.0")
        ' Unlike CellMouseEnter, the Shift_JIS line is always included here, whatever the default
        ' code page.
        str = "Unicode : " & strU & vbNewLine & strUd & vbNewLine & "Shift_JIS : " & strJis

        dgv(col_, row_).ToolTipText = _
        str & vbNewLine & Ftitle & vbNewLine & fsize & vbNewLine & desc
        ToolTip1.SetToolTip(Label_Unicode, str)
        ToolTip1.SetToolTip(Label_ShiftJIS, str)

        '------------------------------------------------
        ' Current Cell. → tag ... Disp.
        LabelPUA.Tag = _
        str & vbNewLine & Ftitle & vbNewLine & fsizeTitle & vbNewLine & desc

        ' The Tag set above stops the size entry at "Size : " with no number; LabelPUA_MouseEnter
        ' fills in the label's own font size when its tooltip appears.
        Label_Unicode.Text = strU
        Label_Unicode.Refresh()
        Label_ShiftJIS.Text = strJis
        Label_ShiftJIS.Refresh()

        LabelPUA.Text = dgv.CurrentCell.Value.ToString
        LabelPUA.Refresh()
    End Sub

    '-------------------------------------------------------------
    ' Mouse Over
    Private Sub DGVEx_PUA_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_PUA.CellMouseEnter
        ' Ignored until form setup has finished.
        If Initialized = False Then Exit Sub
        If DgvMouseCursorPassing = True Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col_ As Integer = e.ColumnIndex
        Dim row_ As Integer = e.RowIndex
        If col_ < 0 Or row_ < 0 Then
            Exit Sub
        End If
        If col_ = 0 Then
            Exit Sub
        End If

        ' Same text building as PUAcurrent, but for the cell under the mouse; the grid's current
        ' cell is not changed.
        Dim str As String
        Dim strU = "", strUd = "", strJis = "", strU2 As String = ""
        str = dgv(col_, row_).Value
        If str <> "" Then
            strU2 = Hex(AscW(str)).PadLeft(4, "0"c)
            strU = "U+" & strU2
            strUd = "  (decimal=" & AscW(str) & ")"
            If strU <= "U+E757" Then
                'SJIS
                strJis = GetCodeCHRtoSJIS(str)
            Else
                strJis = "  -  "
            End If
        Else
            strU = "  -  "
            strUd = "  (decimal= - )"
            strJis = "  -  "
        End If

        '---------------------------------------------------------------
        ' [Unicode ⇒ ShiftJIS ]
        ' No description
        ShowUserDescription(strU2)
        Dim desc As String = Label_Description.Text

        Dim Ftitle As String = "Font : " & dgv.DefaultCellStyle.Font.Name
        Dim fsizeTitle As String = "Size : "
        Dim fsize = fsizeTitle & dgv.DefaultCellStyle.Font.Size.ToString("0.0")
        str = "Unicode : " & strU & vbNewLine & strUd
        ' The Shift_JIS line is only shown when the default code page is 932.
        If Settings.DefaultCodePage() = "932" Then
            str = str & vbNewLine & "Shift_JIS : " & strJis
        End If

        dgv(col_, row_).ToolTipText = _
        str & vbNewLine & Ftitle & vbNewLine & fsize & vbNewLine & desc
        '
        ToolTip1.SetToolTip(Label_Unicode, str)
        ToolTip1.SetToolTip(Label_ShiftJIS, str)

        '
        ' Current Cell. → tag ... Disp.
        LabelPUA.Tag = _
        str & vbNewLine & Ftitle & vbNewLine & fsizeTitle & vbNewLine & desc

        Label_Unicode.Text = strU
        Label_Unicode.Refresh()
        Label_ShiftJIS.Text = strJis
        Label_ShiftJIS.Refresh()
        LabelPUA.Text = dgv(col_, row_).Value
        LabelPUA.Refresh()
        '
        If dgv(col_, row_).Value <> "" Then
            ' Only non-empty cells are highlighted, which matches CellMouseLeave restoring only
            ' non-empty cells.
            BC = dgv(col_, row_).Style.BackColor
            dgv(col_, row_).Style.BackColor = Color.OrangeRed
        End If
        ' The tooltip set above is wiped when the hint box is off; the labels and preview are
        ' still updated.
        If CheckBoxHINT2.Checked = False Then
            dgv(col_, row_).ToolTipText = ""
        End If
    End Sub
    '
    'マウス右クリック
    Private Sub DGVEx_PUA_CellMouseDown(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DGVEx_PUA.CellMouseDown
        ' Runs for every mouse button, not only the right one.
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col_ As Integer = e.ColumnIndex
        Dim row_ As Integer = e.RowIndex
        ' A press on a header or outside the cells disables the context menu so it cannot act on
        ' no cell.
        If col_ < 0 Or row_ < 0 Then
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If
        ' Making the pressed cell current raises CurrentCellChanged, and so PUAcurrent, so the
        ' context menu and Ctrl+C work on the clicked cell.
        ContextMenuStrip1.Enabled = True
        '
        '
        dgv.CurrentCell = dgv(col_, row_)

    End Sub
    '
    '------------------------------------------
    Private Sub DGVEx_PUA_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGVEx_PUA.CellMouseLeave
        If Initialized = False Then Exit Sub
        If DgvMouseCursorPassing = True Then Exit Sub
        If BC = Color.Black Then Exit Sub
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col_ As Integer = e.ColumnIndex
        Dim row_ As Integer = e.RowIndex
        If col_ < 0 Or row_ < 0 Then
            Exit Sub
        End If
        ' Empty cells were never highlighted, so they keep the ControlLight colour that
        ' RowPrePaint gives them.
        If dgv(col_, row_).Value <> "" Then
            dgv(col_, row_).Style.BackColor = BC
        End If

    End Sub

    '
    '---------------------------------------
    Private Sub DGVEx_PUA_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DGVEx_PUA.KeyDown
        ' Control.ModifierKeys reads the live keyboard state; the value copied is the current
        ' cell's, which may differ from the hovered cell.
        If e.KeyCode = Keys.C AndAlso (Control.ModifierKeys And Keys.Control) = Keys.Control Then
            System.Windows.Forms.Clipboard.SetDataObject(DGVEx_PUA.CurrentCell.Value)
        End If
    End Sub
    '
#End Region

    '
#Region "Change Font Size of LabelPUA"

    Private Sub LabelPUA_MouseEnter(sender As Object, e As System.EventArgs) Handles LabelPUA.MouseEnter
        ' Tag comes from PUAcurrent or CellMouseEnter; with an 80 pt label, "Size : " becomes
        ' "Size : 80.0".
        Dim str As String = LabelPUA.Tag.ToString
        str = str.Replace("Size : ", "Size : " & LabelPUA.Font.Size.ToString("0.0"))
        ToolTip1.SetToolTip(LabelPUA, "■クリックで色反転■" & vbNewLine & str)
    End Sub
    '
    '--
    Private Function GetCodeCHRtoSJIS(ByVal chr As String) As String
        ' Asc converts through the ANSI code page, so this is a Shift_JIS code only under code
        ' page 932; Substring keeps the last four hex digits and drops any higher ones Hex
        ' returns.
        Dim code As String = Hex(Asc(chr)).PadLeft(4, "0"c)
        code = "0x" & code.Substring(code.Length - 4, 4)
        Return code
    End Function
    '--
    Private Function GetCodeUCDtoSJIS(ByVal ucd As String) As String
        ' Expects bare hex digits such as "E000", with no "U+" or "0x" prefix.
        Dim chr As String = ChrW(CInt("&H" & ucd))
        Dim code As String = Hex(Asc(chr)).PadLeft(4, "0"c)
        code = code.Substring(code.Length - 4, 4)
        ' String comparison over four upper-case hex digits: only codes from F040 to F9FC are
        ' returned with "0x", everything else as "-".
        If ("F040" <= code) And (code <= "F9FC") Then
            code = "0x" & code
        Else
            code = "-"
        End If
        Return code
    End Function
    '--
    Private Function GetCodeSJIStoUCD(ByVal jcd As String) As String
        ' Accepts the code with or without the "0x" that GetCodeCHRtoSJIS adds.
        If jcd.StartsWith("0x") Then jcd = jcd.Replace("0x", "")
        Dim chr_ As String = Chr(CInt("&H" & jcd))
        ' Returns at least four upper-case hex digits with no "U+" prefix.
        Dim code As String = Hex(AscW(chr_)).PadLeft(4, "0"c)
        Return code
    End Function

    Private Sub ButtonLBLUP_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLUP.MouseDown
        ' One step happens at once, and Timer1 then waits before auto-repeat starts.
        UpDown = "UP"
        LBLsizeUP()
        Timer1.Start()
    End Sub

    Private Sub ButtonLBLUP_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLUP.MouseUp
        ' Releasing the button stops both the waiting phase and the repeating phase.
        Timer1.Stop()
        Timer2.Stop()
    End Sub

    Private Sub ButtonLBLDN_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLDN.MouseDown
        UpDown = "DOWN"
        LBLsizeDOWN()
        Timer1.Start()
    End Sub

    Private Sub ButtonLBLDN_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonLBLDN.MouseUp
        Timer1.Stop()
        Timer2.Stop()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 fires only once per press: it stops itself and hands over to Timer2, which
        ' repeats the step until MouseUp.
        Timer1.Stop()
        Timer2.Start()
    End Sub

    Private Sub ButtonLBLnm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonLBLnm.Click
        DGVsizeNORMAL()
        LBLsizeNORMAL()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As System.EventArgs) Handles Timer2.Tick
        If UpDown = "UP" Then
            LBLsizeUP()
        Else
            LBLsizeDOWN()
        End If
    End Sub

    Private Sub LBLsizeUP()
        Dim font_ As Font = LabelPUA.Font
        Dim nsize As Single = font_.Size
        ' Steps of 2 from the 80 pt default end at 500 going up; going down they stop at 4, since
        ' 6 > 5 allows one more step.
        If nsize < 500 Then
            nsize = nsize + 2
            ' The new font is always Regular, so any bold or italic style is dropped.
            LabelPUA.Font = New Font(font_.Name, nsize, FontStyle.Regular)
            LabelPUA.Refresh()
        End If
        font_.Dispose()
    End Sub

    Private Sub LBLsizeDOWN()
        Dim font_ As Font = LabelPUA.Font
        Dim nsize As Single = font_.Size
        If nsize > 5 Then
            nsize = nsize - 2
            LabelPUA.Font = New Font(font_.Name, nsize, FontStyle.Regular)
            LabelPUA.Refresh()
        End If
        font_.Dispose()
    End Sub

    Private Sub LBLsizeNORMAL()
        Dim font_ As Font = LabelPUA.Font
        ' 80 pt is the size LabelPUA returns to on reset.
        Dim nsize As Single = 80
        LabelPUA.Font = New Font(font_.Name, nsize, FontStyle.Regular)
        LabelPUA.Refresh()
        font_.Dispose()
    End Sub

    Private Sub ButtonDGVUP_Click(sender As Object, e As System.EventArgs) Handles ButtonDGVUP.Click
        DGVsizeUP()
    End Sub

    Private Sub ButtonDGVDN_Click(sender As Object, e As System.EventArgs) Handles ButtonDGVDN.Click
        DGVsizeDOWN()
    End Sub

    Private Sub DGVsizeUP()
        Dim font_ As Font = DGVEx_PUA.DefaultCellStyle.Font
        Dim nsize As Single = font_.Size
        If nsize < 500 Then
            ' Steps of 1 from the 16 pt default reach 500 at most and 5 at least.
            nsize = nsize + 1
            DGVEx_PUA.DefaultCellStyle.Font = New Font(font_.Name, nsize, FontStyle.Regular)
            DGVEx_PUA.Refresh()
        End If
        font_.Dispose()
    End Sub

    Private Sub DGVsizeDOWN()
        Dim font_ As Font = DGVEx_PUA.DefaultCellStyle.Font
        Dim nsize As Single = font_.Size
        If nsize > 5 Then
            nsize = nsize - 1
            DGVEx_PUA.DefaultCellStyle.Font = New Font(font_.Name, nsize, FontStyle.Regular)
            DGVEx_PUA.Refresh()
        End If
        font_.Dispose()
    End Sub

    Private Sub DGVsizeNORMAL()
        Dim font_ As Font = DGVEx_PUA.DefaultCellStyle.Font
        ' 16 pt is the grid's reset size.
        Dim nsize As Single = 16
        DGVEx_PUA.DefaultCellStyle.Font = New Font(font_.Name, nsize, FontStyle.Regular)
        DGVEx_PUA.Refresh()
        font_.Dispose()
    End Sub

#End Region

    Private Sub ListBoxFonts_MouseEnter(sender As Object, e As System.EventArgs) Handles ListBoxFonts.MouseEnter
        ' Same focus pattern as the grid: the list takes focus on hover and gives it to
        ' CheckBoxMode on leave.
        ListBoxFonts.Select()
    End Sub

    Private Sub ListBoxFonts_MouseLeave(sender As Object, e As System.EventArgs) Handles ListBoxFonts.MouseLeave
        CheckBoxMode.Select()
    End Sub

    Private Sub ListBoxFonts_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBoxFonts.SelectedIndexChanged
        ' Choosing a font in the list shows it and its link state right away.
        Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
    End Sub

    '
#Region "フォントリスト"

    '共有’ディレクトリの変更があったときにフォントリストを取得
    Private Sub Tab4_Disp(ByVal fn As String)
        ' set Font PUA
        Dim ft As System.Drawing.Font
        ' Only the family changes; the grid and the label keep their current size and style.
        ft = New System.Drawing.Font(fn, DGVEx_PUA.DefaultCellStyle.Font.Size, DGVEx_PUA.DefaultCellStyle.Font.Style)
        DGVEx_PUA.DefaultCellStyle.Font = ft

        ft = New System.Drawing.Font(fn, LabelPUA.Font.Size, LabelPUA.Font.Style)
        LabelPUA.Font = ft
        LabelPUA.Refresh()
        ' Descriptions of the previous font are dropped so they cannot show for the new one.
        DescDic.Clear()
        Label_Description.Text = ""
        Label_Description.Refresh()

        Dim fileName As String = ""
        ' With no link table, the indicator labels and Button1 keep their previous text; only the
        ' cell info is rebuilt.
        If EUDC_Link Is Nothing Then
            Label_IndicatorEudc.Refresh()
            Label_EudcFileName.Refresh()
            PUAcurrent()
            Exit Sub
        End If
        ' Each entry pairs a font name (index 0) with a file path (index 1); the first match wins.
        For i = 0 To EUDC_Link.Length - 1
            If fn = EUDC_Link(i)(0) Then
                fileName = EUDC_Link(i)(1)
                Exit For
            End If
        Next
        If fileName <> "" Then
            '=== ExistCheck, Read(once) ====
            If File.Exists(fileName) Then
                Label_IndicatorEudc.Text = "● 「指定したフォントにリンクする」 が有効です"
                CurrentEudcFileName = IO.Path.GetFileNameWithoutExtension(fileName)
                ReadUserDescriptions()
            Else
                Label_IndicatorEudc.Text = "▲ 「指定したフォントにリンクする」 は無効です"
            End If
            ' The name is shown whether or not the file exists, so the label shows "-" only when
            ' the font has no entry at all; Button1_Click relies on this.
            Label_EudcFileName.Text = IO.Path.GetFileNameWithoutExtension(fileName)
            '
            DirectoryVisualizer(fileName)
            '
            ToolTip1.SetToolTip(Label_IndicatorEudc, fileName)
            ToolTip1.SetToolTip(Label_EudcFileName, fileName)

            Button1.Text = "変更/解除"

        Else
            '=== Indicator ====
            Label_IndicatorEudc.Text = "○ 「指定したフォントにリンクする」 は無効です"
            Label_EudcFileName.Text = "-"
            ToolTip1.SetToolTip(Label_IndicatorEudc, "")
            ToolTip1.SetToolTip(Label_EudcFileName, "")
            Button1.Text = "登録"

        End If

        ' After the indicators, PUAcurrent rebuilds the current cell's tooltip so the font name in
        ' it matches the new font.
        Label_IndicatorEudc.Refresh()
        Label_EudcFileName.Refresh()
        '----------------------------------------------------
        PUAcurrent()
    End Sub

    Private Sub LabelPUA_Click(sender As Object, e As System.EventArgs) Handles LabelPUA.Click
        ' Any back colour other than Black switches to black-on-white inverted, white text on
        ' black.
        If LabelPUA.BackColor = Color.Black Then
            LabelPUA.BackColor = Color.White
            LabelPUA.ForeColor = Color.Black
        Else
            LabelPUA.BackColor = Color.Black
            LabelPUA.ForeColor = Color.White
        End If
        LabelPUA.Refresh()
    End Sub

    Private Sub RadioButton_codes_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton_Unicode.CheckedChanged, RadioButton_ShiftJIS.CheckedChanged
        If Initialized = False Then Exit Sub
        ' The grid is rebuilt for the chosen code system, and TrackBar2 is set to its top value
        ' for that system: 24 for Unicode, 9 for Shift_JIS.
        If RadioButton_Unicode.Checked Then
            CreatePUA_Unicode()
            TrackBar2.Maximum = 24
            TrackBar2.Value = 24
        Else
            CreatePUA_ShiftJIS()
            TrackBar2.Maximum = 9
            TrackBar2.Value = 9
        End If
        '
        TrackBar2.LargeChange = 1
        '
        Label_Track2Value.Text = (TrackBar2.Maximum - TrackBar2.Value + 1).ToString
        ' Label shows Maximum − Value + 1: at 24 of 24 it reads 1, at 20 it reads 5.
        Label_Track2Value.Refresh()
    End Sub
    '
    '---------------------------------------------------------------------------------------------
    ' grid10x10 cell ... backcolor (PUA cell).
    Private Sub DGVEx_PUA_RowPrePaint(sender As Object, e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DGVEx_PUA.RowPrePaint
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim Nf_Index As Integer = dgv.FirstDisplayedScrollingRowIndex
        ' Covers only the visible rows; the partly shown last row is counted only once the grid is
        ' scrolled off its first row.
        Dim DCount As Integer = dgv.DisplayedRowCount(Nf_Index <> 0)
        For i = Nf_Index To Nf_Index + DCount - 1
            If i > dgv.Rows.Count Then
                Exit For
            End If
            For j = 0 To dgv.Columns.Count - 1
                ' Empty and Nothing cells are greyed; this pass recolours every visible row on
                ' each row prepaint, not just e.RowIndex, and never resets non-empty cells.
                If dgv(j, i).Value = "" Then
                    dgv(j, i).Style.BackColor = Color.FromKnownColor(KnownColor.ControlLight)
                End If
            Next
        Next
    End Sub
    '
#End Region

#Region "EUDC_regist"
    '*****************************************************************
    '     Eudc functions
    '*****************************************************************

    '-----------------------------------------------------------------
    '   登録
    '-----------------------------------------------------------------
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        Dim fn As String = Label_EudcFileName.Text
        Dim PrcTitle As String = ""
        ' "-" is what Tab4_Disp shows for a font with no link entry, so it means "not yet
        ' registered".
        If Label_EudcFileName.Text = "-" Then
            '   登録
            PrcTitle = "登録"
            EUDC_regist(ListBoxFonts.SelectedItem.ToString)
        Else
            '   削除 / 再登録
            Dim ret As DialogResult = MessageBox.Show("このフォントには外字ファイルとのリンクが登録されています。" & vbNewLine & vbNewLine _
            & "　このリンクを解除しますか？" & vbNewLine & vbNewLine _
            & "はい　 → このリンクを解除する" & vbNewLine _
            & "いいえ → リンクの変更（外字ファイルの選択）へ進む", "処理の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
            ' Yes removes the link, No goes on to change it, Cancel stops; No is the default
            ' button.
            Select Case ret
                Case DialogResult.Yes
                    ' Yes ボタンがクリックされたときの処理
                    PrcTitle = "解除"
                    EUDC_remove(ListBoxFonts.SelectedItem.ToString)
                Case DialogResult.No
                    PrcTitle = "変更"
                    EUDC_replace(ListBoxFonts.SelectedItem.ToString)
                Case DialogResult.Cancel
                    MessageBox.Show("変更/解除の処理はキャンセルされました。", "処理不成立", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
            End Select
        End If
        '----------------------------------------------
        ' ListBoxFonts.SelectedItem　で Tab4_Disp リフレッシュのため
        If ListBoxFonts.Items.Count > 0 Then
            ' Re-running Tab4_Disp updates the indicator, file name and button text after the
            ' change.
            Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
        End If
    End Sub
    '
#End Region

#Region "Combobox and LinkButton"
    '
    ' Button2.Text　... 登録/変更/解除
    Private Sub Button2_Click(sender As Object, e As System.EventArgs) Handles Button2.Click
        Dim Xrow As Integer = DataGridViewExEUDC.CurrentCell.RowIndex
        Dim fn As String = CStr(DataGridViewExEUDC(1, Xrow).Value)
        Dim PrcTitle As String = ""

        ' Button2.Text　... 登録/変更/解除
        If Button2.Text = "登録" Then
            PrcTitle = "登録"
            EUDC_regist(ComboBoxFonts.SelectedItem.ToString) 'fn ... from DataGridViewExEUDC ... not selected.
        Else
            Dim ret As DialogResult = MessageBox.Show("このフォントには外字ファイルとのリンクが登録されています。" & vbNewLine & vbNewLine _
                & "　このリンクを解除しますか？" & vbNewLine & vbNewLine _
                & "はい　 → このリンクを解除する" & vbNewLine _
                & "いいえ → リンクの変更（外字ファイルの選択）へ進む", "処理の確認", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button2)
            Select Case ret
                Case DialogResult.Yes
                    ' Yes ボタンがクリックされたときの処理
                    PrcTitle = "解除"
                    EUDC_remove(ComboBoxFonts.SelectedItem.ToString) 'fn ... from DataGridViewExEUDC ... not selected.
                Case DialogResult.No
                    PrcTitle = "変更"
                    EUDC_replace(ComboBoxFonts.SelectedItem.ToString) 'fn ... from DataGridViewExEUDC ... not selected.
                Case DialogResult.Cancel
                    MessageBox.Show("変更/解除の処理はキャンセルされました。", "処理不成立", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Exit Sub
            End Select
        End If
        '----------------------------------------------
        ' ListBoxFonts.SelectedItem　で Tab4_Disp リフレッシュのため
        If ListBoxFonts.Items.Count > 0 Then
            ' The refresh uses the combo box font, the one just processed.
            Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
        End If
    End Sub
    '
#End Region

#Region "Mode Change . Checkbox"

    Private Sub CheckBoxMode_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxMode.CheckedChanged
        ModeChange()
    End Sub

    '
    Private Sub ModeChange()
        Dim FontsSelected As String = ""
        ' The combo selection is captured before the switch so it can be carried over to the list
        ' box.
        If ComboBoxFonts.Items.Count > 0 Then
            FontsSelected = ComboBoxFonts.SelectedItem.ToString
        End If
        ' Unchecked is font-list mode; checked is link-file mode.
        If CheckBoxMode.Checked = False Then
            CheckBoxMode.Text = "フォントから" & vbNewLine & "選択"
            ' setting
            TableLayoutPanelEUDC.Visible = False
            TableLayoutPanelEUDC.Dock = DockStyle.None

            DataGridViewExEUDC.Enabled = False
            DataGridViewExEUDC.Visible = False

            ComboBoxFonts.Enabled = False
            ComboBoxFonts.Visible = False
            Button2.Visible = False
            TableLayoutPanel_IndicatorFont.Visible = False
            TableLayoutPanel_IndicatorFont.Dock = DockStyle.None
            ListBoxFonts.Visible = True
            ListBoxFonts.Enabled = True
            ListBoxFonts.Dock = DockStyle.Fill
            TableLayoutPanel_IndicatorSelect.Visible = True
            TableLayoutPanel_IndicatorSelect.Dock = DockStyle.Fill
            Label_EudcFileName.Visible = True
            Button1.Visible = True
            If ListBoxFonts.SelectedItem <> Nothing Then
                Tab4_Disp(ListBoxFonts.SelectedItem.ToString)
            End If
            ' Setting SelectedIndex raises SelectedIndexChanged, which runs Tab4_Disp for the
            ' carried-over font.
            If FontsSelected <> "" Then
                For i = 0 To ListBoxFonts.Items.Count - 1
                    If ListBoxFonts.Items(i).ToString = FontsSelected Then
                        ' set selectedIndex
                        ListBoxFonts.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
        Else
            ' Link-file mode: the list-box controls are hidden and the combo, file grid and
            ' Button2 are shown.
            CheckBoxMode.Text = "外字ファイル" & vbNewLine & "から選択"
            ListBoxFonts.Enabled = False
            ListBoxFonts.Visible = False
            ListBoxFonts.Dock = DockStyle.None
            TableLayoutPanel_IndicatorSelect.Visible = False
            TableLayoutPanel_IndicatorSelect.Dock = DockStyle.None
            Label_EudcFileName.Visible = False
            Button1.Visible = False
            '
            TableLayoutPanelEUDC.Visible = True
            TableLayoutPanelEUDC.Dock = DockStyle.Fill

            DataGridViewExEUDC.Visible = True
            DataGridViewExEUDC.Enabled = True
            ComboBoxFonts.Visible = True
            ComboBoxFonts.Enabled = True
            Button2.Visible = True
            TableLayoutPanel_IndicatorFont.Visible = True
            TableLayoutPanel_IndicatorFont.Dock = DockStyle.Fill
            '
            If ComboBoxFonts.Items.Count > 0 Then
                If ComboBoxFonts.SelectedItem <> Nothing Then
                    Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
                End If
            Else
                '
                GaijiFilesNothingProc()
            End If

        End If
    End Sub

    '
    ' ダミー・データグリッドセット
    ' default ... for GaijiFilesNothingProc()
    Private Sub GaijiFilesNothingProc()
        ' No 外字ファイル
        Button2.Text = "有効リンクなし"
        Button2.Refresh()
        ' The caption says there is no valid link and the button is disabled, so no register or
        ' change can start from it.
        Button2.Enabled = False

        ComboBoxFonts.Items.Clear()
        '
        Dim font_ As FontFamily
        Dim ifc As New System.Drawing.Text.InstalledFontCollection()
        Dim ff() As FontFamily
        ff = ifc.Families
        Dim i As Integer
        '
        For Each font_ In ff
            ' Only families with a Regular style are listed; the size routines here always build
            ' Regular fonts.
            If font_.IsStyleAvailable(FontStyle.Regular) Then
                With ComboBoxFonts
                    .Items.Add(font_.Name)
                End With
            End If
        Next

        For i = 0 To ComboBoxFonts.Items.Count - 1
            ' Preselects the system menu font; if it is not in the list, nothing is selected.
            If ComboBoxFonts.Items(i) = SystemInformation.MenuFont.Name Then
                ComboBoxFonts.SelectedIndex = i
                Exit For
            End If
        Next

        ' The grid and labels are shown in the menu font whatever the combo ends up selecting.
        Tab4_Disp(SystemInformation.MenuFont.Name) ' 0 のエラーが出力（すでに解決）
    End Sub
    '
    '
    Private Sub DataGridViewExEUDC_MouseEnter(sender As Object, e As System.EventArgs) Handles DataGridViewExEUDC.MouseEnter
        ' Same focus pattern as the other lists: focus on hover, back to CheckBoxMode on leave.
        DataGridViewExEUDC.Select()
    End Sub

    Private Sub DataGridViewExEUDC_MouseLeave(sender As Object, e As System.EventArgs) Handles DataGridViewExEUDC.MouseLeave
        CheckBoxMode.Select()
    End Sub

#End Region

    '
#Region "Components"
    '
#End Region

End Class
