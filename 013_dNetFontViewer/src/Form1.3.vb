' This part of Form1 styles several language and Unicode-block grids, opens links, and reacts when
' a font row is picked. DataGridViewEx3 and DataGridViewEx4 do a full styling pass from
' RowPrePaint, guarded by vsDGV3 and vsDGV4 so it runs once until a column-header click clears the
' flag. DataGridViewEx5 is styled row by row as each row paints. Choosing a font in
' DataGridViewEx1 or DataGridViewEx2 goes through FontSelectChange, which fills the style list,
' the checkboxes, the title and the icon before handing off to LabelDispChange. ffnSPOIL and
' GetEnglishFontName are helpers that work only from a font's file name or family name.
Imports System.Environment
Imports System.Globalization
Imports System.Text
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text.Encoding
Imports System.Drawing.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "プロパティ用関数群"
    ''' <summary>
    ''' Switches the icon checkbox, the Properties and Explorer menu items and their separator off
    ''' together when sw_SevenOrLater is True, and back on when it is False, so the four controls
    ''' always share one visibility.
    ''' </summary>
    Private Sub style_SevenOrLater()
        If sw_SevenOrLater Then
            CheckBoxICON.Visible = False
            ToolStripMenuItem_Properties.Visible = False
            ToolStripMenuItem_Explorer.Visible = False
            ToolStripSeparator1.Visible = False
        Else
            CheckBoxICON.Visible = True
            ToolStripMenuItem_Properties.Visible = True
            ToolStripMenuItem_Explorer.Visible = True
            ToolStripSeparator1.Visible = True
        End If
    End Sub
#End Region

#Region "フォーム関連イベント"
    ''' <summary>
    ''' Runs the DataGridViewEx1 setup once the form is on screen, then repaints the whole form so
    ''' the new styling shows at once.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DGV1_VisualSet()
        Me.Refresh()
    End Sub
#End Region

#Region "DEBUG"
    ''' <summary>
    ''' Fills the L2R column of DataGridViewEx4 by downloading, for each row, the URL in udhrTX with
    ''' ".txt" replaced by ".charcount", then searching the returned text for any of the listed
    ''' script names. A match writes "●" and shows the row's language name in a message box; no
    ''' match writes an empty string. DGV4_VisualSet later reads that "●" to right-align the 639-3
    ''' cell. The method stops at once when the grid has no current cell, and any download failure
    ''' ends the loop, with the Finally block still disposing the WebClient.
    ''' </summary>
    Private Sub debugL2R()
        Dim DataGridViewEx4 As DataGridView = Me.DataGridViewEx4
        Dim wc As WebClient
        Dim rslt As String
        Dim pth As String
        Dim lstInx As Integer
        If DataGridViewEx4.CurrentCell Is Nothing Then Exit Sub
        wc = New WebClient
        ' Decodes the downloaded character-count text as UTF-8 before the Contains checks run on
        ' it.
        wc.Encoding = UTF8
        Try
        For lstInx = 0 To DataGridViewEx4.Rows.Count - 1
            pth = DataGridViewEx4.Item("udhrTX", lstInx).Value
            ' String.Replace changes every ".txt" in the path, not only the extension.
            rslt = wc.DownloadString(pth.Replace(".txt", ".charcount"))
            If rslt.Contains("ARABIC LETTER") _
            Or rslt.Contains("HEBREW LETTER") _
            Or rslt.Contains("THAANA LETTER") _
            Or rslt.Contains("SYRIAC LETTER") _
            Or rslt.Contains("NKO LETTER") _
            Or rslt.Contains("SAMARITAN LETTER") _
            Or rslt.Contains("MANDAIC LETTER") _
            Or rslt.Contains("ARABIC LIGATURE") _
            Or rslt.Contains("CYPRIOT SYLLABLE") _
            Or rslt.Contains("IMPERIAL ARAMAIC LETTER") _
            Or rslt.Contains("PALMYRENE LETTER") _
            Or rslt.Contains("NABATAEAN LETTER") _
            Or rslt.Contains("HATRAN LETTER") _
            Or rslt.Contains("LYDIAN LETTER") _
            Or rslt.Contains("MEROITIC") _
            Or rslt.Contains("KHAROSHTHI") _
            Or rslt.Contains("ARABIAN") _
            Or rslt.Contains("MANICHAEAN") _
            Or rslt.Contains("AVESTAN") _
            Or rslt.Contains("PARTHIAN") _
            Or rslt.Contains("PAHLAVI") _
            Or rslt.Contains("OLD TURKIC") _
            Or rslt.Contains("OLD HUNGARIAN") _
            Or rslt.Contains("MENDE KIKAKUI") _
            Then
                MsgBox(DataGridViewEx4.Item("言語名", lstInx).Value)
                DataGridViewEx4.Item("L2R", lstInx).Value = "●"
            Else
                DataGridViewEx4.Item("L2R", lstInx).Value = ""
            End If
        Next lstInx
        Finally
            wc.Dispose()
        End Try
    End Sub
