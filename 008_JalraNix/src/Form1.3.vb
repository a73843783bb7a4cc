' Code-behind for a form whose grid lists fonts: it styles each row and its tooltips, opens the
' web links stored in the row, filters the bound DataView, and ticks the rows whose fonts are not
' installed. Grid columns are addressed by index. Columns 8 to 12 hold URLs, which buttons in
' columns 17 to 21 open, and column 14 holds the key for the dictionaries FszDic, PszDic, LscDic,
' MscDic, fnEDic and fn2Dic. The handlers share dtTbl1, dtView1, Initialized and UserWorkPath.
' Filtering always runs before dgvVisualSet, so styling covers the rows that stay visible.
' Handlers that change selections or rows end by calling ChkCnt.
Imports System.IO
Imports Ionic.Zip
Imports System.Reflection
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "DGV"
    ''' <summary>
    ''' Maps the clicked button column to the hidden column that holds its URL and opens that URL
    ''' with the shell's default handler; clicks on any other column leave nextcol at 0 and do
    ''' nothing.
    ''' </summary>
    Private Sub DataGridViewEx1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx1.CellContentClick
        Dim dgv As DataGridView = sender
        Dim colidx As Integer = e.ColumnIndex
        Dim rowidx As Integer = e.RowIndex
        Dim nextcol As Integer = 0

        ' Each button column N reads from data column 29 − N, matching the tooltips that
        ' dgvVisualSet builds: Site (17)→12, 説明 (18)→11, page (19)→10, pdf (20)→9, 個別DL (21)→8.
        Select Case dgv.Columns(e.ColumnIndex).Name
            Case "Site"
                nextcol = 12
            Case "説明"
                nextcol = 11
            Case "page"
                nextcol = 10
            Case "pdf"
                nextcol = 9
            Case "個別DL"
                nextcol = 8
        End Select

        If nextcol > 0 Then
            ' An empty URL starts nothing; dgvVisualSet also disables the button in that case.
            If dgv.Item(nextcol, rowidx).Value <> "" Then
                Process.Start(dgv.Item(nextcol, rowidx).Value)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shared handler for the four link labels; each label carries its target in the LinkData of
    ''' its first link.
    ''' </summary>
    Private Sub LinkLabelS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1x.LinkClicked, LinkLabel2x.LinkClicked, LinkLabel3x.LinkClicked, LinkLabel4x.LinkClicked
        Dim llb As LinkLabel = CType(sender, LinkLabel)
        Dim linkUrl As String
        llb.LinkVisited = True
        linkUrl = llb.Links.Item(0).LinkData.ToString()
        Process.Start(linkUrl)
    End Sub
    ''' <summary>
    ''' Row styles, tooltips and disabled buttons are set per row index, so they are recomputed
    ''' after a header click reorders the rows.
    ''' </summary>
    Private Sub DataGridViewEx1_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewEx1.ColumnHeaderMouseClick
        'ヘッダがクリックされた時の処理　並べ替え
        dgvVisualSet()
    End Sub
    ''' <summary>
    ''' Restyles every grid row in a single pass. It resets the row color, builds tooltips from the
    ''' dictionaries keyed by column 14, disables the buttons that have no URL, locks rows that have
    ''' no direct download URL, and then lets the two application check boxes override the row
    ''' color.
    ''' </summary>
    Private Sub dgvVisualSet()
        With DataGridViewEx1
            For i = 0 To .Rows.Count - 1
                ' Start from the default color so that colors left over from an earlier pass or a
                ' different sort order do not stick to a row.
                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlLightLight)
                Dim manySz As String = ""

                ' FszDic gives the expected download size as a numeric string, for example
                ' 1536000, which formats as "1,536,000 bytes ≒ 1,500.00 KB ≒ 1.46 MB". CInt limits
                ' the value to the Int32 range.
                Dim vzLength As String = FszDic(.Item(14, i).Value)

                If vzLength <> "" Then
                    manySz = (vbCrLf) & "• ダウンロード容量(予定値) :　 " &
                             CInt(vzLength).ToString("#,0") & " bytes ≒ " &
                             Format(CInt(vzLength) / 1024, "#,0.00") & " KB ≒ " &
                             Format(CInt(vzLength) / 1024 / 1024, "#,0.00") & " MB"
                End If
                Dim manySByte As String = ""

                ' PszDic holds the size of the separate PDF document and appears only in the pdf
                ' button tooltip; manySz goes to the license line, the column 16 tooltip and the
                ' direct download tooltip.
                Dim vzLengthByte As String = PszDic(.Item(14, i).Value)

                If vzLengthByte <> "" Then
                    manySByte = (vbCrLf) & "• ダウンロード容量(予定値) : 　" &
                             CInt(vzLengthByte).ToString("#,0") & " bytes ≒ " &
                             Format(CInt(vzLengthByte) / 1024, "#,0.00") & " KB ≒ " &
                             Format(CInt(vzLengthByte) / 1024 / 1024, "#,0.00") & " MB"
                End If

                ' The column 14 tooltip starts with the key itself, then adds the license summary,
                ' the memo and the second font name, each wrapped by MsgEdit with its own indent
                ' width.
                Dim fhWx As String = .Item(14, i).Value & vbCrLf
                Dim fontNmEr As String = LscDic(.Item(14, i).Value)
                Dim fontNmPmE As String = MscDic(.Item(14, i).Value)
                Dim fontNmE As String = fnEDic(.Item(14, i).Value)
                Dim fontNm2E As String = fn2Dic(.Item(14, i).Value)

                If fontNmEr <> "" Then
                    fhWx &= "• ライセンス要旨：　" & MsgEdit(fontNmEr, 10) _
                        & manySz
                End If
                If fontNmPmE <> "" Then
                    If fhWx <> "" Then
                        fhWx &= vbCrLf
                    End If
                    fhWx &= "• メモ：　" & MsgEdit(fontNmPmE, 5)
                End If
                If fontNm2E <> "" Then
                    If fhWx <> "" Then
                        fhWx &= vbCrLf
                    End If
                    fhWx &= "• 第２フォント名：　" & MsgEdit(fontNm2E, 5)
                End If

                .Item(14, i).ToolTipText = fhWx

                ' The column 16 tooltip uses column 7 when it is present and falls back to column
                ' 6.
                If .Item(7, i).Value <> "" Then
                    .Item(16, i).ToolTipText = .Item(7, i).Value _
                                              & manySz
                Else
                    .Item(16, i).ToolTipText = .Item(6, i).Value _
                                              & manySz
                End If

                If .Item(12, i).Value <> "" Then
                    .Item(17, i).ToolTipText = "フォント提供者のサイト" _
                                               & vbCrLf & System.Uri.UnescapeDataString(.Item(12, i).Value) _
                                               & vbCrLf & "を、ブラウザを使って表示します。"
                Else
                    .Item(17, i).ToolTipText = "（無効：このボタンには関連データがありません）"
                    ' Indexing by column name returns the cell as DataGridViewDisableButtonCell,
                    ' so the Site column must be built from that cell type for this assignment to
                    ' work.
                    Dim btCell17 As DataGridViewDisableButtonCell = .Rows(i).Cells("Site")
                    btCell17.Enabled = False
                End If
                If .Item(11, i).Value <> "" Then
                    .Item(18, i).ToolTipText = "フォント概要等の説明ページ" _
                                               & vbCrLf & System.Uri.UnescapeDataString(.Item(11, i).Value) _
                                               & vbCrLf & "を、ブラウザを使って表示します。"
                Else
                    .Item(18, i).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim btCell18 As DataGridViewDisableButtonCell = .Rows(i).Cells("説明")
                    btCell18.Enabled = False
                End If

                If .Item(10, i).Value <> "" Then
                    .Item(19, i).ToolTipText = "フォントのダウンロード元ページ" _
                                               & vbCrLf & System.Uri.UnescapeDataString(.Item(10, i).Value) _
                                               & vbCrLf & "を、ブラウザを使って表示します。"
                Else
                    .Item(19, i).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim btCell19 As DataGridViewDisableButtonCell = .Rows(i).Cells("page")
                    btCell19.Enabled = False
                End If
                If .Item(9, i).Value <> "" Then
                    .Item(20, i).ToolTipText = "フォント別添のpdf説明書" _
                                               & vbCrLf & System.Uri.UnescapeDataString(.Item(9, i).Value) _
                                               & vbCrLf & "を、ブラウザを使って表示します。" _
                                               & vbCrLf _
                                               & vbCrLf & SaveFileName(System.IO.Path.GetFileName(.Item(9, i).Value)) _
                                               & manySByte
                Else
                    .Item(20, i).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim btCell20 As DataGridViewDisableButtonCell = .Rows(i).Cells("pdf")
                    btCell20.Enabled = False
                End If

                If .Item(8, i).Value <> "" Then
                    .Item(21, i).ToolTipText = System.Uri.UnescapeDataString(.Item(8, i).Value) _
                                                & vbCrLf & "を、ブラウザを使って直接ダウンロードします。" _
                                                & vbCrLf & "※このボタンからの保存先は、ブラウザ所定の（「ダウンロード」などの）フォルダとなります。" _
                                                & vbCrLf & "※このボタンからは、当アプリによる解凍などの後続の処理はおこなわれません。（手作業向き）" _
                                                & vbCrLf & "※正しくダウンロードできない場合はダウンロードページを表示してクリック等をお試しください。" _
                                                & vbCrLf & fhWx
                Else
                    .Item(21, i).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim btCell21 As DataGridViewDisableButtonCell = .Rows(i).Cells("個別DL")
                    btCell21.Enabled = False
                    ' A row without a direct download URL cannot be chosen: its check box cell
                    ' becomes read-only, which dgv_CellPainting then draws as a mixed box, and the
                    ' row is shaded darker.
                    .Item(0, i).ToolTipText = "（無効：このフォントは選択できません）"
                    .Item(0, i).ReadOnly = True
                    .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.ControlLight)
                End If

                Dim strWK As String = .Item(8, i).Value

                ' Rows whose download URL contains UFAS_head get AliceBlue, unless the application
                ' coloring below overrides it.
                If strWK.Contains(UFAS_head) Then
                    .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.AliceBlue)
                End If

                ' Colors depend on which of the two application check boxes are ticked. Gold
                ' (columns 1 and 3) is tested before Yellow (columns 2 and 4), so a row that
                ' qualifies for both becomes Gold. When neither box is ticked the colors set above
                ' remain.
                Select Case True
                    Case CheckBox_UniCharFinder.Checked And CheckBox_RosettaCalc.Checked
                        Select Case True
                            Case .Item(1, i).Value <> "" Or .Item(3, i).Value <> ""
                                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Gold
                            Case .Item(2, i).Value <> "" Or .Item(4, i).Value <> ""
                                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Yellow
                        End Select
                    Case CheckBox_UniCharFinder.Checked And Not CheckBox_RosettaCalc.Checked
                        Select Case True
                            Case .Item(1, i).Value <> ""
                                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Gold
                            Case .Item(2, i).Value <> ""
                                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Yellow
                        End Select
                    Case Not CheckBox_UniCharFinder.Checked And CheckBox_RosettaCalc.Checked
                        Select Case True
                            Case .Item(3, i).Value <> ""
                                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Gold
                            Case .Item(4, i).Value <> ""
                                .Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.Yellow
                        End Select
                    Case Not CheckBox_UniCharFinder.Checked And Not CheckBox_RosettaCalc.Checked

                End Select

            Next
        End With

        ChkCnt()

    End Sub

    ''' <summary>
    ''' Inserts a line break after each "。" that is not the last character, indenting the next line
    ''' with bfL full-width spaces. For example, "ab。cd。" with bfL 5 becomes "ab。", a line break,
    ''' five full-width spaces, then "cd。". Text without "。" is returned unchanged.
    ''' </summary>
    Private Function MsgEdit(ByVal Msg As String, ByVal bfL As Integer) As String
        Dim bfx As String = ""
        bfx = bfx.PadLeft(bfL, "　"c)

        If Msg.Contains("。") Then
            Dim bfb As String = "。" & vbCrLf & bfx
            Dim msgW As String = Msg

            Msg = ""

            For i = 0 To msgW.Length - 1
                ' The final character is copied as-is, so a trailing "。" does not produce an empty
                ' indented line.
                If i = msgW.Length - 1 Then
                    Msg = Msg & msgW.Substring(i, 1)
                Else
                    If msgW.Substring(i, 1) = "。" Then
                        Msg = Msg & bfb
                    Else
                        Msg = Msg & msgW.Substring(i, 1)
                    End If
                End If
            Next

        End If

        Return Msg
    End Function

    Private Sub DataGridViewEx1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx1.MouseEnter
        ' マウスカーソルがデータグリッドビューに入った時，データグリッドビューを選択状態にする
        Me.DataGridViewEx1.Select()
    End Sub
    ''' <summary>
    ''' Takes over the painting of read-only check box cells, which are the unselectable rows, and
    ''' draws a mixed-state box instead of the normal check box.
    ''' </summary>
    Private Sub dgv_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridViewEx1.CellPainting

        If e.RowIndex >= 0 And e.ColumnIndex >= 0 Then

            'ReadOnlyのCheckBoxセルを描画する
            If TypeOf DataGridViewEx1.Columns(e.ColumnIndex) _
            Is DataGridViewCheckBoxColumn AndAlso DataGridViewEx1(e.ColumnIndex, e.RowIndex).ReadOnly Then

                'Checkboxの選択状態
                Dim blnSelected As Boolean = (e.State And _
                        DataGridViewElementStates.Selected) <> 0
                'セルを描画する
                e.PaintBackground(e.CellBounds, blnSelected)

                'CheckBoxを描画する場所を決定する
                Dim rct As Rectangle = e.CellBounds
                rct.Width = 15
                rct.Height = 15
                ' Centers a 15×15 box horizontally, offset by (width − 15) \ 2; a 60-pixel cell
                ' gives 22. It sits 15 \ 2 − 4 = 3 pixels below the cell's top.
                rct.Offset((e.CellBounds.Width - 15) \ 2, rct.Height \ 2 - 4)

                'CheckBoxを描画する
                If DataGridViewEx1.Rows(e.RowIndex).Cells("対象").Value.ToString() = "1" Then
                    ' The box shows as Checked when the row's 対象 column is "1" and as Pushed
                    ' otherwise.
                    ControlPaint.DrawMixedCheckBox(e.Graphics, rct, _
                        ButtonState.Checked)
                Else
                    ControlPaint.DrawMixedCheckBox(e.Graphics, rct, _
                         ButtonState.Pushed)
                End If

                'セルの描画が完了したことを知らせる
                e.Handled = True
            End If

        End If

    End Sub

