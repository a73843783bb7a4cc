' Event handlers and helpers of Form1 that fill and react to several DataGridView controls:
' tooltips and sample fonts for the font list, two language sample grids that push per-row text
' into labels aware of right-to-left direction and open web pages, and a Unicode block grid that
' drives a code-point table. A row selection change flows through CurrentCellChanged into a
' *_Change_Proc method. That method sets label direction, resets the panel scroll, fills the text
' and then calls a relocation routine. Form-level state such as vsDGV2, UDHRdic, Uni_cdA,
' dgvU5clicked and EX5_SetPass is shared with the rest of Form1, and several handlers exit early
' depending on those flags.
Imports System.Text                  'Stringbuilder用 
Imports System.IO                    'ファイル操作、Directory、File用 


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    '---------------------------------------------------------------------





#Region "Declaration"

#End Region


   
    ''' <summary>
    ''' Finalizes the font grid after its rows are loaded. It hides helper columns, sets fill
    ''' weights, builds each row's tooltip from its file paths and gives column 1 a 9-point sample
    ''' font. When a row matches AddFontName, it selects that row and passes the selection to
    ''' FontSelectChange. On an empty grid it only sets vsDGV2.
    ''' </summary>
    Private Sub DGV2_VisualSet()

        With DataGridViewEx2

            If .Rows.Count > 0 Then

                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                .RowHeadersVisible = False

                ' フォントの非表示列の設定（表示／非表示の設定をするとカラムが移動する仕様の為、事前に操作しておく）

                .Columns(2).Visible = False
                .Columns(3).Visible = False
                .Columns(4).Visible = False
                .Columns(5).Visible = False
                .Columns(6).Visible = False
                .Columns(7).Visible = False
                .Columns(8).Visible = False
                .Columns(9).Visible = False

                If .Visible Then '表示中のみスクリプト実行
                    ' Weights are relative under Fill mode. With Icon shown, 200:100:35 gives the
                    ' name column about 60% of the width, the sample about 30% and the icon about
                    ' 10%.
                    .Columns(0).FillWeight = 200
                    .Columns(1).FillWeight = 100
                    If CheckBoxICON.Checked Then
                        .Columns("Icon").Visible = True
                        .Columns("Icon").FillWeight = 35
                    Else
                        .Columns("Icon").Visible = False
                    End If
                End If

                '-------------------------

                Dim fnam As String
                Dim fnamTIP As String

                Dim fntSample As Font
                Dim fstyle As System.Drawing.FontStyle
                Dim fpath() As String
                Dim fpStr As String


                For e As Integer = 0 To .Rows.Count - 1

                    ' The tooltip text starts with the font name on its own line, and the file
                    ' details are appended below it.
                    fnam = .Item(0, e).Value + vbNewLine

                    fnamTIP = .Item("FilePath", e).Value
                    If fnamTIP <> "" Then

                        fpStr = ""
                        ' A tab in FilePath means the font is spread over several files. Example:
                        ' "a.ttf<tab>b.ttf" splits into 2, so the text says the font consists of 2
                        ' font files and lists a.ttf and b.ttf on separate lines; the right-click
                        ' hint also gains 一括.
                        If fnamTIP.Contains(vbTab) Then
                            fpStr = "一括"
                            fpath = fnamTIP.Split(vbTab)
                            fnam = fnam + "このフォントは次の " + fpath.Length.ToString + " 個のフォントファイルで構成されています。"
                            fnamTIP = fnam + vbCrLf + fnamTIP.Replace(vbTab, vbCrLf)
                            For i As Integer = 0 To fpath.Length - 1
                                fnam = fnam + vbCrLf + fpath(i)
                            Next
                        Else
                            fnam = fnam + "このフォントを構成するフォントファイルは次のとおりです。" + vbCrLf + fnamTIP
                        End If
                        fnam = fnam + vbCrLf + "（フォントファイルのプロパティ等は、ここを右クリックから選んで" + fpStr + "表示できます。）"

                    Else

                        ' Rows without a FilePath get a note that there is too little information
                        ' to show the properties.
                        fnam = fnam + "（このフォントについては情報が不足しており、プロパティ等の表示ができません。）"

                    End If

                    Dim syugbn As String = ""
                    ' A non-empty システム有無 cell adds a warning that the same kind of font is already
                    ' registered in the system and that the system copy may take precedence.
                    If .Item("システム有無", e).Value <> "" Then
                        syugbn = vbCrLf + "◆これと同種のフォントはシステムに登録済みです。" + vbCrLf + "　登録済フォントはシステム側が優先される場合があります。"
                    End If

                    ' The same text goes on the name, sample and icon cells, so hovering any of
                    ' them shows it.
                    .Item(0, e).ToolTipText = fnam + syugbn
                    .Item(1, e).ToolTipText = fnam + syugbn
                    .Item("Icon", e).ToolTipText = fnam + syugbn


                    ' Style flags are stored in columns 3 to 5 as "*". The first marked one wins,
                    ' in the order 3 (Regular), 4 (Italic), 5 (Bold). An unmarked row stays
                    ' Regular.
                    fstyle = FontStyle.Regular

                    If (.Item(3, e).Value) = "*" Then
                        fstyle = FontStyle.Regular

                    ElseIf (.Item(4, e).Value) = "*" Then
                        fstyle = FontStyle.Italic

                    ElseIf (.Item(5, e).Value) = "*" Then
                        fstyle = FontStyle.Bold

                    End If

                    ' The sample is first made from the family name. If pfc.Families holds a
                    ' family with exactly the same name, a font built from that family object
                    ' replaces it.
                    fntSample = New System.Drawing.Font(.Item(0, e).Value.ToString, 9, fstyle)
                    For u As Integer = 0 To pfc.Families.Length - 1
                        If .Item(0, e).Value.ToString = pfc.Families(u).Name Then
                            fntSample = New System.Drawing.Font(pfc.Families(u), 9, fstyle)
                            Exit For
                        End If
                    Next
                    .Item(1, e).Style.Font = fntSample


                    ' Only the row whose name equals AddFontName is selected. Its English name and
                    ' its name go to LabelEnglishName and TextBox1, and then FontSelectChange runs
                    ' for this grid.
                    If AddFontName <> "" Then
                        If .Item(0, e).Value = AddFontName Then


                            ' Scrolling happens only while the grid is visible and vsDGV2 is still
                            ' False. This method sets vsDGV2 to True at its end, so later calls
                            ' leave the scroll position alone unless other code resets the flag.
                            If .Visible And Not vsDGV2 Then
                                .FirstDisplayedScrollingRowIndex = e '選択したデータグリッドビューを表示しているなら位置移動
                            End If
                            .CurrentCell = .Item(0, e)

                            LabelEnglishName.Text = .Item(2, e).Value
                            TextBox1.Text = .Item(0, e).Value
                            TextBox1.SelectionStart = 0 '←選択解除

                            Call FontSelectChange(DataGridViewEx2)

                        End If
                    End If

                Next

            End If

        End With

        vsDGV2 = True

    End Sub


    Private Sub TextBoxEXP2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxEXP2.Enter

        rbEXP24.Checked = True

    End Sub


    ''' <summary>
    ''' Copies the text into the ten LabelEx2x labels and repaints the whole form once, so all of
    ''' them update together.
    ''' </summary>
    Private Sub TextBoxEXP2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxEXP2.TextChanged

        Dim stxt As String = TextBoxEXP2.Text

        LabelEx21.Text = stxt
        LabelEx22.Text = stxt
        LabelEx23.Text = stxt
        LabelEx24.Text = stxt
        LabelEx25.Text = stxt
        LabelEx26.Text = stxt
        LabelEx27.Text = stxt
        LabelEx28.Text = stxt
        LabelEx29.Text = stxt
        LabelEx2A.Text = stxt


        Me.Refresh()


    End Sub


    Private Sub DataGridViewEx3_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx3.CurrentCellChanged

        Call Example3_Change_Proc()

    End Sub

    ''' <summary>
    ''' Shows the selected language row of DataGridViewEx3 in PanelExample3. A "●" in mark switches
    ''' the panel and the three sample labels to right-to-left, while the caption label LabelEx3x
    ''' always stays left-to-right. Returns at once when there is no current cell.
    ''' </summary>
    Private Sub Example3_Change_Proc()

        With DataGridViewEx3

            If .CurrentCell Is Nothing Then Exit Sub

            Dim rn As Integer = .CurrentCell.RowIndex


            If .Item("mark", rn).Value = "●" Then
                PanelExample3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
                LabelEx31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
                LabelEx32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
                LabelEx33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
                LabelEx3x.RightToLeft = System.Windows.Forms.RightToLeft.No
            Else
                PanelExample3.RightToLeft = System.Windows.Forms.RightToLeft.No
                LabelEx31.RightToLeft = System.Windows.Forms.RightToLeft.No
                LabelEx32.RightToLeft = System.Windows.Forms.RightToLeft.No
                LabelEx33.RightToLeft = System.Windows.Forms.RightToLeft.No
                LabelEx3x.RightToLeft = System.Windows.Forms.RightToLeft.No
            End If


            ' Both scroll positions are reset, so each new sample starts at the top-left of the
            ' panel.
            PanelExample3.VerticalScroll.Value = 0
            PanelExample3.HorizontalScroll.Value = 0


            'ミャンマー語 ではRightToLeft.Yesに必ずしなければならないので
            If (LabelEx31.RightToLeft = System.Windows.Forms.RightToLeft.Yes) Then
                LabelEx31.Text = " "
                LabelEx32.Text = " "
                LabelEx33.Text = " "
                LabelEx3x.Text = " "
            End If


            ' A DBNull cell skips the assignment, so the label keeps whatever text it had: a
            ' single space when right-to-left was set above, otherwise the text from the previous
            ' row.
            If IsDBNull(.Item("現地語表記", rn).Value) Then
            Else
                LabelEx31.Text = .Item("現地語表記", rn).Value
            End If


            If IsDBNull(.Item("welcome", rn).Value) Then
            Else
                LabelEx32.Text = .Item("welcome", rn).Value
            End If

            If IsDBNull(.Item("articles", rn).Value) Then
            Else
                LabelEx33.Text = .Item("articles", rn).Value
            End If


            ' A "×" mark appends a Wikipedia-deleted note to the caption built below, e.g. "（ name
            ' ： English ） 【 Wikipedia 削除 】".
            Dim tMC As String = ""
            If .Item("mark", rn).Value = "×" Then
                tMC = " 【 Wikipedia 削除 】"
            End If



            LabelEx3x.Text = "（ " & .Item("言語名", rn).Value & " ： " & .Item("英名", rn).Value & " ）" & tMC

            ' The form is repainted before Example3_reLocation runs and again after it, so the
            ' relocation works on labels that already show the new text.
            Me.Refresh()

            Call Example3_reLocation()
            Me.Refresh()

        End With

    End Sub

    ''' <summary>
    ''' Row index -1 is the header row and is ignored. Tooltips are built on hover only for the 言語名
    ''' and 現地語表記 columns; other columns keep their current tooltips.
    ''' </summary>
    Private Sub DataGridViewEx3_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx3.CellMouseEnter

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim nc As Integer = e.ColumnIndex
        Dim nr As Integer = e.RowIndex

        If nr > -1 Then

            Dim tMC As String = ""
            If dgv.Item("mark", nr).Value = "×" Then
                tMC = " 【 Wikipedia 削除 】"
            End If


            If dgv.Columns(nc).Name = "言語名" Then
                dgv.Item(nc, nr).ToolTipText = dgv.Item("言語名", nr).Value & tMC & vbCrLf & dgv.Item("LangType", nr).Value
            End If

            If dgv.Columns(nc).Name = "現地語表記" Then
                dgv.Item(nc, nr).ToolTipText = dgv.Item("現地語表記", nr).Value & vbCrLf & dgv.Item("welcome", nr).Value & vbCrLf & dgv.Item("articles", nr).Value

            End If

        End If

    End Sub

    ''' <summary>
    ''' Maps a clicked column to the column that holds its URL (説明1 to WikiJPdc1, 説明2 to WikiJPdc2,
    ''' page to LangWikiURL). A non-empty URL is opened through Process.Start, which hands it to the
    ''' shell's default handler. Clicks in other columns do nothing.
    ''' </summary>
    Private Sub DataGridViewEx3_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx3.CellContentClick

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim nc As Integer = e.ColumnIndex
        Dim nr As Integer = e.RowIndex

        Dim baseColName As String = ""


        Select Case dgv.Columns(e.ColumnIndex).Name
            Case "説明1"
                baseColName = "WikiJPdc1"
            Case "説明2"
                baseColName = "WikiJPdc2"
            Case "page"
                baseColName = "LangWikiURL"
        End Select


        If baseColName <> "" Then

            Dim urlcol As Integer = -1
            ' A linear scan finds the URL column's index, and the last matching name is kept. If
            ' it stays at -1, the column is absent and nothing is opened.
            For A As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(A).Name = baseColName Then urlcol = A
            Next

            If urlcol > -1 Then

                If dgv.Item(urlcol, nr).Value <> "" Then

                    System.Diagnostics.Process.Start(dgv.Item(urlcol, nr).Value)

                End If

            End If

        End If

    End Sub


    Private Sub DataGridViewEx4_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx4.CurrentCellChanged


        Call Example4_Change_Proc()

    End Sub

    ''' <summary>
    ''' Same flow as Example3_Change_Proc, but for DataGridViewEx4 with the L2R column. The sample
    ''' text comes from UDHRdic, keyed by 言語名, and is split into a header label and a body label.
    ''' </summary>
    Private Sub Example4_Change_Proc()

        With DataGridViewEx4

            If .CurrentCell Is Nothing Then Exit Sub

            Dim rn As Integer = .CurrentCell.RowIndex

            If .Item("L2R", rn).Value = "●" Then
                PanelExample4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
                LabelEx41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
                LabelEx4x.RightToLeft = System.Windows.Forms.RightToLeft.No
            Else
                PanelExample4.RightToLeft = System.Windows.Forms.RightToLeft.No
                LabelEx41.RightToLeft = System.Windows.Forms.RightToLeft.No
                LabelEx4x.RightToLeft = System.Windows.Forms.RightToLeft.No
            End If


            Dim udhrTXT As String = ""


            ' On a cache miss, the text at the row's udhrTX URL is downloaded as UTF-8 when
            ' brabetroNet.Connected is True. Otherwise a not-connected message is stored, so that
            ' language keeps showing the message for as long as the entry stays in UDHRdic.
            If UDHRdic.ContainsKey(.Item("言語名", rn).Value) Then
                udhrTXT = UDHRdic.Item(.Item("言語名", rn).Value)
            Else

                If brabetroNet.Connected = True Then
                    Dim URLt As String = .Item("udhrTX", rn).Value
                    Dim tw_t As New System.Net.WebClient
                    tw_t.Encoding = System.Text.Encoding.UTF8
                    udhrTXT = tw_t.DownloadString(URLt)
                    tw_t.Dispose()
                    UDHRdic.Add(.Item("言語名", rn).Value, udhrTXT)
                Else
                    UDHRdic.Add(.Item("言語名", rn).Value, "インターネットに接続されていません。")
                    udhrTXT = "インターネットに接続されていません。"
                End If

            End If


            PanelExample4.VerticalScroll.Value = 0
            PanelExample4.HorizontalScroll.Value = 0

            'ミャンマー語 ではRightToLeft.Yesに必ずしなければならないので
            If .Item("L2R", rn).Value = "●" Then

                LabelEx4x.Text = " "
                LabelEx41.Text = " "

            End If

            Me.Refresh()


            ' Text containing "---" is split. Everything up to 4 characters past the start of the
            ' first "---" goes to LabelEx4x, and the rest goes to LabelEx41. Example: "AB---\nCD"
            ' gives IndexOf 2 and st 6, so the header is "AB---\n" and the body is "CD". Without
            ' "---" the header is empty.
            If udhrTXT.Contains("---") = True Then

                Dim st As Integer = udhrTXT.IndexOf("---") + 4
                LabelEx4x.Text = udhrTXT.Substring(0, st)
                LabelEx41.Text = udhrTXT.Substring(st, udhrTXT.Length - st)

            Else

                LabelEx4x.Text = ""
                LabelEx41.Text = udhrTXT

            End If

            Me.Refresh()
            Call Example4_reLocation()

            ' Only this exact language name, with CheckBoxMongolV checked, goes to
            ' Mongolian_Vertical. Every other row hides PictureBox1 and shows LabelEx41 again.
            If (.Item("言語名", rn).Value = "モンゴル語（ハルハ・モンゴル語、モンゴル文字）" And CheckBoxMongolV.Checked) Then

                Call Mongolian_Vertical()

            Else
                PictureBox1.Visible = False
                LabelEx41.Visible = True

            End If

            Me.Refresh()

        End With

    End Sub

    Private Sub DataGridViewEx4_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx4.CellMouseEnter

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim nc As Integer = e.ColumnIndex
        Dim nr As Integer = e.RowIndex

        If nr > -1 Then


        End If

    End Sub

    ''' <summary>
    ''' Opens URLs the same way as the Ex3 grid: 日 uses WikiJP, 英 uses WikiEN, and both Ｔ and Ｈ use
    ''' udhrTX. For Ｈ, every ".txt" in the URL is replaced by ".html" before opening, e.g.
    ''' "x/abc.txt" becomes "x/abc.html".
    ''' </summary>
    Private Sub DataGridViewEx4_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx4.CellContentClick

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim nc As Integer = e.ColumnIndex
        Dim nr As Integer = e.RowIndex

        Dim baseColName As String = ""


        Select Case dgv.Columns(e.ColumnIndex).Name
            Case "日"
                baseColName = "WikiJP"
            Case "英"
                baseColName = "WikiEN"
            Case "Ｔ", "Ｈ"
                baseColName = "udhrTX"
        End Select


        If baseColName <> "" Then

            Dim urlcol As Integer = -1
            For A As Integer = 0 To dgv.Columns.Count - 1
                If dgv.Columns(A).Name = baseColName Then urlcol = A
            Next

            If urlcol > -1 Then

                If dgv.Item(urlcol, nr).Value <> "" Then

                    If dgv.Columns(e.ColumnIndex).Name = "Ｈ" Then
                        System.Diagnostics.Process.Start(Replace(dgv.Item(urlcol, nr).Value, ".txt", ".html")) 'HTML版'
                    Else
                        System.Diagnostics.Process.Start(dgv.Item(urlcol, nr).Value)
                    End If

                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Syncs the Unicode views to the block row selected here. It returns early while
    ''' dgv5_CurrentPASS is True or dgvU5clicked is "U"; a mouse press on this grid sets
    ''' dgvU5clicked to "5", so a selection made by the user here gets through.
    ''' </summary>
    Private Sub DataGridViewEx5_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx5.CurrentCellChanged


        If dgv5_CurrentPASS Then Exit Sub

        If dgvU5clicked = "U" Then Exit Sub

        Dim dgv As DataGridView = CType(sender, DataGridView)

        If dgv.CurrentCell Is Nothing Then Exit Sub


        Dim nr As Integer = dgv.CurrentCell.RowIndex


        ' Uni_cdA holds the start code without its U+ prefix, and Uni_cdZ holds the CODE2 value.
        ' Both are stored before the EX5_SetPass check, so they stay current even when the rest of
        ' the handler is skipped.
        Uni_cdA = Replace(dgv.Item("CODE", nr).Value, "U+", "")
        Uni_cdZ = dgv.Item("CODE2", nr).Value



        If EX5_SetPass Then Exit Sub


        'dgvUnicodeは、マウスイベントで情報取得。

        If rbUnicodeBLOCK.Checked Then


            ' In block mode, DataGridViewExUnx is hidden while unicodeSetXX refills it, and then
            ' its first data cell is selected. TextBox2 gets the row-0 code with its last
            ' character replaced by the header text of column 1.
            With DataGridViewExUnx

                DataGridViewExUnx.Visible = False
                Call unicodeSetXX()
                DataGridViewExUnx.Visible = True

                DataGridViewExUnx.CurrentCell = DataGridViewExUnx.Item(1, 0)

                Dim sagyo As String = DataGridViewExUnx.Item(0, 0).Value

                sagyo = sagyo.Substring(0, sagyo.Length - 1) + DataGridViewExUnx.Columns(1).HeaderText

                TextBox2.Text = sagyo

                TextBox2.Refresh()


            End With


        Else


            ' In the other mode, the full table is built on first use, and UniRowNumber maps the
            ' upper-cased start code to a row. The grid scrolls only if that row's cell is off
            ' screen, and then the cell in column 1 becomes current.
            If DataGridViewExUni.RowCount = 0 Then Call unicodeSetEX()

            Dim rowNumb As Integer = UniRowNumber(Uni_cdA.ToUpper)


            If DataGridViewExUni.Item(1, rowNumb).Displayed = False Then
                DataGridViewExUni.FirstDisplayedScrollingRowIndex = rowNumb
            End If


            DataGridViewExUni.CurrentCell = DataGridViewExUni.Item(1, rowNumb)

        End If


        Me.Refresh()

    End Sub

    Private Sub DataGridViewEx5_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx5.CellMouseEnter

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim nc As Integer = e.ColumnIndex
        Dim nr As Integer = e.RowIndex

        If nr > -1 Then

        End If

    End Sub

    Private Sub DataGridViewEx5_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewEx5.CellContentClick

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim nc As Integer = e.ColumnIndex
        Dim nr As Integer = e.RowIndex

        Dim baseColName As String = ""


        Select Case dgv.Columns(e.ColumnIndex).Name


            ' The pdf column opens the chart PDF on the Unicode site, named after CODE with "+"
            ' removed, e.g. "U+0370" gives "U0370.pdf". Rows whose 区画名 begins with a full-width or
            ' ASCII parenthesis get no link.
            Case "pdf"
                Dim l7p As String = dgv.Item("区画名", nr).Value
                If (Not l7p.StartsWith("（")) And (Not l7p.StartsWith("(")) Then

                    System.Diagnostics.Process.Start("http://www.unicode.org/charts/PDF/" + Replace(dgv.Item("CODE", nr).Value, "+", "") + ".pdf")

                End If

        End Select


    End Sub

    Private Sub DataGridViewEx5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridViewEx5.MouseDown

        ' A mouse press here replaces any "U" in dgvU5clicked, so the CurrentCellChanged handler
        ' of this grid no longer exits on that check.
        dgvU5clicked = "5"

    End Sub

    ''' <summary>
    ''' Fills DataGridViewExUni with the code-point table for the plane of Uni_cdA. The table is
    ''' rebuilt only when no row of dtSetUni's ユニコード table falls in that plane's range; otherwise
    ''' the grid is only reset to its first visible cell.
    ''' </summary>
    Public Sub unicodeSetEX()


        With DataGridViewExUni

            Dim dtCODE As String = "0000"
            Dim dtCODZ As String = "FFF0"

            Dim dblSet As Boolean = False

            ' The plane range comes from the length of the hex code: 4 digits keep 0000–FFF0, 5
            ' digits prefix the first digit and 6 digits prefix the first two. Example: "1F600"
            ' gives 10000–1FFF0, i.e. 65536 to 131056, and "10FFFF" gives 100000–10FFF0, i.e.
            ' 1048576 to 1114096. Other lengths fall back to the 4-digit range.
            Select Case Uni_cdA.Length
                Case 4
                Case 5
                    dtCODE = Uni_cdA.Substring(0, 1) + dtCODE
                    dtCODZ = Uni_cdA.Substring(0, 1) + dtCODZ
                Case 6
                    dtCODE = Uni_cdA.Substring(0, 2) + "0000"
                    dtCODZ = Uni_cdA.Substring(0, 2) + "FFF0"
            End Select


            'Uni_cdは上記ビューの場合、UCSのデータ値のままでフィルタリング出来ない。

            Dim uc1 As Integer = CType("&H" + dtCODE, Integer)
            ' VB's String-to-Integer conversion reads the &H prefix as hexadecimal, so "&H0000"
            ' and "&HFFF0" become 0 and 65520 for the 十進 filter.
            Dim uc2 As Integer = CType("&H" + dtCODZ, Integer)

            ' The existence check runs only if the grid already has rows. On an empty grid, dblSet
            ' stays False and the table is built.
            If .Rows.Count > 0 Then
                Dim fdv As New DataView(dtSetUni.Tables("ユニコード"), "", "", DataViewRowState.CurrentRows)
                fdv.RowFilter = uc1 & " <= 十進 AND 十進 <= " & uc2
                If fdv.Count > 0 Then
                    dblSet = True
                End If
                fdv.Dispose()
            End If


            If dblSet = False Then 'データセットされていない。

                Dim dtTYP As System.Data.DataTable = dtTblUni
                Dim drow1 As System.Data.DataRow = dtRowUni

                Dim clm As DataGridViewColumn

                ' Grid styling and the columns of dtTYP are set up only when the grid has no rows
                ' yet. dtTYP is emptied and given a ｺｰﾄﾞ column, sixteen string columns 0 to F and
                ' an integer 十進 column.
                If .Rows.Count = 0 Then
                    .AllowUserToAddRows = False
                    .AllowUserToResizeRows = False

                    .DefaultCellStyle.Font = sysFont

                    .RowsDefaultCellStyle.BackColor = PanelExample1.BackColor
                    .RowsDefaultCellStyle.ForeColor = PanelExample1.ForeColor
                    .RowsDefaultCellStyle.SelectionBackColor = System.Drawing.Color.FromKnownColor(KnownColor.Highlight)
                    .RowsDefaultCellStyle.SelectionForeColor = System.Drawing.Color.FromKnownColor(KnownColor.HighlightText)


                    '# ヘッダー カスタマイズ
                    .RowTemplate.HeaderCell = New dgvRowHeaderCell
                    .Columns.Clear()
                    .AllowDrop = False
                    .ShowCellToolTips = False

                    dtTYP.Clear()
                    dtTYP.Columns.Clear()

                    dtTYP.Columns.Add(New DataColumn("ｺｰﾄﾞ", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("0", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("1", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("2", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("3", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("4", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("5", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("6", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("7", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("8", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("9", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("A", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("B", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("C", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("D", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("E", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("F", GetType(String)))
                    dtTYP.Columns.Add(New DataColumn("十進", GetType(Integer)))


                End If


                ' Unicode_Internal is called for 17 start values in ascending order, one per plane
                ' from 0000 to 100000.
                Dim uni_strt() As String = {"0000", "10000", "20000", "30000", "40000", "50000", "60000", "70000", _
                                            "80000", "90000", "A0000", "B0000", "C0000", "D0000", "E0000", "F0000", "100000"}

                For i As Integer = 0 To uni_strt.Length - 1
                    Call Unicode_Internal(uni_strt(i))
                Next


                ' The grid is bound to a view of the ユニコード table sorted by 十進, so rows appear in
                ' numeric 十進 order whatever order they were added in.
                dtViewUni = New System.Data.DataView(dtSetUni.Tables("ユニコード"), "", "十進", DataViewRowState.CurrentRows)


                .DataSource = dtViewUni

                .TopLeftHeaderCell.Value = "CODE"
                .TopLeftHeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter


                .AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
                .AllowUserToResizeColumns = True


                .RowsDefaultCellStyle.Font = FntExp

                .RowsDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .RowHeadersWidthSizeMode = DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
                .RowHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

                .Columns(0).Visible = False
                .Columns(17).Visible = False


                ' Sorting by header click is turned off, so the 十進 order set by the view is kept.
                For Each clm In .Columns
                    clm.SortMode = DataGridViewColumnSortMode.NotSortable
                    clm.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
                    clm.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                Next

            End If

            ' Column 1 is used because column 0 is hidden, and a hidden cell cannot be made the
            ' current cell.
            .CurrentCell = .Item(1, 0)

        End With

        Me.Refresh()

    End Sub






End Class