#End Region

#Region "ffnの分折と曇らせ関数群"
    ''' <summary>
    ''' Returns True when a font file name is in the fixed set this viewer handles differently;
    ''' every other name returns False.
    ''' </summary>
    Private Function ffnSPOIL(ByVal ffn As String) As Boolean
        '非対応フォントのffn（いわゆる渡された引数）を対象とする
        Dim flg As Boolean = False

        ' With Select Case True the first Case whose condition is True wins and the rest are
        ' skipped. For example, "NotoSansCJKjp-Regular.otf" passes the first three Cases and
        ' matches the StartsWith("NotoSansCJK") Case, while "arial.ttf" matches none and keeps flg
        ' False.
        Select Case True
            '曇らせたいffn（非対応フォント）をCase文で用意
            Case ffn = "zhmono.otf"
                flg = True
            ' The extension test is case-sensitive, so ".fon" and ".FON" each need their own Case;
            ' a mixed-case extension such as ".Fon" matches neither and returns False.
            Case Path.GetExtension(ffn) = ".fon"  '非対応フォントのffn（拡張子）を指定
                flg = True
            Case Path.GetExtension(ffn) = ".FON"  '非対応フォントのffn（拡張子）を指定
                flg = True
            Case ffn.StartsWith("NotoSansCJK")  '非対応フォントのffnを指定
                flg = True
            Case ffn.StartsWith("NotoSerifCJK")  '非対応フォントのffnを指定
                flg = True
            Case ffn.StartsWith("NotoSansMonoCJK")  '非対応フォントのffnを指定
                flg = True
        End Select

        Return flg
    End Function
#End Region

#Region "Etc イベント"
    ''' <summary>
    ''' One handler serves four link labels. It reads the target from the label's first Link, so
    ''' LinkData must be set on Links(0); a Nothing LinkData makes ToString throw before anything
    ''' opens. Process.Start hands the string to the shell, which opens a URL in the default
    ''' browser.
    ''' </summary>
    Private Sub LinkLabelS_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1x.LinkClicked, LinkLabel2x.LinkClicked, LinkLabel3x.LinkClicked, LinkLabel4x.LinkClicked
        'LinkLabelS_LinkClicked（VBで作ったLinkLabelが「ブラウザでの表示に対応した」キッカケ）
        Dim path As String
        Dim LLabel = DirectCast(sender, LinkLabel)

        'リンクされた文字列を訪問済の色に変える
        LLabel.LinkVisited = True

        'リンク先の取得
        path = LLabel.Links(0).LinkData.ToString()

        'リンク先をブラウザで開く
        Process.Start(path)
    End Sub
#End Region

