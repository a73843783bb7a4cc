' Shows an enlarged view of the character picked in either Unicode grid, plus details of the
' Unicode block it belongs to, and acts on the font files of the selected font row. Selecting a
' cell, or changing a colour, mode or size option, runs UDGV_Zoom. UDGV_Zoom sets the font,
' colours and text of LabelUniZOOM, then looks the code up in DataGridViewEx5. The label's Paint
' handler can draw GDI+ and GDI renderings over or instead of the label's own text. It relies on
' shared form state: FntExp, Uni_cdA, Uni_cdZ and firstSysFntGet. The menu handlers treat the
' FilePath column as one path or several paths separated by tabs.
Option Explicit On
Option Infer Off
Imports System
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports System.Drawing
Imports System.Drawing.Text
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Serves both Unicode grids because the grid is taken from sender. The zoom view is rebuilt
    ''' for whichever cell is current.
    ''' </summary>
    Private Sub DataGridViewExUni_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewExUni.CurrentCellDirtyStateChanged, DataGridViewExUnx.CurrentCellDirtyStateChanged
        Dim looktypesG As DataGridView, RW As Integer, CL As Integer
        looktypesG = DirectCast(sender, DataGridView)
        If looktypesG.CurrentCell Is Nothing Then Exit Sub
        RW = looktypesG.CurrentCell.RowIndex
        CL = looktypesG.CurrentCell.ColumnIndex
        UDGV_Zoom(looktypesG, CL, RW)
    End Sub

    ''' <summary>
    ''' The tooltip is the full code: the row header without its last character, followed by the
    ''' column header. For example, row header "304x" and column header "2" give "3042".
    ''' </summary>
    Private Sub DataGridViewExUni_CellToolTipTextNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellToolTipTextNeededEventArgs) Handles DataGridViewExUni.CellToolTipTextNeeded, DataGridViewExUnx.CellToolTipTextNeeded
        Dim looktypesG As DataGridView, RW As Integer, CL As Integer, strD As String
        looktypesG = DirectCast(sender, DataGridView)
        If looktypesG.CurrentCell Is Nothing Then Exit Sub
        RW = e.RowIndex
        CL = e.ColumnIndex
        ' Header cells report index -1, so row headers, column headers and the corner cell get no
        ' tooltip.
        If (RW < 0) Or (CL < 0) Then Exit Sub
        strD = looktypesG.Rows(RW).HeaderCell.Value.ToString
        strD = strD.Substring(0, strD.Length - 1) + looktypesG.Columns(CL).HeaderCell.Value.ToString
        e.ToolTipText = strD
    End Sub

    ''' <summary>
    ''' C and R give the cell to show. Column 0 holds the row's code, and columns 1 to 16 hold one
    ''' character each, under a hex-digit header. The label is restyled first, then the text block
    ''' below it is filled in. Callers pass the grid's own current cell.
    ''' </summary>
    Private Sub UDGV_Zoom(ByVal UDGV As System.Windows.Forms.DataGridView, ByVal C As Integer, ByVal R As Integer)
        Dim iFlg As Integer
        Dim ivar As Integer
        Dim LookDGV As DataGridView, strMK As String
        Dim strCD As String, P As String, strH As String
        '選択セルがなければ以降の処理を行わない
        If UDGV.CurrentCell Is Nothing Then Exit Sub
        '表示中のフォントがなければ以降の処理を行わない
        If FntExp Is Nothing Then Exit Sub
        ' Zoom 表示専用 フォントを作成します。　更にそれをラベルに登録です。
        Dim FntZoom As New Drawing.Font(FntExp.FontFamily(), FntExp.Size() * Convert.ToSingle(Me.NumericUpDown2.Value), FntExp.Style) 'はじめに指定したサイズにパラパラめくり
        ' The zoom font keeps the family and style of FntExp, and its size is that size times
        ' NumericUpDown2. For example, 12 pt × 4 gives 48 pt.
        Me.LabelUniZOOM.Font = FntZoom
        ' With rbUnicodeBW off, only the invert option matters. With it on, rows inside the
        ' Uni_cdA–Uni_cdZ range use the normal colours and all other rows are greyed.
        If Me.rbUnicodeBW.Checked = False Then
            If Me.cbZoomNegaPosi.Checked = False Then
                Me.LabelUniZOOM.BackColor = Drawing.Color.FromKnownColor(KnownColor.Window)  'ラベル上の四角形の背景色を変えます。
                Me.LabelUniZOOM.ForeColor = Drawing.Color.FromKnownColor(KnownColor.ControlText)
            Else
                Me.LabelUniZOOM.BackColor = Drawing.Color.FromKnownColor(KnownColor.ControlText)  'ラベル上の四角形の背景色を変えます。
                Me.LabelUniZOOM.ForeColor = Drawing.Color.FromKnownColor(KnownColor.Window)
            End If
        Else
            strMK = UDGV(0, R).Value.ToString
            ' The codes are compared as strings. Requiring equal length keeps the text order in
            ' line with numeric order, so "FF" cannot fall between "100" and "1FF".
            If (Uni_cdA <= strMK) And (strMK <= Uni_cdZ) And (strMK.Length = Uni_cdA.Length) Then
                If Me.cbZoomNegaPosi.Checked = False Then
                    Me.LabelUniZOOM.BackColor = Drawing.Color.FromKnownColor(KnownColor.Window)  'ラベル上の四角形の背景色を変えます。
                    Me.LabelUniZOOM.ForeColor = Drawing.Color.FromKnownColor(KnownColor.ControlText)
                Else
                    Me.LabelUniZOOM.BackColor = Drawing.Color.FromKnownColor(KnownColor.ControlText)  'ラベル上の四角形の背景色を変えます。
                    Me.LabelUniZOOM.ForeColor = Drawing.Color.FromKnownColor(KnownColor.Window)
                End If
            Else
                If Me.cbZoomNegaPosi.Checked = False Then
                    Me.LabelUniZOOM.BackColor = Drawing.Color.Gainsboro  'ラベル上の四角形の背景色を変えます。
                    Me.LabelUniZOOM.ForeColor = Drawing.Color.DarkGray
                Else
                    Me.LabelUniZOOM.BackColor = Drawing.Color.DarkGray  'ラベル上の四角形の背景色を変えます。
                    Me.LabelUniZOOM.ForeColor = Drawing.Color.Gainsboro
                End If
            End If
        End If
        ' The text is set before the column check, so clicking column 0 still shows that cell's
        ' value enlarged, but leaves the block details as they were.
        LabelUniZOOM.Text = UDGV(C, R).Value.ToString  'ラベルにテキストを登録
        LabelUniZOOM.Refresh()
        If (C < 1) Or (C > 16) Then Exit Sub '範囲外はデフォルト表示のまま
        strCD = UDGV(0, R).Value.ToString
        ' Example: row code "12X" with column header "A" gives strCD "12A". "&H12A" then converts
        ' to 298, so P becomes "298".
        strCD = strCD.Substring(0, strCD.Length - 1) & UDGV.Columns(C).HeaderCell.Value '2文字目以降にして列の文字をくっつける
        strH = "&H" & strCD
        P = CInt(strH).ToString
        ' P に10進にした文字列が出来る
        LookDGV = Me.DataGridViewEx5
        iFlg = 0
        ' Finds the first block row whose CODE (without "U+") to CODE2 range contains strCD, with
        ' the same length check as above.
        For ivar = 0 To LookDGV.Rows.Count - 1  '登録されている行数未満をぐるぐる
            If (Replace(LookDGV.Item("CODE", ivar).Value, "U+", "") <= strCD) And _
                    (strCD <= LookDGV.Item("CODE2", ivar).Value) And _
                    (strCD.Length = LookDGV.Item("CODE2", ivar).Value.ToString.Length) Then
                ' If no row matches, iFlg stays 0, so the details of the first block row are
                ' shown.
                iFlg = ivar
                Exit For
            End If
        Next
        Dim strZZ As String
        strZZ = "U+" & strCD & " (decimal = " & P & ")" & vbNewLine
        strZZ += LookDGV.Item("区画名", iFlg).Value & vbNewLine
        strZZ += LookDGV.Item("英名", iFlg).Value & vbNewLine
        strZZ += LookDGV.Item("CODE", iFlg).Value & " ～ U+" & LookDGV.Item("CODE2", iFlg).Value & vbNewLine
        strZZ += "登録済 " & LookDGV.Item("登録済", iFlg).Value & " 文字" & vbNewLine
        strZZ += "定義枠 " & LookDGV.Item("定義枠", iFlg).Value & " 文字" & vbNewLine
        ' The slot count is divided by 16 to get the number of grid rows. For example, 128 gives
        ' 8. The division is floating-point, so 120 gives 7.5.
        strZZ += "(16進 " & (CType(LookDGV.Item("定義枠", iFlg).Value, Integer) / 16).ToString & " 行分)"
        LabelZoomComment.Text = strZZ
        LabelZoomComment.Refresh()

        'zoom表示↑

        Me.Refresh()
        '以上、この処理の中で、Me.Refresh()を必ず行っています・・それも書く順序が大切で
        'この処理・・ラベル登録や表示されていた文字の色などの変更を行った後に、Me.Refresh()を行わないと・おかしなことになります。
        'Me.Refresh()の順番を変更すると・・表示のラグ・・テキストだけ変わるとか、一瞬前の状態が出てしまいます。
    End Sub

    ''' <summary>
    ''' Writes the uppercase hex digit for 0–15 into t. Values above 15 produce "x"c.
    ''' </summary>
    Private Sub dh(ByVal i As Integer, ByRef t As Char)
        Select Case i
            Case Is < 10
                t = CType(i.ToString, Char)
            Case 10
                t = "A"c
            Case 11
                t = "B"c
            Case 12
                t = "C"c
            Case 13
                t = "D"c
            Case 14
                t = "E"c
            Case 15
                t = "F"c
            Case Else
                t = "x"c
        End Select
    End Sub

    ''' <summary>
    ''' Reverses dh: a single hex digit in either case sets i to 0–15. Any other string, including
    ''' one longer than one character, sets i to -1.
    ''' </summary>
    Private Sub hd(ByVal c As String, ByRef i As Integer)

        Select Case c
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                i = CType(c, Integer)
            Case "A", "a"
                i = 10
            Case "B", "b"
                i = 11
            Case "C", "c"
                i = 12
            Case "D", "d"
                i = 13
            Case "E", "e"
                i = 14
            Case "F", "f"
                i = 15
            Case Else
                i = -1
        End Select
    End Sub

    ' ズーム窓の操作 ①ワンクリックしてフォーカス移す　②カーソルを入れる・はマウスエンターイベントを使用
    Private Sub DataGridViewExs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewExUni.MouseEnter, DataGridViewEx2.MouseEnter, DataGridViewEx1.MouseEnter, DataGridViewEx5.MouseEnter, DataGridViewEx3.MouseEnter, DataGridViewEx4.MouseEnter, DataGridViewExUnx.MouseEnter
        ' Gives focus to the grid the mouse moves over, so keyboard and wheel input go to it
        ' without a click.
        Dim Looktypes As DataGridView
        Looktypes = DirectCast(sender, DataGridView)
        Looktypes.Select()
    End Sub
    Private Sub ListBoxS_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.MouseEnter, ListBox1.MouseEnter
        Dim Looktypes As ListBox
        Looktypes = DirectCast(sender, ListBox)
        Looktypes.Select()
    End Sub

    ''' <summary>
    ''' Moving over the panel or any of its labels gives focus to the panel itself, because labels
    ''' cannot take focus.
    ''' </summary>
    Private Sub LabelEx3s_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelExample3.MouseEnter, LabelEx3x.MouseEnter, LabelEx31.MouseEnter, LabelEx33.MouseEnter, LabelEx32.MouseEnter
        PanelExample3.Select()
    End Sub
    Private Sub LabelEx4s_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelExample4.MouseEnter, LabelEx4x.MouseEnter, LabelEx41.MouseEnter
        PanelExample4.Select()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marks the link as visited, then hands the address to the shell, which opens it in the
        ' default handler.
        Me.LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.unicode.org/udhr/translations.html") ' これでLinkLabelをクリック
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Me.LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.unicode.org/charts/") ' これでLinkLabelをクリック
    End Sub

    ''' <summary>
    ''' Decides what is drawn in the zoom label and writes a tooltip naming the font and the active
    ''' rendering modes. It runs after the label's own paint, so anything drawn here lands on top of
    ''' the label's text.
    ''' </summary>
    Private Sub LabelExS_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles LabelUniZOOM.Paint
        Dim labelD As System.Windows.Forms.Label
        labelD = DirectCast(sender, Label)
        ' Nothing is drawn and the tooltip is not updated for an empty label.
        If labelD.Text.Length = 0 Then Exit Sub
        Dim strX As String, strLimeX As String, strGDI As String
        strX = ""
        strLimeX = ""
        If Me.cbZoomNegaPosi.Checked Then
            strX = "(色を反転)"
        End If
        If Me.cbGDIplusColorLIME.Checked Then
            strLimeX = ",緑色"
        End If
        strGDI = "テキストモード" & strX & "で表示中"

        ' In plain text mode the label's own rendering is left alone, and only the tooltip is
        ' updated.
        If Me.rbGDInorm.Checked = True Then
            ToolTip1.SetToolTip(CType(labelD, Windows.Forms.Control), "現在のフォント名：" & labelD.Font.Name & vbNewLine & strGDI)
            Exit Sub
        End If

        Dim P As String, FntZoom As Drawing.Font            'P=現在表示中の文字列
        P = labelD.Text
        ' A separate copy of the label font is used, so disposing it at the end leaves the label's
        ' font untouched.
        FntZoom = New Drawing.Font(labelD.Font.FontFamily, labelD.Font.Size, labelD.Font.Style)

        Dim arrfmt(0) As System.Drawing.CharacterRange
        ' One range covers the whole string, so MeasureCharacterRanges returns one region: the
        ' bounds of all the text.
        arrfmt(0) = New System.Drawing.CharacterRange(0, P.Length)
        Dim X_grs As Single = labelD.Location.X, Y_grs As Single = labelD.Location.Y
        Dim W_grs As Single = labelD.Width, H_grs As Single = labelD.Height
        Dim rectF_G1 As System.Drawing.RectangleF
        rectF_G1 = New Drawing.RectangleF(X_grs, Y_grs, W_grs, H_grs)
        ' 測定範囲　　左上横座標,縦座標,　横幅,縦幅
        Dim sfmtG1 As New System.Drawing.StringFormat
        sfmtG1.SetMeasurableCharacterRanges(arrfmt)
        Dim stf As New System.Drawing.StringFormat()
        stf.Alignment = System.Drawing.StringAlignment.Center ' 中央寄せ
        stf.LineAlignment = System.Drawing.StringAlignment.Near    ' Far(to bottom) Center　上寄せ

        Dim MeasureString As Boolean        ' Higher Surrogate か否か
        MeasureString = False
        If (FntZoom.Name = "NewGardiner") Then
            ' For this font name, a single character between the two literal bounds skips all GDI+
            ' measuring and drawing. Only the GDI overlay below may still draw it.
            If ((P.Length = 1) And ("�" <= P) And (P <= "�")) Then
                MeasureString = True
            End If
        End If
        If MeasureString = False Then      ' Surrogate 対の片方(Higher Surrogate)の場合 GDI計測しない ..でも単一全角文字時のサイズ把握不可・･･返り値*0.5、*1.0など
            Dim rl_G1изм_S As New RectangleF(X_grs, Y_grs, W_grs, H_grs)
            Dim R_Sr1изм_S() As Region = e.Graphics.MeasureCharacterRanges(P, FntZoom, rectF_G1, sfmtG1)
            Dim rectFSr11изм As RectangleF = R_Sr1изм_S(0).GetBounds(e.Graphics)
            ' Centres the measured text box inside the label rectangle. For example, a 200-wide
            ' rectangle and 60-wide text give X = X + 100 − 30.
            X_grs = rectF_G1.X + (rectF_G1.Width / 2) - (rectFSr11изм.Width / 2)
            Y_grs = rectF_G1.Y + (rectF_G1.Height / 2) - (rectFSr11изм.Height / 2)
            rl_G1изм_S = New RectangleF(X_grs, Y_grs, rectFSr11изм.Width, rectFSr11изм.Height)
            Dim fntHeight As Single = FntZoom.GetHeight(e.Graphics)
            Dim lineSpace As Integer = FntZoom.FontFamily.GetLineSpacing(FntZoom.Style)
            Dim cellAsct As Integer = FntZoom.FontFamily.GetCellAscent(FntZoom.Style)
            Dim cellDscn As Integer = FntZoom.FontFamily.GetCellDescent(FntZoom.Style)
            ' Converts design-unit metrics to pixels in proportion to line spacing. For example,
            ' height 48, line spacing 2400, ascent 1800 and descent 400 give ascentPixel 36 and
            ' descentPixel 8.
            Dim descentPixel As Single = fntHeight * cellDscn / lineSpace
            Dim ascentPixel As Single = fntHeight * cellAsct / lineSpace
            ' y_Mid is the top of an ascent-plus-descent band centred vertically. In the example
            ' above, y_Mid = H/2 − 22.
            Dim x_Mid As Single = W_grs / 2, y_Mid As Single = H_grs / 2 - (ascentPixel + descentPixel) / 2

            If Me.cbGDIplusOverGDI.Checked = False Then '塗りつぶしてスペース扱いにて基型の文字列を上書き
                ' Filling with the back colour hides the label's own text, so only the GDI+
                ' drawing is visible. Otherwise both renderings overlap for comparison.
                e.Graphics.FillRectangle(New SolidBrush(labelD.BackColor), rectF_G1)
                strGDI = "グラフィクスモード(GDI+" & strLimeX & ")で表示中"
            Else
                strGDI = "テキストモード" & strX & "で表示中" & vbNewLine & "グラフィクスモード(GDI+" & strLimeX & ")を追加中"
            End If
            If Me.cbGDIplusGuideLine.Checked = True Then
                ' The three yellow lines mark the top of the ascent, the baseline and the bottom
                ' of the descent. The red box is the measured text bounds after centring.
                e.Graphics.DrawLine(Pens.Yellow, 0, y_Mid, W_grs, y_Mid)
                e.Graphics.DrawLine(Pens.Yellow, 0, y_Mid + ascentPixel, W_grs, y_Mid + ascentPixel)
                e.Graphics.DrawLine(Pens.Yellow, 0, y_Mid + ascentPixel + descentPixel, W_grs, y_Mid + ascentPixel + descentPixel)
                e.Graphics.DrawRectangle(New Pen(Color.Red, 1.0F), Rectangle.Round(rl_G1изм_S))
            End If

            'labelDの再現
            If Me.cbGDIplusColorLIME.Checked = True Then
                ' Drawn centred horizontally on x_Mid and from the top at y_Mid, so its baseline
                ' sits on the middle guide line.
                e.Graphics.DrawString(P, FntZoom, Brushes.Lime, x_Mid, y_Mid, stf)
            Else
                e.Graphics.DrawString(P, FntZoom, New SolidBrush(labelD.ForeColor), x_Mid, y_Mid, stf)
            End If
        End If


        '上書きGDI
        If Me.cbGDIplusWithGDI.Checked = True Then
            ' GDI text is drawn in blue over whatever the earlier steps left, so its placement can
            ' be compared with the GDI+ rendering.
            strGDI += vbNewLine & "テキストレンダリングモード(GDI,青色)で上書き中"
            Dim txsG As Size, recT As Rectangle

            ' The size is measured with GDI. The rectangle is built centred from that size, then
            ' widened to the full label width, so HorizontalCenter does the horizontal placement
            ' and only the vertical offset is kept.
            txsG = TextRenderer.MeasureText(e.Graphics, P, FntZoom, labelD.Size, TextFormatFlags.HorizontalCenter)
            recT = New Rectangle((W_grs / 2 - txsG.Width / 2), (H_grs / 2 - txsG.Height / 2), txsG.Width, txsG.Height)
            If Me.cbGDIplusGuideLine.Checked = True Then e.Graphics.DrawRectangle(Pens.DodgerBlue, recT)
            recT = New Rectangle(0, recT.Y, W_grs, recT.Height)
            TextRenderer.DrawText(e.Graphics, P, FntZoom, recT, Color.DodgerBlue, TextFormatFlags.HorizontalCenter)
        End If
        ToolTip1.SetToolTip(CType(labelD, Windows.Forms.Control), "現在のフォント名：" & labelD.Font.Name & vbNewLine & strGDI)
        ' Only objects created in this handler are disposed here.
        FntZoom.Dispose()
        sfmtG1.Dispose()
        stf.Dispose()
    End Sub

    Private Sub cbZoomNegaPosi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbZoomNegaPosi.CheckedChanged
        ' Uses the block grid when rbUnicodeBLOCK is checked and the full grid otherwise. The
        ' current cell is rezoomed so the new colours take effect.
        Dim dgv As DataGridView = If(rbUnicodeBLOCK.Checked, DataGridViewExUnx, DataGridViewExUni)
        If dgv.CurrentCell Is Nothing Then Exit Sub
        UDGV_Zoom(dgv, dgv.CurrentCell.ColumnIndex, dgv.CurrentCell.RowIndex)
        Me.Refresh()
    End Sub


    Private Sub cbGDIs_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbGDIplusColorLIME.CheckedChanged, cbGDIplusOverGDI.CheckedChanged, cbGDIplusWithGDI.CheckedChanged, cbGDIplusGuideLine.CheckedChanged
        ' Same grid choice as the invert option. Rezooming refreshes the label, so the Paint
        ' handler redraws with the new options.
        Dim dgv As DataGridView = If(rbUnicodeBLOCK.Checked, DataGridViewExUnx, DataGridViewExUni)
        If dgv.CurrentCell Is Nothing Then Exit Sub
        UDGV_Zoom(dgv, dgv.CurrentCell.ColumnIndex, dgv.CurrentCell.RowIndex)
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' zoom表示へルイ表示消えるの対策・ウインドウの最大化と最小化で全画面書き直しをかける意味でかなり。
        Me.Refresh()
        ' The current cell is rezoomed at the new magnification, and focus is returned to the grid
        ' so the arrow keys keep moving through the characters.
        Dim dgv As DataGridView = If(rbUnicodeBLOCK.Checked, DataGridViewExUnx, DataGridViewExUni)
        If dgv.CurrentCell Is Nothing Then Exit Sub
        UDGV_Zoom(dgv, dgv.CurrentCell.ColumnIndex, dgv.CurrentCell.RowIndex)
        'フォーカスを移しておく。
        dgv.Select()
        dgv.Focus()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Moving any splitter repaints the whole form, so the overlaid zoom drawing is redrawn at the
    ''' new layout.
    ''' </summary>
    Private Sub SplitContainerS_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainerBase.SplitterMoved, SplitContainerUni.SplitterMoved, SplitContainerUniSub.SplitterMoved, SplitContainerExample.SplitterMoved
        Me.Refresh()
    End Sub

    Private Sub Form1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.Refresh()
    End Sub


    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Refresh()
    End Sub

    Private Sub ToolStripMenuItem_Properties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Properties.Click
        '一度でも生産してあればとばす・・10秒止まる
        If (Me.rbFontInstalled.Checked = True) And (firstSysFntGet = False) Then SysFntGetInfo()

        ' The grid is chosen by the installed/uninstalled option. The handler assumes that grid
        ' has a current cell.
        Dim datagridU As DataGridView, C As Integer, R As Integer, P As String
        datagridU = Me.DataGridViewEx1 : If Me.rbFontUnInst.Checked = True Then datagridU = Me.DataGridViewEx2
        C = datagridU.CurrentCell.ColumnIndex : R = datagridU.CurrentCell.RowIndex
        P = datagridU.Item("FilePath", R).Value
        ' An empty FilePath means no file is known for the font, so only a notice is shown.
        If P <> "" Then
            If Not P.Contains(vbTab) Then
                ' One property sheet is opened per file. When FilePath holds several tab-separated
                ' paths, each gets its own sheet, and the notice lists them all.
                SHObjectProperties(IntPtr.Zero, &H2, P, String.Empty)  'エクスプローラで右クリックして見るプロパティー画面と同じ
            Else
                Dim A As String = P
                Dim arr() As String = A.Split(ControlChars.Tab)
                Dim i As Integer
                For i = 0 To arr.Length - 1
                    SHObjectProperties(IntPtr.Zero, &H2, arr(i), String.Empty)
                Next
                MessageBox.Show("このフォントを構成する " + arr.Length.ToString + " 個のフォントファイルについての" + vbNewLine + _
                                            "プロパティを表示しました。" + vbNewLine + _
                                            vbNewLine + _
                                            "フォント名：[ " + datagridU(0, R).Value + " ]" + vbNewLine + _
                                            P.Replace(vbTab, vbNewLine) + vbNewLine + _
                                            vbNewLine + _
                                            "プロパティ画面は、複数一括表示では完全に重なることがあります。" + vbNewLine + _
                                            "画面タイトル部分をドラッグし、位置をズラしてご確認ください。" + vbNewLine + _
                                            "また画面が小さいため、当アプリ等の背後に隠れる場合があります。" + vbNewLine + _
                                            "（Windowsフォントビューワのボタンからは個別に表示できます。）", _
                                            "フォントファイルプロパティの複数一括表示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else : MessageBox.Show("このフォントについてはご指定の処理ができません。", "フォント情報の不足", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub ToolStripMenuItem_Explorer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Explorer.Click
        ' Installed-font info is gathered only on first use, because firstSysFntGet records that
        ' it has already been collected.
        If (Me.rbFontInstalled.Checked = True) And (firstSysFntGet = False) Then SysFntGetInfo()

        Dim datagridU As DataGridView, C As Integer, R As Integer, P As String
        datagridU = Me.DataGridViewEx1 : If Me.rbFontUnInst.Checked = True Then datagridU = Me.DataGridViewEx2
        C = datagridU.CurrentCell.ColumnIndex : R = datagridU.CurrentCell.RowIndex
        P = datagridU.Item("FilePath", R).Value
        If P <> "" Then
            If Not P.Contains(vbTab) Then
                Dim temp As String
                ' Explorer's /select switch opens the containing folder with the file highlighted.
                ' The path is wrapped in quote characters so spaces do not split it.
                temp = "/select,""""" & P & """"""
                System.Diagnostics.Process.Start("EXPLORER.EXE", temp)
            Else
                Dim A As String = P
                Dim arr() As String = A.Split(ControlChars.Tab)
                Dim i As Integer
                Dim temp As String
                For i = 0 To arr.Length - 1
                    temp = "/select,""""" & arr(i) & """"""
                    ' One Explorer window is started for each path in a multi-file font.
                    System.Diagnostics.Process.Start("EXPLORER.EXE", temp)
                Next
                MessageBox.Show(arr.Length.ToString + " 個のフォントファイルを選択してフォルダを個別に開きました。" + vbNewLine + _
                                            vbNewLine + _
                                            "フォント名：[ " + datagridU(0, R).Value + " ]" + vbNewLine + _
                                            P.Replace(vbTab, vbNewLine), "フォントファイルの複数一括表示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show("このフォントについてはご指定の処理ができません。", "フォント情報の不足", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub ToolStripMenuItem_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_View.Click
        ' Same first-use gathering of installed-font info as the other menu items.
        If (Me.rbFontInstalled.Checked = True) And (firstSysFntGet = False) Then SysFntGetInfo()

        Dim P As String, datagridU As DataGridView, C As Integer, R As Integer
        Dim sX As String = ""
        datagridU = Me.DataGridViewEx1 : If Me.rbFontUnInst.Checked = True Then datagridU = Me.DataGridViewEx2
        C = datagridU.CurrentCell.ColumnIndex : R = datagridU.CurrentCell.RowIndex
        ' In uninstalled-font mode, a non-empty システム有無 cell adds a note that a matching font is
        ' already registered with the system.
        If (Me.rbFontUnInst.Checked = True) AndAlso (datagridU.Item("システム有無", R).Value <> "") Then
            sX = vbNewLine & vbNewLine & "◆これと同種のフォントはシステムに登録済みです。" + vbNewLine + ChrW(&H3000) + "登録済フォントはシステム側が優先される場合があります。"
        End If

        P = datagridU.Item("FilePath", R).Value
        If P <> "" Then
            If Not P.Contains(vbTab) Then
                Dim D As String
                D = P
                ' The file path is passed to the shell, which opens it with its associated
                ' program.
                System.Diagnostics.Process.Start(D)

                ' With a single file, the notice appears only when the system-font note applies.
                ' With several files, it is always shown.
                If sX <> "" Then MessageBox.Show("次のフォントのフォントファイルを開きました。" + vbNewLine + _
                                            vbNewLine + _
                                            "フォント名：[ " + datagridU(0, R).Value + " ]" + vbNewLine + _
                                            P.Replace(vbTab, vbNewLine) + sX, "フォントファイルの確認事項", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                Dim A As String = P
                Dim arr() As String = A.Split(ControlChars.Tab)
                Dim i As Integer, D As String
                For i = 0 To arr.Length - 1
                    D = arr(i)
                    System.Diagnostics.Process.Start(D)
                Next
                MessageBox.Show(arr.Length.ToString + " 個のフォントファイルを開きました。" + vbNewLine + _
                                            vbNewLine + _
                                            "フォント名：[ " + datagridU(0, R).Value + " ]" + vbNewLine + _
                                            P.Replace(vbTab, vbNewLine) + sX, "フォントファイルの複数一括表示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            MessageBox.Show("このフォントについてはご指定の処理ができません。", "フォント情報の不足", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
End Class
