' Event handlers for the form's external-character (EUDC) view. Hovering a row in the EUDC grid
' highlights it and shows its path. Selecting a row fills the font combo, and choosing a font
' there redraws the glyph tab. Character descriptions are loaded from embedded text resources and
' shown in a label. The trackbar and the private-use grid are kept scrolled together through the
' shared Scroller flag. A button rewrites the sample EUDC files and then reloads the link and font
' lists.
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Drawing.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 calls for bringing a window to the front and setting its show state.
    ''' </summary>
    Private Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hWnd As IntPtr) As Boolean
    Private Declare Function ShowWindow Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal nCmdShow As Integer) As Boolean

    ' 特定外字用の解説記載工事中辞書

    Dim HintEudcFileName As String

    ' EUDCファイルの初期インストールフォルダ
    ' EUDCリンク状態変数

    Dim Scroller As Boolean
    ' Blinker
    Dim blink As Integer

    ''' <summary>
    ''' Exits until Initialized is set, so events raised while the form is still being built do
    ''' nothing. Header cells have index -1 and are skipped. Column 2 of the hovered row holds the
    ''' text passed to DirectoryVisualizer and used as the tooltip, which is cleared again when
    ''' CheckBoxHINT2 is off.
    ''' </summary>
    Private Sub DataGridViewExEUDC_CellMouseEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewExEUDC.CellMouseEnter
        If Not Initialized Then Return
        Dim DGVE As DataGridView = DirectCast(sender, DataGridView)
        Dim col As Integer = e.ColumnIndex
        Dim Row As Integer = e.RowIndex
        If col < 0 Or Row < 0 Then Return
        DGVE.Rows(Row).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.GradientActiveCaption)
        Dim s As String = DGVE.Item(2, Row).Value.ToString
        If s <> "" Then DirectoryVisualizer(s)
        DGVE.Item(col, Row).ToolTipText = s
        If CheckBoxHINT2.Checked = False Then DGVE.Item(col, Row).ToolTipText = ""
    End Sub

    ''' <summary>
    ''' Undoes the highlight from CellMouseEnter by setting the row back to the window colour.
    ''' </summary>
    Private Sub DataGridViewExEUDC_CellMouseLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewExEUDC.CellMouseLeave
        If Not Initialized Then Return
        Dim DGVE As DataGridView = DirectCast(sender, DataGridView)
        Dim col As Integer = e.ColumnIndex
        Dim Row As Integer = e.RowIndex
        If col < 0 Or Row < 0 Then Return
        DGVE.Rows(Row).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Window)
    End Sub


    ''' <summary>
    ''' Column 0 of the selected row decides what the font combo offers. "☆" and "★" list every
    ''' installed family that has a Regular style and also appears in column 0 of DataGridViewEx1.
    ''' Button2 is enabled only for "☆". Any other mark lists, sorted, each EUDC_Link entry whose
    ''' second field equals this row's column 2 and whose third field is "●".
    ''' </summary>
    Private Sub DataGridViewExEUDC_CurrentCellChanged(sender As System.Object, e As System.EventArgs) Handles DataGridViewExEUDC.CurrentCellChanged
        Dim DGVE_EUDC As DataGridView = DirectCast(sender, DataGridView)
        Dim row As Integer
        If DGVE_EUDC.CurrentCell Is Nothing Then Return
        row = DGVE_EUDC.CurrentCell.RowIndex
        ComboBoxFonts.Items.Clear()
        Dim ff As FontFamily
        Dim ffList() As FontFamily
        Dim ifc As InstalledFontCollection
        Select Case DGVE_EUDC.Item(0, row).Value
            Case "☆"
                Button2.Text = "登録"
                Button2.Enabled = True
                ifc = New InstalledFontCollection
                ffList = ifc.Families
                For Each ff In ffList
                    If ff.IsStyleAvailable(FontStyle.Regular) = True Then
                        Dim i As Integer
                        For i = 0 To DataGridViewEx1.Rows.Count - 1
                            If DataGridViewEx1.Item(0, i).Value = ff.Name Then
                                ComboBoxFonts.Items.Add(DataGridViewEx1.Item(0, i).Value)
                                Exit For
                            End If
                        Next
                    End If
                Next
                ' The installed font collection holds system resources, so it is released once the
                ' names are copied.
                ifc.Dispose()
            Case "★"
                Button2.Text = "すべてのフォント"
                Button2.Enabled = False
                ifc = New InstalledFontCollection
                ffList = ifc.Families
                For Each ff In ffList
                    If ff.IsStyleAvailable(FontStyle.Regular) = True Then
                        Dim i As Integer
                        For i = 0 To DataGridViewEx1.Rows.Count - 1
                            If DataGridViewEx1.Item(0, i).Value = ff.Name Then
                                ComboBoxFonts.Items.Add(DataGridViewEx1.Item(0, i).Value)
                                Exit For
                            End If
                        Next
                    End If
                Next
                ifc.Dispose()
            Case Else
                Button2.Text = "変更/解除"
                Button2.Enabled = True
                Dim EudcList() As String = {}
                Dim i, j As Integer
                For i = 0 To EUDC_Link.Length - 1
                    If EUDC_Link(i)(1) = DGVE_EUDC.Item(2, row).Value AndAlso _
                     EUDC_Link(i)(2) = "●" Then
                        ' The array grows by one element for each match, and the new last slot
                        ' takes the font name.
                        ReDim Preserve EudcList(EudcList.Length)
                        EudcList(EudcList.Length - 1) = EUDC_Link(i)(0)
                    End If
                Next
                Array.Sort(EudcList)
                For j = 0 To EudcList.Length - 1
                    ComboBoxFonts.Items.Add(EudcList(j))
                Next
        End Select
        ' Selecting the first item raises SelectedIndexChanged, which redraws the glyph tab for
        ' that font.
        If ComboBoxFonts.Items.Count > 0 Then ComboBoxFonts.SelectedIndex = 0
    End Sub

    Private Sub ComboBoxFonts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxFonts.SelectedIndexChanged
        Tab4_Disp(ComboBoxFonts.SelectedItem.ToString)
    End Sub

    ''' <summary>
    ''' Adds entries to DescDic from the embedded resource chosen by CurrentEudcFileName. DescDic is
    ''' not cleared here, so each call adds to any earlier entries.
    ''' </summary>
    Private Sub ReadUserDescriptions()
        Dim sArray() As String
        Dim s, uhx, fontName, desc, code As String
        Dim accepted As Boolean
        Dim i As Integer
        Dim statics_ As String = ""       '特定外字用の解説記載状態
        Select Case CurrentEudcFileName
            Case "brabetro'sGaijiSample"
                statics_ = My.Resources.brabetro_sGaijiSample
            Case "RosettaCalcTokuteiGaiji"
                statics_ = My.Resources.RosettaCalcTokuteiGaiji
            Case "UniCharFinderSampleGaiji"
                statics_ = My.Resources.UniCharFinderSampleGaiji
        End Select

        ' Splitting on CR alone leaves the LF at the start of each later line, and the Trim below
        ' removes it.
        sArray = statics_.Split(CChar(vbCr))
        accepted = False
        s = ""
        fontName = ""
        desc = ""
        uhx = ""
        code = ""
        For i = 0 To sArray.Length - 1
            sArray(i) = sArray(i).Trim
            ' Lines starting with "#" are comments. A data line holds a 6-character code, then
            ' ";", then the description. For example, "U+E123;text" gives the key "E123" and the
            ' description "text".
            If sArray(i) <> "" AndAlso sArray(i).Substring(0, 1) <> "#" Then
                If sArray(i).Substring(6, 1) = ";" Then
                    s = sArray(i).Substring(0, 6)
                    desc = sArray(i).Substring(7, sArray(i).Length - 7)
                    accepted = True
                    If s.StartsWith("U+") Then
                        ' The codes are compared as strings. U+E000 to U+F8FF is the Unicode
                        ' Private Use Area, and only its four hex digits are kept as the key.
                        If "U+E000" <= s And s <= "U+F8FF" Then
                            s = s.Substring(2, 4)
                        Else
                            accepted = False
                        End If
                    ElseIf s.StartsWith("0x") Then
                        ' 0xF040 to 0xF9FC is the Shift_JIS user-defined area, and
                        ' GetCodeSJIStoUCD converts such a code to the Unicode key. Codes outside
                        ' both ranges are dropped.
                        If "0xF040" <= s And s <= "0xF9FC" Then
                            s = GetCodeSJIStoUCD(s)
                        Else
                            accepted = False
                        End If
                    Else
                        accepted = False
                    End If
                    If accepted Then
                        ' A repeated code is not rejected. Its new description is added on a new
                        ' line under the existing text, which the fontName variable briefly holds.
                        If DescDic.ContainsKey(s) Then
                            fontName = DescDic.Item(s)
                            DescDic.Remove(s)
                            DescDic.Add(s, fontName & vbCrLf & desc)
                        Else
                            DescDic.Add(s, desc)
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' The description label shows DescDic's text under the current EUDC file name, or is cleared
    ''' when the key is absent. Setting the text also updates the label's tooltip through
    ''' TextChanged.
    ''' </summary>
    Private Sub ShowUserDescription(uhx As String)
        If DescDic.ContainsKey(uhx) Then
            HintEudcFileName = CurrentEudcFileName
            Label_Description.Text = "Description : [ " & HintEudcFileName & " ]" & vbCrLf & DescDic.Item(uhx)
        Else
            HintEudcFileName = ""
            Label_Description.Text = ""
        End If
        Label_Description.Refresh()
    End Sub

    ' Label_Descriptionの状態を反映してポップアップ表示させるToolTipを設定する
    Private Sub Label_Description_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label_Description.TextChanged
        Me.ToolTip1.SetToolTip(Label_Description, Label_Description.Text)
    End Sub

    ''' <summary>
    ''' Focus on the trackbar hands scroll control to it, so DGVEx_PUA_Scroll ignores the grid
    ''' scrolls caused here and the two handlers do not drive each other.
    ''' </summary>
    Private Sub TrackBar2_Enter(sender As System.Object, e As System.EventArgs) Handles TrackBar2.Enter
        Scroller = False
    End Sub

    ''' <summary>
    ''' Turns the trackbar position into the first visible grid row. In Unicode mode each step is 16
    ''' rows counted down from 400, so position 0 gives row 384 and position 24 gives row 0.
    ''' Otherwise each step is 12 rows counted down from 120. The current cell keeps its offset
    ''' inside the visible rows, clamped to the grid.
    ''' </summary>
    Private Sub TrackBar2_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar2.Scroll
        If Scroller Then Exit Sub
        Dim delta As Integer = 0
        Dim col As Integer
        Dim pos As Integer = TrackBar2.Value
        Dim targetRow As Integer = DGVEx_PUA.CurrentCell.RowIndex - DGVEx_PUA.FirstDisplayedScrollingRowIndex
        col = DGVEx_PUA.CurrentCell.ColumnIndex
        If RadioButton_Unicode.Checked Then
            delta = 400 - (pos + 1) * 16
        Else
            delta = 120 - (pos + 1) * 12
        End If
        DGVEx_PUA.FirstDisplayedScrollingRowIndex = delta
        delta = delta + targetRow
        If delta < 0 Then delta = 0
        If delta > DGVEx_PUA.Rows.Count - 1 Then delta = DGVEx_PUA.Rows.Count - 1
        DGVEx_PUA.CurrentCell = DGVEx_PUA.Item(col, delta)

        ' The label counts from the other end: value Maximum shows 1.
        Label_Track2Value.Text = CStr(TrackBar2.Maximum - TrackBar2.Value + 1)
        Label_Track2Value.Refresh()
    End Sub

    ''' <summary>
    ''' Selecting on hover lets the wheel move the trackbar without a click, and Enter fires to set
    ''' Scroller to False.
    ''' </summary>
    Private Sub TrackBar2_MouseEnter(sender As System.Object, e As System.EventArgs) Handles TrackBar2.MouseEnter
        TrackBar2.Select()
    End Sub

    ''' <summary>
    ''' Focus on the grid gives scroll control back to it.
    ''' </summary>
    Private Sub DGVEx_PUA_Enter(sender As Object, e As System.EventArgs) Handles DGVEx_PUA.Enter
        Scroller = True
    End Sub

    ''' <summary>
    ''' The inverse of the trackbar mapping. In Unicode mode, first row 384 gives (400-384)/16-1 =
    ''' 0. Row 0 maps straight to Maximum. CInt rounds rows that fall between steps, and negative
    ''' results are clamped to 0.
    ''' </summary>
    Private Sub DGVEx_PUA_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles DGVEx_PUA.Scroll
        If Scroller = False Then Exit Sub
        Dim DGV_FDSI As Integer = DGVEx_PUA.FirstDisplayedScrollingRowIndex
        Dim delta As Integer = 0
        If DGV_FDSI = 0 Then
            delta = TrackBar2.Maximum
        Else
            If RadioButton_Unicode.Checked Then
                delta = CInt((400 - DGV_FDSI) / 16 - 1)
            Else
                delta = CInt((120 - DGV_FDSI) / 12 - 1)
            End If
            If delta < 0 Then delta = 0
        End If
        TrackBar2.Value = delta


        Label_Track2Value.Text = CStr(TrackBar2.Maximum - TrackBar2.Value + 1)
        Label_Track2Value.Refresh()
    End Sub


    ''' <summary>
    ''' Disables the menu when the grid's current cell is empty, so the copy item has nothing to act
    ''' on.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        Dim cms As ContextMenuStrip = DirectCast(sender, ContextMenuStrip)
        Dim ctl As Control = cms.SourceControl
        If ctl IsNot Nothing Then
            Dim dgv As DataGridView = DirectCast(ctl, DataGridView)
            If dgv.CurrentCell.Value = "" Then
                ContextMenuStrip1.Enabled = False
            Else
                ContextMenuStrip1.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected private-use cell's value to the clipboard.
    ''' </summary>
    Private Sub CtrlToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CtrlToolStripMenuItem.Click
        Clipboard.SetDataObject(DGVEx_PUA.CurrentCell.Value)
    End Sub

    Private Sub ButtonRosettGaiji_ReInstall_Click(sender As System.Object, e As System.EventArgs) Handles ButtonRosettGaiji_ReInstall.Click
        Dim b As Byte()
        Dim b2 As Byte()
        Dim result As DialogResult
        Dim sRe As String
        ' Only the .TTE file is checked. If it exists, the operation is treated as a reinstall:
        ' the warning defaults to Cancel and "再" is put into the messages.
        Dim TvTP As String = defaultEudcFolder & "\" & "UniCharFinderSampleGaiji.TTE"
        sRe = ""
        If IO.File.Exists(TvTP) Then
            sRe = "再"
            result = MessageBox.Show( _
                "特定外字用の外字ファイルを上書きしようとしています。" & vbCrLf & vbCrLf & _
                "現在の状態は初期状態にリセットされます。" & vbCrLf & _
                "外字ファイルをリセットしてよろしいですか？", _
                "外字ファイルの上書き確認", _
                        MessageBoxButtons.OKCancel, _
                        MessageBoxIcon.Exclamation, _
                        MessageBoxDefaultButton.Button2)
        Else
            result = MessageBox.Show( _
                "特定外字用の外字ファイルを所定の場所へインストールします。" & vbCrLf & vbCrLf & _
                "インストール後はフォントを選んでリンクを登録してください。" & vbCrLf & _
                "正しく設定しても表示が改善されない場合は" & vbCrLf & _
                "当アプリ本体を再起動してください。" & vbCrLf & vbCrLf & _
                "外字ファイルをインストールしてよろしいですか？", _
                "外字ファイルのインストール", _
                        MessageBoxButtons.OKCancel, _
                        MessageBoxIcon.Exclamation, _
                        MessageBoxDefaultButton.Button1)
        End If
        If result = DialogResult.Cancel Then
            MessageBox.Show( _
            "外字ファイルの" & sRe & "インストールはキャンセルされました。", _
            "処理不成立", _
            MessageBoxButtons.OK, _
            MessageBoxIcon.Information)
            Exit Sub
        End If
        ' EUDC_Reset is disabled while both files are written. Finally enables it again even if a
        ' write throws.
        EUDC_Reset.Disabled()
        Try
        b = My.Resources.UniCharFinderSampleGaiji1
        Dim eudcTP As String = defaultEudcFolder & "\" & "UniCharFinderSampleGaiji.EUF"
        IO.File.WriteAllBytes(eudcTP, b)
        b2 = My.Resources.UniCharFinderSampleGaiji2
        Dim targetTP As String = defaultEudcFolder & "\" & "UniCharFinderSampleGaiji.TTE"
        IO.File.WriteAllBytes(targetTP, b2)
        Finally
            EUDC_Reset.Enabled()
        End Try
        MessageBox.Show( _
        "外字ファイルの" & sRe & "インストールが完了しました。", _
        "処理完了", _
        MessageBoxButtons.OK, _
        MessageBoxIcon.Information)
        ' After the files change, the link state is read again, the first font row is selected and
        ' the TTE list is reloaded so the grids match the new files.
        GetEUDC_Linkage()
        DataGridViewEx1.CurrentCell = DataGridViewEx1.Item(0, 0)
        Get_FontsTTE()
        DataGridViewEx1.Refresh()
    End Sub

    ''' <summary>
    ''' The label is red on every fourth tick and black on the other three.
    ''' </summary>
    Private Sub TimerBlink_Tick(sender As System.Object, e As System.EventArgs) Handles TimerBlink.Tick
        blink = blink + 1
        If blink Mod 4 = 0 Then
            Label1.ForeColor = Color.Red
        Else
            Label1.ForeColor = Color.Black
        End If
        Label1.Refresh()
    End Sub

    ''' <summary>
    ''' Layout of the shell's file-information record. The two strings are marshalled as fixed
    ''' in-place character buffers of 260 and 80 characters.
    ''' </summary>
    Private Structure SHFILEINFO
        Public hIcon As IntPtr
        Public iIcon As Integer
        Public dwAttributes As Integer
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)> _
        Public szDisplayName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=80)> _
        Public szTypeName As String
    End Structure

End Class