#Region "イベント"
#Region "DataGridViewEx3"
    ''' <summary>
    ''' Clearing vsDGV3 makes the next RowPrePaint rerun the full DGV3_VisualSet pass, so row styles
    ''' and tooltips are applied again after a header click.
    ''' </summary>
    Private Sub DataGridViewEx3_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewEx3.ColumnHeaderMouseClick
        vsDGV3 = False
    End Sub

    ''' <summary>
    ''' RowPrePaint fires for every row that paints, but DGV3_VisualSet returns at once while vsDGV3
    ''' is True, so the full pass runs only once per reset.
    ''' </summary>
    Private Sub DataGridViewEx3_RowPrePaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewEx3.RowPrePaint
        DGV3_VisualSet()
    End Sub

    ''' <summary>
    ''' Looks up column indexes by name, then for each row sets the background, right-aligns 現地語表記
    ''' when mark holds "●", and gives each of the three button columns a tooltip built from its
    ''' link column or disables it. Ends with fixed fill weights and sets vsDGV3 so repaints skip
    ''' the pass.
    ''' </summary>
    Private Sub DGV3_VisualSet()
        Dim DataGridViewEx3 As DataGridView = Me.DataGridViewEx3
        Dim nm3, nm4, nm5, nm1, nm120a, nm120b, nm120c As Integer

        If vsDGV3 Then
            Exit Sub
        Else

            nm3 = 0 : nm4 = 0 : nm5 = 0
            nm1 = 0 : nm120a = 0 : nm120b = 0 : nm120c = 0

            With DataGridViewEx3
                Dim k As Integer
                ' A column name that is not found leaves its index at 0, so cells are then read
                ' from and written to the first column.
                For k = 0 To .Columns.Count - 1
                    Select Case .Columns(k).Name
                        Case "言語名" : nm1 = k
                        Case "WikiJPdc1" : nm3 = k
                        Case "WikiJPdc2" : nm4 = k
                        Case "LangWikiURL" : nm5 = k
                        Case "説明1" : nm120a = k
                        Case "説明2" : nm120b = k
                        Case "page" : nm120c = k
                    End Select
                Next k

                Dim LfgsIndx As Integer
                For LfgsIndx = 0 To .Rows.Count - 1
                    .Rows(LfgsIndx).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.ControlLightLight)

                    'mark列に「●」が入ってる行については言語の表記法が「右から左」である
                    If .Item("mark", LfgsIndx).Value = "●" Then

                        .Item("現地語表記", LfgsIndx).Style.Alignment = DataGridViewContentAlignment.MiddleRight

                    End If

                    ' Under Option Strict Off this is a string comparison in which a Nothing cell
                    ' value counts as empty, so both Nothing and "" take the disabled branch.
                    If .Item(nm3, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                        ' UnescapeDataString turns percent escapes back into readable characters
                        ' for the tooltip, e.g. "%20" becomes a space; CR+LF pairs split the
                        ' tooltip into three lines.
                        .Item(nm120a, LfgsIndx).ToolTipText = .Item(nm1, LfgsIndx).Value & " についての、ウィキペディア日本語版での説明" & Chr(13) & Chr(10) & _
                                                              Uri.UnescapeDataString(.Item(nm3, LfgsIndx).Value) & Chr(13) & Chr(10) & _
                                                              "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    Else
                        .Item(nm120a, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                        ' The cast assumes the button columns hold DataGridViewDisableButtonCell;
                        ' any other cell type throws InvalidCastException here.
                        Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120a), DataGridViewDisableButtonCell)
                        DDCt.Enabled = False
                    End If

                    If .Item(nm4, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                        .Item(nm120b, LfgsIndx).ToolTipText = .Item(nm1, LfgsIndx).Value & " についての、ウィキペディア日本語版での説明 (2)" & Chr(13) & Chr(10) & _
                                                              Uri.UnescapeDataString(.Item(nm4, LfgsIndx).Value) & Chr(13) & Chr(10) & _
                                                              "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    Else
                        .Item(nm120b, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                        Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120b), DataGridViewDisableButtonCell)
                        DDCt.Enabled = False
                    End If

                    If .Item(nm5, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                        .Item(nm120c, LfgsIndx).ToolTipText = .Item(nm1, LfgsIndx).Value & " 版 Wikipedia のメインページ" & Chr(13) & Chr(10) & _
                                                              Uri.UnescapeDataString(.Item(nm5, LfgsIndx).Value) & Chr(13) & Chr(10) & _
                                                              "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    Else
                        .Item(nm120c, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                        Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120c), DataGridViewDisableButtonCell)
                        DDCt.Enabled = False
                    End If
                Next LfgsIndx

                ' FillWeight values are relative: in this grid 言語名 at 200 gets about 3.3 times the
                ' width of 説明1 at 60 when the columns fill the grid.
                .Columns("言語名").FillWeight = 200
                .Columns("英名").FillWeight = 180
                .Columns("現地語表記").FillWeight = 200
                .Columns("地域").FillWeight = 110
                .Columns("説明1").FillWeight = 60
                .Columns("説明2").FillWeight = 60
                .Columns("page").FillWeight = 60
            End With

            vsDGV3 = True
        End If

    End Sub
#End Region