#End Region

#Region "Form基本処理"
    ''' <summary>
    ''' Filtering must come before restyling so that dgvVisualSet works on the rows the view shows
    ''' after the change. TTTx then updates the radio button tooltips to match.
    ''' </summary>
    Private Sub CheckBox_MyApps_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_UniCharFinder.CheckedChanged, CheckBox_RosettaCalc.CheckedChanged
        dtvRowFiltering()
        dgvVisualSet()
        TTTx()
    End Sub
    ''' <summary>
    ''' Builds the suffix for the RadioButton1 and RadioButton2 tooltips: two line breaks and a note
    ''' naming the ticked applications, or nothing at all when neither box is ticked. RadioButton3
    ''' gets no tooltip here.
    ''' </summary>
    Private Sub TTTx()
        Dim TzLine As String = vbCrLf & vbCrLf
        If CheckBox_RosettaCalc.Checked = False And CheckBox_UniCharFinder.Checked = False Then
            TzLine = ""
        End If
        If CheckBox_RosettaCalc.Checked = True And CheckBox_UniCharFinder.Checked = False Then
            TzLine &= "※　現状では [ RosettaCalc ] に対する推奨フォントとなります。"
        End If
        If CheckBox_RosettaCalc.Checked = False And CheckBox_UniCharFinder.Checked = True Then
            TzLine &= "※　現状では [ UniCharFinder ] に対する推奨フォントとなります。"
        End If
        If CheckBox_RosettaCalc.Checked = True And CheckBox_UniCharFinder.Checked = True Then
            TzLine &= "※　現状では [ UniCharFinder ] および [ RosettaCalc ] に対する推奨フォントとなります。"
        End If

        ToolTip1.SetToolTip(RadioButton1, ttt1 & TzLine)
        ToolTip1.SetToolTip(RadioButton2, ttt2 & TzLine)

    End Sub

    ''' <summary>
    ''' Starts a companion font viewer from Program
    ''' Files\&lt;CompanyName&gt;\&lt;app&gt;\&lt;app&gt;.exe. If the file is not there, it offers
    ''' to open the app's web page instead, with No as the default button.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Const Spffx As Environment.SpecialFolder = Environment.SpecialFolder.ProgramFiles
        Dim prgrmFls As String = Environment.GetFolderPath(Spffx)
        Dim CompanyName As String = My.Application.Info.CompanyName
        Dim AssemblyName As String = My.Application.Info.AssemblyName
        Dim targetApp As String = "dNetFontViewer"
        Dim targetExe As String = targetApp & ".exe"

        Dim targetPath As String = System.IO.Path.Combine(prgrmFls, CompanyName, _
                                                          targetApp, targetExe)
        Dim WEBsite As String = _
            "https://brabetro.example/Overview/" & targetApp & ".html"

        If Not File.Exists(targetPath) Then
            Dim result As DialogResult = MessageBox.Show(
            "各種フォントの対応文字種などを確認できる、当方提供アプリ" & vbCrLf _
            & "[" & targetApp & "] が 所定の場所にインストールされていません。" & vbCrLf _
            & vbCrLf _
            & "（所定の場所とは異なる場所にインストールが済んでいる場合は" & vbCrLf _
            & "　インストールされた場所から、手動にて起動してください。）" & vbCrLf _
            & vbCrLf _
            & "対象アプリは完全無料のフリーソフトとしてご提供しています。" & vbCrLf _
            & vbCrLf _
            & "対象アプリをダウンロード・インストールできるようにするため" & vbCrLf _
            & "[brabetro.example] にある対象アプリの紹介WEBページを開きますか？",
            "対象アプリが見当たりません",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Warning,
            MessageBoxDefaultButton.Button2)

            If result = DialogResult.Yes Then
                System.Diagnostics.Process.Start(WEBsite)
                MessageBox.Show("ご利用のWEBブラウザを使って、当方提供アプリ" & vbCrLf _
                       & "[" & targetApp & "] の紹介ページを開きました。" & vbCrLf _
                       & vbCrLf _
                       & "（回線の状況等により、表示に時間がかかる場合があります。）" & vbCrLf _
                       & vbCrLf _
                       & "このアプリをインストールして利用すると" & vbCrLf _
                       & "各種フォントが対応している文字種などを確認できます。",
                        "[" & targetApp & "] ページを表示しました",
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("フォントの状況等は他の手段で確認してください。",
                                "処理はキャンセルされました",
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            Dim pc As System.Diagnostics.Process
            pc = System.Diagnostics.Process.Start(targetPath)
        End If
    End Sub

#End Region

#Region "DirList系"

    ''' <summary>
    ''' Opens a font dialog preset with the grid's current font and color, limiting sizes to 10
    ''' through 15 points.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim fdg As New FontDialog
        fdg.Font = DataGridViewEx1.DefaultCellStyle.Font
        fdg.Color = DataGridViewEx1.DefaultCellStyle.ForeColor
        fdg.MaxSize = 15
        fdg.MinSize = 10
        fdg.FontMustExist = True     'フォントが存在しない場合、警告メッセージを表示する
        fdg.AllowVerticalFonts = False
        fdg.ShowColor = True        '色を選べるようにする
        fdg.ShowEffects = True      '下線、取り消し線、色を選べるようにする
        fdg.FixedPitchOnly = False
        fdg.AllowVectorFonts = True

        'ダイアログを表示する
        If fdg.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the radio tooltips on hover so they reflect the current application check boxes.
    ''' </summary>
    Private Sub RadioButtonS_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.MouseEnter, RadioButton2.MouseEnter, RadioButton3.MouseEnter
        TTTx()
    End Sub
    ''' <summary>
    ''' Each change of radio button fires this handler twice, once for the button being cleared and
    ''' once for the one being set; the Checked guard makes the refilter and restyle run only once.
    ''' </summary>
    Private Sub RadioButtonS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        If Not Initialized Then Exit Sub
        Dim radio As RadioButton = CType(sender, RadioButton)
        If Not radio.Checked Then Exit Sub

        dtvRowFiltering()
        dgvVisualSet()

    End Sub
    ''' <summary>
    ''' Sets dtView1.RowFilter from the selected radio button and the application check boxes.
    ''' RadioButton1 keeps rows with '●' in the level-0 columns (Uni0, Ros0). RadioButton2 also
    ''' keeps rows marked in the level-1 columns (Uni1, Ros1). RadioButton3 shows every row.
    ''' </summary>
    Private Sub dtvRowFiltering()
        If Not Initialized Then Exit Sub

        ' The filter is cleared first, so if no radio button matches, the view is left unfiltered.
        dtView1.RowFilter = Nothing
        Select Case True
            Case RadioButton1.Checked
                ' When neither application is ticked, the filter is the same as when both are: the
                ' union of both columns.
                If Not CheckBox_UniCharFinder.Checked And Not CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Uni0 = '●' OR Ros0 = '●'"
                End If
                If CheckBox_UniCharFinder.Checked And Not CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Uni0 = '●'"
                End If
                If Not CheckBox_UniCharFinder.Checked And CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Ros0 = '●'"
                End If
                If CheckBox_UniCharFinder.Checked And CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Uni0 = '●' OR Ros0 = '●'"
                End If
            Case RadioButton2.Checked
                If Not CheckBox_UniCharFinder.Checked And Not CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Uni0 = '●' OR Uni1 = '●' OR Ros0 = '●' OR Ros1 = '●'"
                End If
                If CheckBox_UniCharFinder.Checked And Not CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Uni0 = '●' OR Uni1 = '●'"
                End If
                If Not CheckBox_UniCharFinder.Checked And CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Ros0 = '●' OR Ros1 = '●'"
                End If
                If CheckBox_UniCharFinder.Checked And CheckBox_RosettaCalc.Checked Then
                    dtView1.RowFilter = "Uni0 = '●' OR Uni1 = '●' OR Ros0 = '●' OR Ros1 = '●'"
                End If
            Case RadioButton3.Checked
                dtView1.RowFilter = Nothing
            Case Else

        End Select
    End Sub
    ''' <summary>
    ''' Lets the user choose the working folder. The browser opens at the previous choice, or at
    ''' Documents when none has been made yet. Rooting it at the Desktop makes the whole folder tree
    ''' reachable.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fd As New FolderBrowserDialog
        fd.Description = _
            "以下には、ご利用のパソコン内のフォルダ構成が表示されています。（当初は「ドキュメント」フォルダ）" & vbCrLf _
            & "クリックで選んで、今回の作業用フォルダを指定してください。（ダウンロードを伴わない場合は必須）" & vbCrLf _
            & "ダウンロード時に指定のない場合「ドキュメント」内に「JalraNix」フォルダが新規に作成されます。"
        fd.RootFolder = Environment.SpecialFolder.Desktop
        If UserWorkPath = "" Then

            fd.SelectedPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Else
            fd.SelectedPath = UserWorkPath
        End If
        fd.ShowNewFolderButton = True

        If fd.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Console.WriteLine(fd.SelectedPath)
            ' The new path is stored only when the user confirms with OK; cancelling keeps the
            ' earlier UserWorkPath.
            UserWorkPath = fd.SelectedPath

            ChkCnt()
        Else
        End If

    End Sub
    ''' <summary>
    ''' Ticks column 0 of every table row whose font is installed neither as a file listed in the
    ''' registry's Fonts key nor as a family known to GDI+.
    ''' </summary>
    Private Sub ButtonFontChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFontChecker.Click

        Dim rk As RegistryKey
        rk = Registry.LocalMachine.OpenSubKey( _
            "SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts", False)

        ' Each value name is a registered font's display name; its data is the font's file name or
        ' path. The value data are collected into fnPaths, which the matching below uses.
        Dim strKeys() As String = rk.GetValueNames()
        Dim fnKeys() As String = New String() {}
        Dim fnPaths() As String = New String() {}
        For Each strKey As String In strKeys

            '値として指定された文字列を取得する
            Dim fnPath As String = DirectCast(rk.GetValue(strKey), String)

            ReDim Preserve fnKeys(fnKeys.Length)
            fnKeys(fnKeys.Length - 1) = strKey
            ReDim Preserve fnPaths(fnPaths.Length)
            fnPaths(fnPaths.Length - 1) = fnPath

        Next

        Dim exFlg As Boolean = False
        ' The array has one slot more than there are rows. That trailing slot stays False, so the
        ' second loop never reaches a row index past the table.
        Dim FcnFlg() As Boolean = New Boolean(dtTbl1.Rows.Count) {}
        For i = 0 To FcnFlg.Length - 1
            FcnFlg(i) = False
        Next

        For j = 0 To dtTbl1.Rows.Count - 1
            exFlg = False

            For i = 0 To fnPaths.Length - 1

                ' File names are compared after CommonFontFileName strips style suffixes, so
                ' different style files of one family count as the same file.
                If CommonFontFileName(fnPaths(i)) = CommonFontFileName(dtTbl1.Rows(j).Item(6).ToString) Then
                    exFlg = True
                    Exit For
                Else
                    Dim WK2 As String = CommonFontFileName(fnPaths(i))
                    Dim WK As String = CommonFontFileName(dtTbl1.Rows(j).Item(6).ToString)
                    Dim wk3 As Integer
                    Dim WKA As String
                    Dim WKB As String

                    ' As a fallback, the row's normalized name is split at its last dot. It
                    ' matches when the registry name equals the part before the dot and also ends
                    ' with the part after it.
                    If WK.Contains(".") Then
                        wk3 = WK.LastIndexOf(".")
                        WKA = WK.Substring(0, wk3)
                        WKB = WK.Substring(wk3 + 1, WK.Length - wk3 - 1)
                        If WK2 = WKA And WK2.EndsWith(WKB) Then
                            exFlg = True
                            Exit For
                        End If
                    End If
                End If

            Next

            If Not exFlg Then
                FcnFlg(j) = True
            End If
        Next

        rk.Close()

        Dim FamilyList() As FontFamily

        '現在のシステムにインストールされているフォントのコレクションを取得する
        Using fonts As New System.Drawing.Text.InstalledFontCollection()
            FamilyList = fonts.Families
        End Using

        For i = 0 To FcnFlg.Length - 1

            exFlg = False

            ' Only rows without a file match are checked by name: column 5 as it stands, or its
            ' fnEDic or fn2Dic alternative, against the installed families.
            If FcnFlg(i) Then

                Dim fnm As String = dtTbl1.Rows(i).Item(5).ToString

                For Each fml As FontFamily In FamilyList
                    If fml.Name = fnm Or fml.Name = fnEDic(fnm) Or fml.Name = fn2Dic(fnm) Then
                        exFlg = True
                        Exit For
                    End If
                Next
                If Not exFlg Then
                    dtTbl1.Rows(i).Item(0) = True
                End If
            End If
        Next

        ' Mono's grid raises no CellValueChanged for values set in the bound table, so the counts
        ' are refreshed here, as the すべて handler does.
        ChkCnt()

    End Sub
    ''' <summary>
    ''' Normalizes a font file name. It repeatedly strips trailing "_XXX" segments made only of
    ''' ASCII digits and uppercase Latin letters, then re-appends the lowercased extension. For
    ''' example, "Foo_B_01.TTF" becomes "Foo_B", then "Foo", giving "Foo.ttf". "Foo_bold.ttf" stops
    ''' at once because "bold" is lowercase, and "Foo_" loses its empty segment to give "Foo".
    ''' </summary>
    Private Function CommonFontFileName(ByVal fnWx As String) As String
        Const surfix As String = "_"
        Dim CommonFontFileName1 As Boolean
        Dim CommonFontName As String
        Dim FileStyle As String = IO.Path.GetExtension(fnWx).ToLower
        CommonFontName = IO.Path.GetFileNameWithoutExtension(fnWx)

        If CommonFontName.Contains(surfix) = False Then
            CommonFontName &= FileStyle
            Return CommonFontName
        End If
        CommonFontFileName1 = False
        Do
            Dim idxx As Integer = CommonFontName.LastIndexOf(surfix)
            If idxx < CommonFontName.Length Then
                Dim FotNm As String = CommonFontName.Substring(idxx + 1, CommonFontName.Length - 1 - idxx)
                CommonFontFileName1 = False
                For Each mm As Char In FotNm
                    If Not IsAsciiDigit(mm) And Not IsUpperLatin(mm) Then
                        CommonFontFileName1 = True
                        Exit For
                    End If
                Next
                ' Only a segment made entirely of digits and capitals is removed; the first other
                ' character ends the loop and keeps the rest of the name.
                If CommonFontFileName1 = False Then
                    CommonFontName = CommonFontName.Substring(0, idxx)
                End If

            End If
        Loop While CommonFontName.Contains(surfix) And CommonFontFileName1 = False

        CommonFontName &= FileStyle
        Return CommonFontName
    End Function
    ''' <summary>
    ''' Compares code units directly, so unlike Char.IsDigit it rejects full-width and other
    ''' non-ASCII digits.
    ''' </summary>
    Public Shared Function IsAsciiDigit(ByVal c As Char) As Boolean
        If "0"c > c OrElse c > "9"c Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Accepts only 'A' through 'Z'; lowercase letters and accented capitals return False.
    ''' </summary>
    Public Shared Function IsUpperLatin(ByVal c As Char) As Boolean
        If "A"c > c OrElse c > "Z"c Then
            Return False
        End If
        Return True
    End Function
#End Region

#Region "Form基本処理2"

    ''' <summary>
    ''' One handler serves all six download-option check boxes, so any change re-evaluates the
    ''' dependent controls.
    ''' </summary>
    Private Sub CheckBoxS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox2x.CheckedChanged, CheckBoxPDF.CheckedChanged
        CheckBoxControl()
    End Sub
    ''' <summary>
    ''' CheckBoxDAIYO is enabled only while CheckBox1 or CheckBoxPDF is ticked. The shield icon on
    ''' ButtonStartDownload follows CheckBox3 or CheckBox4.
    ''' </summary>
    Private Sub CheckBoxControl()
        If CheckBox1.Checked Or CheckBoxPDF.Checked Then
            CheckBoxDAIYO.Enabled = True
        Else
            CheckBoxDAIYO.Enabled = False
        End If

        If CheckBox3.Checked Or CheckBox4.Checked Then
            SetShieldIcon(ButtonStartDownload, True)
        Else
            SetShieldIcon(ButtonStartDownload, False)
        End If

        ChkCnt()
    End Sub

    ''' <summary>
    ''' Sets column 0 in dtTbl1 itself rather than in dtView1, so rows hidden by the current filter
    ''' are ticked or cleared as well. The Initialized guard skips this while the form is loading.
    ''' </summary>
    Private Sub CheckBoxALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxALL.CheckedChanged
        If Not Initialized Then Exit Sub

        For i = 0 To dtTbl1.Rows.Count - 1
            If CheckBoxALL.Checked Then
                dtTbl1.Rows(i).Item(0) = True
            Else
                dtTbl1.Rows(i).Item(0) = False
            End If
        Next

        ChkCnt()

    End Sub

#End Region

End Class