#Region "DataGridViewEx4"
    ''' <summary>
    ''' Clearing vsDGV4 lets the next RowPrePaint rerun the full DGV4_VisualSet pass.
    ''' </summary>
    Private Sub DataGridViewEx4_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewEx4.ColumnHeaderMouseClick
        vsDGV4 = False
    End Sub

    Private Sub DataGridViewEx4_RowPrePaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewEx4.RowPrePaint
        DGV4_VisualSet()
    End Sub

    ''' <summary>
    ''' Same pattern as DGV3_VisualSet with four button columns: 日 and 英 depend on WikiJP and
    ''' WikiEN, while both Ｔ and Ｈ depend on the single udhrTX value, so those two are always
    ''' enabled or disabled together. It also aligns 639-3 from the L2R flag.
    ''' </summary>
    Private Sub DGV4_VisualSet()
        Dim DataGridViewEx4 As DataGridView = Me.DataGridViewEx4
        Dim nm3, nm4, nm5, nm1, nm120a, nm120b, nm120c, nm120d As Integer

        If vsDGV4 Then Exit Sub

        nm3 = 0 : nm4 = 0 : nm5 = 0
        nm1 = 0 : nm120a = 0 : nm120b = 0 : nm120c = 0 : nm120d = 0

        With DataGridViewEx4
            Dim k As Integer
            For k = 0 To .Columns.Count - 1
                Select Case .Columns(k).Name
                    Case "言語名" : nm1 = k
                    Case "WikiJP" : nm3 = k
                    Case "WikiEN" : nm4 = k
                    ' udhrTX supplies the link for both the Ｔ tooltip and, after a text swap, the
                    ' Ｈ tooltip.
                    Case "udhrTX" : nm5 = k
                    Case "日" : nm120a = k
                    Case "英" : nm120b = k
                    Case "Ｔ" : nm120c = k
                    Case "Ｈ" : nm120d = k
                End Select
            Next k
            '-----------------------------------
            Dim LfgsIndx As Integer
            For LfgsIndx = 0 To .Rows.Count - 1
                .Rows(LfgsIndx).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.ControlLightLight)

                If .Item(nm3, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    .Item(nm120a, LfgsIndx).ToolTipText = .Item(nm1, LfgsIndx).Value & " についての、ウィキペディア日本語版での説明" & Chr(13) & Chr(10) & _
                                                          Uri.UnescapeDataString(.Item(nm3, LfgsIndx).Value) & Chr(13) & Chr(10) & _
                                                          "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                Else
                    .Item(nm120a, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120a), DataGridViewDisableButtonCell)
                    DDCt.Enabled = False
                End If

                If .Item(nm4, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    .Item(nm120b, LfgsIndx).ToolTipText = .Item(nm1, LfgsIndx).Value & " についての、英語版 Wikipedia での説明" & Chr(13) & Chr(10) & _
                                                          Uri.UnescapeDataString(.Item(nm4, LfgsIndx).Value) & Chr(13) & Chr(10) & _
                                                          "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                Else
                    .Item(nm120b, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120b), DataGridViewDisableButtonCell)
                    DDCt.Enabled = False
                End If

                If .Item(nm5, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    .Item(nm120c, LfgsIndx).ToolTipText = "Unicode.org にある「世界人権宣言」の " & .Item(nm1, LfgsIndx).Value & " 版プレーンテキスト" & Chr(13) & Chr(10) & _
                                                          Uri.UnescapeDataString(.Item(nm5, LfgsIndx).Value) & Chr(13) & Chr(10) & _
                                                          "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                Else
                    .Item(nm120c, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120c), DataGridViewDisableButtonCell)
                    DDCt.Enabled = False
                End If

                If .Item(nm5, LfgsIndx).Value <> "" Then
#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                    ' The HTML link is the plain-text path with ".txt" replaced, e.g. ".../x.txt"
                    ' becomes ".../x.html", then unescaped for display.
                    .Item(nm120d, LfgsIndx).ToolTipText = "Unicode.org にある「世界人権宣言」の " & .Item(nm1, LfgsIndx).Value & " 版 閲覧用 HTML ページ" & Chr(13) & Chr(10) & _
                                                          Uri.UnescapeDataString(Replace(.Item(nm5, LfgsIndx).Value, ".txt", ".html")) & _
                                                          Chr(13) & Chr(10) & _
                                                          "を、ブラウザを使って表示します。"
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
                Else
                    .Item(nm120d, LfgsIndx).ToolTipText = "（無効：このボタンには関連データがありません）"
                    Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(LfgsIndx).Cells(nm120d), DataGridViewDisableButtonCell)
                    DDCt.Enabled = False
                End If
                ' Both branches set the alignment explicitly, so a cell that was right-aligned
                ' before the L2R value changed goes back to left on the next pass.
                If .Item("L2R", LfgsIndx).Value = "●" Then
                    .Item("639-3", LfgsIndx).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                Else
                    .Item("639-3", LfgsIndx).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                End If
            Next LfgsIndx

            .Columns("言語名").FillWeight = 250
            .Columns("英名").FillWeight = 150
            .Columns("639-3").FillWeight = 50
            .Columns("地域").FillWeight = 90
            .Columns("日").FillWeight = 40
            .Columns("英").FillWeight = 40
            .Columns("Ｔ").FillWeight = 40
            .Columns("Ｈ").FillWeight = 40
        End With

        vsDGV4 = True

    End Sub
#End Region

#Region "DataGridViewEx5"
    ''' <summary>
    ''' A click whose RowIndex is negative hit the header row rather than a data cell, and only that
    ''' case sets dgv5_CurrentPASS.
    ''' </summary>
    Private Sub DataGridViewEx5_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewEx5.CellMouseClick
        If e.RowIndex < 0 Then
            dgv5_CurrentPASS = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Sets dgv5_CurrentPASS, finds the row whose CODE, with "U+" removed, equals Uni_cdA, and
    ''' makes that row's CODE cell current. For example, CODE "U+0600" is compared as "0600". The
    ''' flag stays True across the CurrentCell assignment and is cleared only afterward, and vsDGV5
    ''' is reset so DGV5_VisualSet can run again.
    ''' </summary>
    Private Sub DataGridViewEx5_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewEx5.ColumnHeaderMouseClick
        dgv5_CurrentPASS = True

        Dim DataGridViewEx5 As DataGridView = Me.DataGridViewEx5

        Dim Uni_cdB As String
        Dim LfgsIndx As Integer
        For LfgsIndx = 0 To DataGridViewEx5.Rows.Count - 1
            ' A Nothing in any CODE cell makes ToString throw, so every row needs a CODE value.
            Uni_cdB = DataGridViewEx5.Item("CODE", LfgsIndx).Value.ToString.Replace("U+", "")

            If Uni_cdA = Uni_cdB Then
                DataGridViewEx5.CurrentCell = DataGridViewEx5.Item("CODE", LfgsIndx)
                Exit For
            End If
        Next LfgsIndx
        dgv5_CurrentPASS = False
        vsDGV5 = False
    End Sub

    ''' <summary>
    ''' Passes only the index of the row about to paint, so DataGridViewEx5 is styled one row at a
    ''' time rather than in a full pass.
    ''' </summary>
    Private Sub DataGridViewEx5_RowPrePaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewEx5.RowPrePaint
        Dim IndX As Integer = e.RowIndex
        DGV5_RowPrePaint(IndX)
    End Sub

    ''' <summary>
    ''' Sets column fill weights once: it does nothing before Initialized is True or while vsDGV5 is
    ''' already set.
    ''' </summary>
    Private Sub DGV5_VisualSet()
        If Not Initialized Then Exit Sub
        If vsDGV5 Then Exit Sub

        With DataGridViewEx5
            .Columns("CODE").FillWeight = 90
            .Columns("区画名").FillWeight = 240
            .Columns("英名").FillWeight = 70
            .Columns("かな").FillWeight = 70
            .Columns("順").FillWeight = 40
            .Columns("pdf").FillWeight = 40

            vsDGV5 = True
        End With
    End Sub

    ''' <summary>
    ''' Styles one row of DataGridViewEx5 from its 区画名 text. A name starting with a full-width or
    ''' half-width "(" gets a gray background and a disabled pdf button; any other name gets the
    ''' window color and a pdf tooltip. Nothing happens while the grid is hidden.
    ''' </summary>
    Private Sub DGV5_RowPrePaint(ByVal R As Integer)
        Dim ctext As String

        With DataGridViewEx5
            If .Visible = False Then Exit Sub

            ctext = .Item("区画名", R).Value
            ' ctext must not be Nothing, or StartsWith throws; And evaluates both tests, which is
            ' harmless here because both only read ctext.
            If ctext.StartsWith("（") = False And ctext.StartsWith("(") = False Then

                .Rows(R).DefaultCellStyle.BackColor = Color.FromKnownColor(KnownColor.Window)

                ' The PDF name is CODE with the "+" removed: "U+0600" becomes "U0600", giving
                ' .../PDF/U0600.pdf.
                .Item("pdf", R).ToolTipText = .Item("区画名", R).Value & " についての、Unicode コード表 PDFドキュメント " & Chr(13) & Chr(10) & _
                "http://www.unicode.org/charts/PDF/" & Replace(.Item("CODE", R).Value, "+", "") & ".pdf" & Chr(13) & Chr(10) & _
                          "を、ブラウザを使って表示します。"
            Else
                .Rows(R).DefaultCellStyle.BackColor = Color.Gainsboro

                .Item("pdf", R).ToolTipText = "（無効：このボタンには関連データがありません）"
                Dim DDCt As DataGridViewDisableButtonCell = DirectCast(.Rows(R).Cells("pdf"), DataGridViewDisableButtonCell)
                DDCt.Enabled = False
            End If

        End With
    End Sub
#End Region

#End Region

#Region "フォントをイベントで選択した時に発生させることによりコントロールを制御定義"
    ''' <summary>
    ''' Returns the en-US (LCID 1033) name of the installed family whose Name equals jpnName. The
    ''' input comes back unchanged when no family matches or when the English name is empty.
    ''' </summary>
    Protected Function GetEnglishFontName(ByVal jpnName As String) As String
        Dim colr As Integer
        ' hScanListColls = 新規に初期化された InstalledFontCollection オブジェクト
        Dim hScanListColls As New InstalledFontCollection()

        ' hScanListCollsにインストールされているフォントの配列を返します。
        Dim hScanList As FontFamily() = hScanListColls.Families
        ' The Families array was taken before the call, so disposing the collection here does not
        ' affect the loop below.
        hScanListColls.Dispose()

        ' 英語圏のロケールをLCIDに変換する方法
        colr = CultureInfo.GetCultureInfo("en-US").LCID
        ' （結果＝1033）
        Dim fName As String = String.Empty

        Dim ffnCollns As FontFamily
        For Each ffnCollns In hScanList
            ' Name is compared exactly, so a difference in case or spacing counts as no match and
            ' the input is returned.
            If ffnCollns.Name = jpnName Then
                fName = ffnCollns.GetName(colr)
                Exit For
            End If
        Next ffnCollns

        If String.IsNullOrEmpty(fName) Then
            fName = jpnName
        End If

        Return fName
    End Function

#Region "フォント選択が変わればTextBox長計測とForm.Text（タイトル）を変える"
    ''' <summary>
    ''' One handler serves both font grids; FontSelectChange decides from the radio buttons which
    ''' grid may update the shared controls.
    ''' </summary>
    Private Sub DataGridViewEx12_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewEx1.CurrentCellChanged, DataGridViewEx2.CurrentCellChanged
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)
        FontSelectChange(dgv)
    End Sub
#End Region

#Region "フォント選択の変わったことに対する処理"
    ''' <summary>
    ''' Applies the selected font row to the shared controls. Grid 1 updates the name label,
    ''' TextBox1 and the title only when rbFontInstalled is checked, and grid 2 only when
    ''' rbFontUnInst is checked. Both grids then fill the style list from columns 3 to 5, enable
    ''' CheckBox1 and CheckBox2 from columns 6 and 7, set the form icon, and call LabelDispChange.
    ''' </summary>
    Private Sub FontSelectChange(ByVal dgv As DataGridView)
        Dim rcnt As Integer

        If dgv.CurrentCell Is Nothing Then Exit Sub

        ' By fixed column position, 0 is the font name, 2 the English name, and 3 to 7 hold "*"
        ' flags.
        rcnt = dgv.CurrentCell.RowIndex
        'いったんTextBox１内でせんた
        Dim tbxI As Integer = TextBox1.SelectionStart

        'DataGridViewEx1のCurrentCellChangedだけに呼応
        If rbFontInstalled.Checked And dgv.Name = DataGridViewEx1.Name Then
            '英名表示
            LabelEnglishName.Text = dgv.Item(2, rcnt).Value

#Disable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。
            ' Setting Text resets the caret, which is why SelectionStart was saved in tbxI
            ' beforehand; tbx1inn decides whether that saved position or the start of the text is
            ' used.
            TextBox1.Text = dgv.Item(0, rcnt).Value
#Enable Warning BC42016 ' 暗黙的な変換 'Object' から 'String' への変換です。

            If tbx1inn Then
                TextBox1.SelectionStart = tbxI
                TextBox1.SelectionLength = 0
            Else
                TextBox1.SelectionStart = 0
            End If
            '--------------------
            'タイトル内を書きかえ
            Me.Text = "[" & dgv.Item(0, rcnt).Value & "]  -  dNetFontViewer"
        End If

        'DataGridViewEx2のCurrentCellChangedだけに呼応
        If rbFontUnInst.Checked And dgv.Name = DataGridViewEx2.Name Then
            '英名表示
            LabelEnglishName.Text = dgv.Item(2, rcnt).Value

            TextBox1.Text = dgv.Item(0, rcnt).Value

            If tbx1inn Then
                TextBox1.SelectionStart = tbxI
                TextBox1.SelectionLength = 0
            Else
                TextBox1.SelectionStart = 0
            End If
            '--------------------
            'タイトル内を書きかえ
            Me.Text = "[" & dgv.Item(0, rcnt).Value & "]  -  dNetFontViewer"
        End If
        '=========================================
        'ここからがDataGridViewEx1/2共通であるセル用のすべき処
        ListBox1.Items.Clear()
        Dim tmp As String = ""

        ' Each "*" flag adds one entry. For example, with columns 4 and 5 set and column 3 blank,
        ' the list becomes 斜体, 太字 and then 太字 斜体, because Bold Italic is added only when both 4
        ' and 5 are "*".
        If dgv.Item(3, rcnt).Value = "*" Then
            ' The tab and the ideographic space U+3000 separate the Japanese style name from the
            ' English one in each list line.
            tmp = "標準" + vbTab + ChrW(&H3000) + "Regular"
            ListBox1.Items.Add(tmp)
        End If
        If dgv.Item(4, rcnt).Value = "*" Then
            tmp = "斜体" + vbTab + ChrW(&H3000) + "Italic"
            ListBox1.Items.Add(tmp)
        End If
        If dgv.Item(5, rcnt).Value = "*" Then
            tmp = "太字" + vbTab + ChrW(&H3000) + "Bold"
            ListBox1.Items.Add(tmp)
        End If
        If dgv.Item(4, rcnt).Value = "*" And _
           dgv.Item(5, rcnt).Value = "*" Then
            tmp = "太字 斜体" + vbTab + ChrW(&H3000) + "Bold Italic"
            ListBox1.Items.Add(tmp)
        End If
        '===
        If dgv.Item(6, rcnt).Value = "*" Then
            CheckBox1.Enabled = True
        Else
            CheckBox1.Enabled = False
        End If
        If dgv.Item(7, rcnt).Value = "*" Then
            CheckBox2.Enabled = True
        Else
            CheckBox2.Enabled = False
        End If

        ' The list selection and the unchecking of both checkboxes happen while chgByPG is True,
        ' and it is cleared only after all of them.
        chgByPG = True
        ListBox1.Refresh()  '◆これしないと下の行でCurrentItemThumnail描画が遅れる
        ' With no "*" in columns 3 to 5 the list stays empty and nothing is selected.
        If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0

        CheckBox1.Checked = False
        CheckBox2.Checked = False
        chgByPG = False

        If CheckBoxICON.Checked Then
            ' The cell value is assigned as the form Icon through late binding, so the Icon column
            ' must hold an Icon object.
            Icon = dgv.Item("Icon", dgv.CurrentCell.RowIndex).Value
        Else
            Icon = My.Resources.dNetFontViewer
        End If

        ' Marks the font part as the current selection before LabelDispChange runs, so that method
        ' sees "F" in Fswitch.
        Fswitch = "F"c  'フォント部分が選ばれたよ！
        LabelDispChange()
    End Sub
#End Region

#End Region

#Region "DisMiss"
#End Region

End Class
