' Handles part of a settings dialog form: a button that opens or restores a key-top dialog behind
' a waiting notice, hover colour feedback on one button and four colour labels, tooltip switching
' from a three-state check box, and a toggle that fills a 10×10 grid of labels from one of two
' character tables in a chosen font. It also handles a context menu, cut/copy/paste and drag start
' for two data grids. The hover handlers keep the original colours in the form-level fields
' colorFore2, colorBack2 and colorBack, so each MouseEnter must run before its MouseLeave. The
' clipboard routines pick their grid by the field Adgv and act on its current cell, which the
' context-menu handler sets before the menu opens. A drag starts only while mouseDownPoint is
' non-empty and dragR and dragC are non-negative, and the mouse-up handlers clear mouseDownPoint.
Option Explicit On
Imports System.IO.Compression
Imports System.Drawing.Text
Imports System.Security.Permissions

Partial Public Class Dialog2
    Inherits System.Windows.Forms.Form
#Region " 設定ウィンドウの処理 "

    ''' <summary>
    ''' Looks through OpenForms for a form whose Name matches DialogKeyTop. If one is found, it is
    ''' made visible and restored. Otherwise a waiting notice is centred over this form and
    ''' DialogKeyTop is opened modally. DialogWaiting is shown here but not closed here.
    ''' </summary>
    Private Sub ButtonCalcDigitsChange_Click(ByVal sender As Object, _
                                     ByVal e As EventArgs) Handles ButtonCalcDigitsChange.Click
        '念のため、ツールチップを隠しておく
        Call DialogToolTipHide()
        ' Repaints now so the hidden tooltip is gone from the screen before the key-top dialog
        ' work starts.
        Me.Refresh()
        Dim KeyTop_f As Boolean = False
        For Each f As Form In My.Application.OpenForms
            If f.Name = DialogKeyTop.Name Then
                KeyTop_f = True
            End If
        Next
        ' An already open DialogKeyTop is only made visible and restored, because Windows Forms
        ' raises an exception when ShowDialog is called on a form that is already visible.
        If KeyTop_f Then
            DialogKeyTop.Visible = True
            DialogKeyTop.WindowState = FormWindowState.Normal
        Else
            ' Hiding OK_Button turns the waiting dialog into a notice the user cannot dismiss.
            DialogWaiting.OK_Button.Visible = False
            DialogWaiting.Label1.Text = "準備しています。。。"
            DialogWaiting.Label2.Text = "表示の初期化をしています。"
            Dim pDw As New Point(0, 0)
            ' Centres the notice over this form. Example: this form at X=100 with width 400,
            ' notice width 200 gives 100+200-100=200. The Double from "/" is rounded when it is
            ' stored into the Integer coordinate.
            pDw.X = Me.Location.X + (Me.Width / 2) - (DialogWaiting.Width / 2)
            pDw.Y = Me.Location.Y + (Me.Height / 2) - (DialogWaiting.Height / 2)
            DialogWaiting.Location = pDw
            DialogWaiting.Show()
            ' Lets the waiting notice paint before ShowDialog blocks this handler until
            ' DialogKeyTop closes.
            Application.DoEvents()
            DialogKeyTop.ShowDialog(Me)

        End If
    End Sub

    Private Sub ButtonCalcDigitsChange_MouseEnter(ByVal sender As Object, _
                                 ByVal e As EventArgs) Handles ButtonCalcDigitsChange.MouseEnter
        ' With colorSW off, no colours are saved or changed, and the matching MouseLeave also does
        ' nothing.
        If Not (colorSW) Then
            Exit Sub
        End If

        Dim varButton As Button = CType(sender, Button)

        ' Both colours are saved so MouseLeave can restore both, although only the back colour is
        ' changed here.
        colorFore2 = varButton.ForeColor
        colorBack2 = varButton.BackColor

        varButton.BackColor = Color.DarkRed

    End Sub

    Private Sub ButtonCalcDigitsChange_MouseLeave(ByVal sender As Object, _
                             ByVal e As EventArgs) Handles ButtonCalcDigitsChange.MouseLeave
        If Not (colorSW) Then
            Exit Sub
        End If

        Dim varButton As Button = CType(sender, Button)

        varButton.ForeColor = colorFore2
        varButton.BackColor = colorBack2

    End Sub

    ''' <summary>
    ''' Lightens each channel by a fixed step: channels below 128 get +50, the rest get +25, and the
    ''' result is capped at 255. Example: (100,200,250) becomes (150,225,255). currentColor has no
    ''' declared type, so it is Object and the R, G and B reads are late-bound.
    ''' </summary>
    Private Function ColorBrighter(ByVal currentColor) As Color
        Dim redVal As Integer = currentColor.R
        Dim greenVal As Integer
        Dim blueVal As Integer
        greenVal = currentColor.G
        blueVal = currentColor.B

        Dim newR As Integer = 0
        Dim newG As Integer = 0
        Dim newB As Integer = 0

        ' Darker channels get the larger step, so dark colours show a clearer change on hover.
        If redVal < 128 Then
            newR = 50
        Else
            newR = 25
        End If
        If greenVal < 128 Then
            newG = 50
        Else
            newG = 25
        End If
        If blueVal < 128 Then
            newB = 50
        Else
            newB = 25
        End If

        redVal = redVal + newR
        greenVal = greenVal + newG
        blueVal = blueVal + newB

        ' The cap is required because Color.FromArgb throws an ArgumentException for a component
        ' above 255, for example 250+25=275.
        If redVal > 255 Then redVal = 255
        If greenVal > 255 Then greenVal = 255
        If blueVal > 255 Then blueVal = 255

        ' The three-argument FromArgb gives full alpha, so a translucent input colour comes back
        ' opaque.
        Return Color.FromArgb(redVal, greenVal, blueVal)

    End Function


    ''' <summary>
    ''' One colorBack field serves all four labels. It holds the colour of whichever label the
    ''' pointer last entered, and that label is then shown lighter.
    ''' </summary>
    Private Sub LabelColorS_MouseEnter(ByVal sender As Object, _
                                 ByVal e As EventArgs) _
                                 Handles LabelDispColor.MouseEnter, _
                                 LabelTextColor.MouseEnter, _
                                 LabelBaseColor.MouseEnter, _
                                 LabelFlameColor.MouseEnter
        Dim varLabel As Label = CType(sender, Label)

        colorBack = varLabel.BackColor
        varLabel.BackColor = ColorBrighter(varLabel.BackColor)

    End Sub

    ''' <summary>
    ''' Writes back colorBack, which is correct only if this label's MouseEnter was the last one to
    ''' store it.
    ''' </summary>
    Private Sub LabelColorS_MouseLeave(ByVal sender As Object, _
                             ByVal e As EventArgs) _
                             Handles LabelDispColor.MouseLeave, _
                             LabelTextColor.MouseLeave, _
                             LabelBaseColor.MouseLeave, _
                             LabelFlameColor.MouseLeave

        Dim varLabel As Label = CType(sender, Label)

        varLabel.BackColor = colorBack
    End Sub

    Private Sub CheckBoxSetteiToolTip_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxSetteiToolTip.CheckStateChanged

        ' Checked turns both tooltips on. Unchecked turns them off and keeps their texts.
        ' Indeterminate turns them off and also clears ToolTip2's text on the four numeric
        ' controls. Coming back to Checked does not restore those cleared texts.
        Select Case CheckBoxSetteiToolTip.CheckState
            Case CheckState.Checked
                ToolTip1.Active = True
                ToolTip2.Active = True
            Case CheckState.Indeterminate
                ToolTip1.Active = False
                ToolTip2.Active = False
                ToolTip2.SetToolTip(NumUDdecimal, "")
                ToolTip2.SetToolTip(NumUDtax, "")
                ToolTip2.SetToolTip(NumUpDnRdix, "")
                ToolTip2.SetToolTip(NumUpDnCmpl, "")
            Case CheckState.Unchecked
                ToolTip1.Active = False
                ToolTip2.Active = False
        End Select

    End Sub


    Private Sub CheckBoxHyoujiButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHyoujiButton.CheckedChanged

        ' The caption names the display mode that goes with the current check state.
        If CheckBoxHyoujiButton.Checked Then
            CheckBoxHyoujiButton.Text = "切替 [ボタン]"
        Else
            CheckBoxHyoujiButton.Text = "切替[コンボボックス]"
        End If


    End Sub

#Region " 特定機種依存文字入力制御 "

    ''' <summary>
    ''' Every change of the check box rebuilds all label texts, fonts and row tooltips.
    ''' </summary>
    Private Sub CheckBoxGaiji_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxGaiji.CheckedChanged

        Call TokuteiGaijiProc()

    End Sub

    ''' <summary>
    ''' Row i of labelRows goes with radioButtons(i) and with row i of each character table, so all
    ''' four arrays must keep the same 10×10 shape and order. The font name is resolved first, then
    ''' each label gets its character and font, and each radio button's tooltip shows its row's ten
    ''' characters in one string.
    ''' </summary>
    Private Sub TokuteiGaijiProc()

        Dim radioButtons() As RadioButton = {RBxL50, RBxL57, RBxL58, RBxL59, RBxL60, _
                                             RBxL61, RBxL62, RBxL63, RBxL64, RBxL65}

        Dim labelRows()() As Label = { _
            New Label() {LBxL500, LBxL501, LBxL502, LBxL503, LBxL504, LBxL505, LBxL506, LBxL507, LBxL508, LBxL509}, _
            New Label() {LBxL570, LBxL571, LBxL572, LBxL573, LBxL574, LBxL575, LBxL576, LBxL577, LBxL578, LBxL579}, _
            New Label() {LBxL580, LBxL581, LBxL582, LBxL583, LBxL584, LBxL585, LBxL586, LBxL587, LBxL588, LBxL589}, _
            New Label() {LBxL590, LBxL591, LBxL592, LBxL593, LBxL594, LBxL595, LBxL596, LBxL597, LBxL598, LBxL599}, _
            New Label() {LBxL600, LBxL601, LBxL602, LBxL603, LBxL604, LBxL605, LBxL606, LBxL607, LBxL608, LBxL609}, _
            New Label() {LBxL610, LBxL611, LBxL612, LBxL613, LBxL614, LBxL615, LBxL616, LBxL617, LBxL618, LBxL619}, _
            New Label() {LBxL620, LBxL621, LBxL622, LBxL623, LBxL624, LBxL625, LBxL626, LBxL627, LBxL628, LBxL629}, _
            New Label() {LBxL630, LBxL631, LBxL632, LBxL633, LBxL634, LBxL635, LBxL636, LBxL637, LBxL638, LBxL639}, _
            New Label() {LBxL640, LBxL641, LBxL642, LBxL643, LBxL644, LBxL645, LBxL646, LBxL647, LBxL648, LBxL649}, _
            New Label() {LBxL650, LBxL651, LBxL652, LBxL653, LBxL654, LBxL655, LBxL656, LBxL657, LBxL658, LBxL659}}

        '特定機種依存文字（外字領域）
        Dim gaijiChars()() As String = { _
            New String() {ChrW(&HE0B0), ChrW(&HE0B1), ChrW(&HE0B2), ChrW(&HE0B3), ChrW(&HE0B4), ChrW(&HE0B5), ChrW(&HE0B6), ChrW(&HE0B7), ChrW(&HE0B8), ChrW(&HE0B9)}, _
            New String() {ChrW(&HE360), ChrW(&HE361), ChrW(&HE362), ChrW(&HE363), ChrW(&HE364), ChrW(&HE365), ChrW(&HE366), ChrW(&HE367), ChrW(&HE368), ChrW(&HE369)}, _
            New String() {ChrW(&HE380), ChrW(&HE381), ChrW(&HE382), ChrW(&HE383), ChrW(&HE384), ChrW(&HE385), ChrW(&HE386), ChrW(&HE387), ChrW(&HE388), ChrW(&HE389)}, _
            New String() {ChrW(&HE370), ChrW(&HE371), ChrW(&HE372), ChrW(&HE373), ChrW(&HE374), ChrW(&HE375), ChrW(&HE376), ChrW(&HE377), ChrW(&HE378), ChrW(&HE379)}, _
            New String() {ChrW(&HE350), ChrW(&HE351), ChrW(&HE352), ChrW(&HE353), ChrW(&HE354), ChrW(&HE355), ChrW(&HE356), ChrW(&HE357), ChrW(&HE358), ChrW(&HE359)}, _
            New String() {ChrW(&HE3B0), ChrW(&HE3B1), ChrW(&HE3B2), ChrW(&HE3B3), ChrW(&HE3B4), ChrW(&HE3B5), ChrW(&HE3B6), ChrW(&HE3B7), ChrW(&HE3B8), ChrW(&HE3B9)}, _
            New String() {ChrW(&HE3C0), ChrW(&HE3C1), ChrW(&HE3C2), ChrW(&HE3C3), ChrW(&HE3C4), ChrW(&HE3C5), ChrW(&HE3C6), ChrW(&HE3C7), ChrW(&HE3C8), ChrW(&HE3C9)}, _
            New String() {ChrW(&HE390), ChrW(&HE391), ChrW(&HE392), ChrW(&HE393), ChrW(&HE394), ChrW(&HE395), ChrW(&HE396), ChrW(&HE397), ChrW(&HE398), ChrW(&HE399)}, _
            New String() {ChrW(&HE3D0), ChrW(&HE3D1), ChrW(&HE3D2), ChrW(&HE3D3), ChrW(&HE3D4), ChrW(&HE3D5), ChrW(&HE3D6), ChrW(&HE3D7), ChrW(&HE3D8), ChrW(&HE3D9)}, _
            New String() {ChrW(&HE470), ChrW(&HE471), ChrW(&HE472), ChrW(&HE473), ChrW(&HE474), ChrW(&HE475), ChrW(&HE476), ChrW(&HE477), ChrW(&HE478), ChrW(&HE479)}}

        'Unicode標準の数字
        Dim unicodeChars()() As String = { _
            New String() {"𑃰", "𑃱", "𑃲", "𑃳", "𑃴", "𑃵", "𑃶", "𑃷", "𑃸", "𑃹"}, _
            New String() {"𑋰", "𑋱", "𑋲", "𑋳", "𑋴", "𑋵", "𑋶", "𑋷", "𑋸", "𑋹"}, _
            New String() {"𑙐", "𑙑", "𑙒", "𑙓", "𑙔", "𑙕", "𑙖", "𑙗", "𑙘", "𑙙"}, _
            New String() {"𑓐", "𑓑", "𑓒", "𑓓", "𑓔", "𑓕", "𑓖", "𑓗", "𑓘", "𑓙"}, _
            New String() {"෦", "෧", "෨", "෩", "෪", "෫", "෬", "෭", "෮", "෯"}, _
            New String() {"𖩠", "𖩡", "𖩢", "𖩣", "𖩤", "𖩥", "𖩦", "𖩧", "𖩨", "𖩩"}, _
            New String() {"꧰", "꧱", "꧲", "꧳", "꧴", "꧵", "꧶", "꧷", "꧸", "꧹"}, _
            New String() {"𑣠", "𑣡", "𑣢", "𑣣", "𑣤", "𑣥", "𑣦", "𑣧", "𑣨", "𑣩"}, _
            New String() {"𖭐", "𖭑", "𖭒", "𖭓", "𖭔", "𖭕", "𖭖", "𖭗", "𖭘", "𖭙"}, _
            New String() {"𑜰", "𑜱", "𑜲", "𑜳", "𑜴", "𑜵", "𑜶", "𑜷", "𑜸", "𑜹"}}

        ' ButtonGaijiFont.Tag acts as the store for the font name. On the first call it takes the
        ' current TokuteiGaijiFNM. On later calls the Tag value overwrites the field.
        If ButtonGaijiFont.Tag Is Nothing Then
            ButtonGaijiFont.Tag = TokuteiGaijiFNM
        Else
            TokuteiGaijiFNM = ButtonGaijiFont.Tag.ToString
        End If

        'フォントがインストールされているか調べる
        Dim ifc As New InstalledFontCollection()
        ' Linear search with exact, case-sensitive string equality on the family name.
        Dim ffs() As FontFamily = ifc.Families
        Dim fontFound As Boolean = False
        For i As Integer = 0 To ffs.Length - 1
            If ffs(i).Name = TokuteiGaijiFNM Then
                fontFound = True
                Exit For
            End If
        Next
        ' A name that is not installed is replaced with the system menu font's name, so the Font
        ' below is built from an installed family.
        If Not fontFound Then
            TokuteiGaijiFNM = SystemInformation.MenuFont.Name
        End If

        ' One 9-point regular font is created per call and assigned to all 100 labels.
        Dim gaijiFont As New Font(TokuteiGaijiFNM, 9, FontStyle.Regular)
        Dim tipText As String = ""

        ' Checked chooses gaijiChars, unchecked chooses unicodeChars. Both branches use the same
        ' font.
        If CheckBoxGaiji.Checked Then
            For i As Integer = 0 To labelRows.Length - 1
                ' Reset per row so each radio button's tooltip holds only its own row's
                ' characters.
                tipText = ""
                For j As Integer = 0 To labelRows(i).Length - 1
                    tipText &= gaijiChars(i)(j)
                    labelRows(i)(j).Text = gaijiChars(i)(j)
                    labelRows(i)(j).Font = gaijiFont
                Next
                ' Example: for row 0 the tooltip on RBxL50 is the ten row-0 characters joined with
                ' no separators.
                ToolTip1.SetToolTip(radioButtons(i), tipText)
            Next
        Else
            For i As Integer = 0 To labelRows.Length - 1
                tipText = ""
                For j As Integer = 0 To labelRows(i).Length - 1
                    tipText &= unicodeChars(i)(j)
                    labelRows(i)(j).Text = unicodeChars(i)(j)
                    labelRows(i)(j).Font = gaijiFont
                Next
                ToolTip1.SetToolTip(radioButtons(i), tipText)
            Next
        End If


    End Sub

#End Region

#End Region

#Region " 点字関連機能処理 "

    Private Sub ButtonBrilleMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonBrailleMan1.Click

        DialogBrailleMan.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Shows the same centred waiting notice as the key-top button before opening DialogBrailleAdd
    ''' modally. Both add buttons share this handler.
    ''' </summary>
    Private Sub ButtonBrilleAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonBrailleAdd1.Click, ButtonBrailleAdd2.Click

        DialogWaiting.OK_Button.Visible = False
        DialogWaiting.Label1.Text = "準備しています。。。"
        DialogWaiting.Label2.Text = "しばらくお待ちください。"
        Dim pDw As New Point(0, 0)
        pDw.X = Me.Location.X + (Me.Width / 2) - (DialogWaiting.Width / 2)
        pDw.Y = Me.Location.Y + (Me.Height / 2) - (DialogWaiting.Height / 2)
        DialogWaiting.Location = pDw
        DialogWaiting.Show()
        Application.DoEvents()

        DialogBrailleAdd.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Prepares the context menu for a right-clicked cell in either grid. The cell becomes current,
    ''' cut and copy are enabled only for a non-empty value, and paste is enabled only when the
    ''' clipboard holds text.
    ''' </summary>
    Private Sub DataGridViewADD_CellContextMenuStripNeeded(ByVal sender As Object, ByVal e As DataGridViewCellContextMenuStripNeededEventArgs) Handles DataGridView2.CellContextMenuStripNeeded, DataGridView3.CellContextMenuStripNeeded

        Dim dgv As DataGridView = CType(sender, DataGridView)

        ' A header cell has index -1, so clicks on headers disable ContextMenuStrip1 and return
        ' before any item states change.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            '現在のセルを選択
            Dim c As Integer = e.ColumnIndex
            Dim r As Integer = e.RowIndex
            ' Making the clicked cell current is what points Proc_AddCut, Proc_AddCopy and
            ' Proc_AddPaste at it, since they read CurrentCellAddress.
            dgv.CurrentCell = dgv.Item(c, r)
        Else
            ContextMenuStrip1.Enabled = False
            Exit Sub
        End If

        ' DBNull and Nothing both count as empty. Visual Basic also treats an empty string as
        ' equal to Nothing here.
        If dgv.CurrentCell.Value Is DBNull.Value Then
            ToolStripMenuItemCut.Enabled = False
            ToolStripMenuItemCopy.Enabled = False
        ElseIf dgv.CurrentCell.Value = Nothing Then
            ToolStripMenuItemCut.Enabled = False
            ToolStripMenuItemCopy.Enabled = False
        Else
            ToolStripMenuItemCut.Enabled = True
            ToolStripMenuItemCopy.Enabled = True
        End If

        'クリップボードからのペースト処理
        Dim DataGridDialogP As String = ""

        ' If reading the clipboard throws, the user is told, paste is disabled and the handler
        ' returns, keeping the cut and copy states set above.
        Try
            DataGridDialogP = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show("クリップボードの異常を検出しました。" + vbCrLf + _
                            "貼り付け機能は利用できません。", _
                            "RosettaCalc", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            ToolStripMenuItemPaste.Enabled = False
            Exit Sub
        End Try

        ' GetText returns an empty string when the clipboard holds no text, and that also disables
        ' paste.
        If DataGridDialogP = "" Then
            ToolStripMenuItemPaste.Enabled = False
        Else
            ToolStripMenuItemPaste.Enabled = True
        End If

    End Sub


    '切り取り
    Private Sub ToolStripMenuItemCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCut.Click

        Call Proc_AddCut()

    End Sub

    Private Sub ToolStripMenuItemCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemCopy.Click

        Call Proc_AddCopy()

    End Sub

    Private Sub ToolStripMenuItemPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemPaste.Click

        Call Proc_AddPaste()

    End Sub

    ''' <summary>
    ''' Copies the current cell's text of the grid chosen by Adgv to the clipboard, then clears the
    ''' cell to DBNull. Adgv=2 selects DataGridView2, and any other value selects DataGridView3.
    ''' </summary>
    Private Sub Proc_AddCut() '追加フレーム　[切り取り]処理

        Dim dgv As DataGridView
        If Adgv = 2 Then
            dgv = DataGridView2
        Else
            dgv = DataGridView3
        End If

        Dim c As Integer = dgv.CurrentCellAddress.X
        Dim r As Integer = dgv.CurrentCellAddress.Y

        ' A DBNull cell leaves both the clipboard and the cell unchanged.
        If dgv(c, r).Value Is DBNull.Value Then
            Exit Sub
        End If

        Dim str As String = dgv(c, r).Value.ToString

        ' Clipboard.SetText rejects an empty string, so empty text is not copied, but the cell is
        ' still cleared below.
        If str <> "" Then
            Clipboard.SetText(str)
        End If

        'セルの値を空にする
        If Adgv = 2 Then
            ' In grid 2 only columns 1 to 4 are cleared. Cutting from column 0 or 5 copies without
            ' erasing. Grid 3 clears any column.
            If c > 0 And c < 5 Then
                dgv(c, r).Value = DBNull.Value
            End If
        Else
            dgv(c, r).Value = DBNull.Value
        End If

    End Sub

    ''' <summary>
    ''' Same as the cut routine without clearing the cell, so the grid is left unchanged.
    ''' </summary>
    Private Sub Proc_AddCopy() '追加フレーム　[コピー]処理

        Dim dgv As DataGridView
        If Adgv = 2 Then
            dgv = DataGridView2
        Else
            dgv = DataGridView3
        End If

        Dim c As Integer = dgv.CurrentCellAddress.X
        Dim r As Integer = dgv.CurrentCellAddress.Y

        If dgv(c, r).Value Is DBNull.Value Then
            Exit Sub
        End If

        Dim str As String = dgv(c, r).Value.ToString

        If str <> "" Then
            Clipboard.SetText(str)
        End If

    End Sub

    ''' <summary>
    ''' Writes the clipboard text, flattened to one line, into the current cell of the grid chosen
    ''' by Adgv. In grid 2 this is allowed only in columns 1 to 4.
    ''' </summary>
    Private Sub Proc_AddPaste() '追加フレーム　[貼り付け]処理

        Dim dgv As DataGridView
        If Adgv = 2 Then
            dgv = DataGridView2
        Else
            dgv = DataGridView3
        End If

        Dim c As Integer = dgv.CurrentCellAddress.X
        Dim r As Integer = dgv.CurrentCellAddress.Y

        If Adgv = 2 Then
            ' Example: c=0 or c=5 in grid 2 returns before the clipboard is read.
            If c <= 0 Or c >= 5 Then
                Exit Sub
            End If
        End If

        'クリップボードからのペースト処理
        Dim DataGridDialogP As String = ""

        ' A clipboard failure shows the same error message as the context menu and leaves the cell
        ' untouched.
        Try
            DataGridDialogP = Clipboard.GetText()
        Catch ex As Exception
            MessageBox.Show("クリップボードの異常を検出しました。" + vbCrLf + _
                            "貼り付け機能は利用できません。", _
                            "RosettaCalc", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            Exit Sub
        End Try

        'クリップボードから取得した文字列中の改行をカット
        DataGridDialogP = DataGridDialogP.Replace(vbCr + vbLf, "")
        ' Together with the CRLF removal above, all line breaks and tabs are dropped. Example:
        ' "12" CRLF "3" tab "4" becomes "1234". CRLF is removed first so lone CR and LF are
        ' handled afterwards.
        DataGridDialogP = DataGridDialogP.Replace(vbCr, "")
        DataGridDialogP = DataGridDialogP.Replace(vbLf, "")
        DataGridDialogP = DataGridDialogP.Replace(vbTab, "")

        ' Always stores a String. Clipboard text with no characters writes an empty string rather
        ' than DBNull.
        dgv(c, r).Value = DataGridDialogP

        If Adgv = 3 Then
            ' Only grid 3 resizes its columns to fit the pasted text.
            DataGridView3.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        End If

    End Sub

    ''' <summary>
    ''' Ends a possible drag on grid 2. For a data row in column 5 it also flips the check state and
    ''' keeps three copies in step: CBa(r), column 5 of dtViewAD(r) and the grid cell.
    ''' </summary>
    Private Sub DataGridView2_CellMouseUp(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridView2.CellMouseUp

        ' Clearing the press point stops MouseMove from starting a drag after the button is
        ' released.
        mouseDownPoint = Point.Empty

        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim c As Integer = e.ColumnIndex
        Dim r As Integer = e.RowIndex

        If c = 5 AndAlso r >= 0 Then
            ' When dgvCellContentClick is True the toggle is skipped. The flag is reset at the
            ' end, so it affects only this one mouse-up.
            If Not dgvCellContentClick Then
                If CBa(r).Checked Then
                    CBa(r).Checked = False
                    dtViewAD(r).Item(5) = False
                    dgv(5, r).Value = False
                Else
                    CBa(r).Checked = True
                    dtViewAD(r).Item(5) = True
                    dgv(5, r).Value = True
                End If
            End If
            ' Moving to column 4 and back makes the current cell really change, so the grid leaves
            ' and re-enters column 5 before the refresh repaints row r.
            dgv.CurrentCell = dgv(4, r)
            dgv.CurrentCell = dgv(5, r)
            dgv.Refresh()

        End If

        dgvCellContentClick = False

    End Sub

    ''' <summary>
    ''' Grid 3 has no check column, so mouse-up only ends a possible drag.
    ''' </summary>
    Private Sub DataGridView3_CellMouseUp(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                Handles DataGridView3.CellMouseUp

        mouseDownPoint = Point.Empty
    End Sub


    ''' <summary>
    ''' While a press point is recorded, starts a drag of grid 2's current cell value once the
    ''' pointer, with the left button down, leaves the system drag rectangle around that point.
    ''' </summary>
    Private Sub DataGridView2_MouseMove(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.MouseEventArgs) _
                Handles DataGridView2.MouseMove


        If Not (mouseDownPoint.IsEmpty) Then
            'ドラッグ開始と認識するマウス移動距離
            Dim dragSize As Size = SystemInformation.DragSize
            ' The rectangle is DragSize centred on the press point. Example: a 4×4 DragSize with a
            ' press at (100,50) gives X=98, Y=48, 4 wide and 4 high.
            Dim dragRect As New Rectangle( _
              CInt(mouseDownPoint.X - dragSize.Width / 2), _
              CInt(mouseDownPoint.Y - dragSize.Height / 2), _
              dragSize.Width, dragSize.Height)

            'マウスポインタがドラッグ開始と認識する距離移動したか調べる
            If Not (dragRect.Contains(e.X, e.Y)) AndAlso _
             (e.Button = Windows.Forms.MouseButtons.Left) Then
                ' Negative dragR or dragC, as for a header, means no drag starts. The press point
                ' is still cleared below.
                If dragR >= 0 And dragC >= 0 Then
                    'ドラッグ開始
                    Call DataGridView2.DoDragDrop(DataGridView2.CurrentCell.Value, _
                        DragDropEffects.All)
                    ' DoDragDrop returns only after the drop ends or is cancelled, so dragging
                    ' becomes True after that operation finishes.
                    dragging = True
                End If
                ' Cleared whether or not a drag started, so one press can start at most one drag.
                mouseDownPoint = Point.Empty
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same drag start as grid 2 but for DataGridView3, sharing mouseDownPoint, dragR, dragC and
    ''' dragging with it.
    ''' </summary>
    Private Sub DataGridView3_MouseMove(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles DataGridView3.MouseMove

        If Not (mouseDownPoint.IsEmpty) Then
            'ドラッグ開始と認識するマウス移動距離
            Dim dragSize As Size = SystemInformation.DragSize
            Dim dragRect As New Rectangle( _
              CInt(mouseDownPoint.X - dragSize.Width / 2), _
              CInt(mouseDownPoint.Y - dragSize.Height / 2), _
              dragSize.Width, dragSize.Height)

            'マウスポインタがドラッグ開始と認識する距離移動したか調べる
            If Not (dragRect.Contains(e.X, e.Y)) AndAlso _
             (e.Button = Windows.Forms.MouseButtons.Left) Then
                ' A negative row or column index stops the drag, as in grid 2.
                If dragR >= 0 And dragC >= 0 Then
                    'ドラッグ開始
                    Call DataGridView3.DoDragDrop(DataGridView3.CurrentCell.Value, _
                        DragDropEffects.All)
                    dragging = True
                End If
                ' Cleared on both paths so further moves during the same press do nothing.
                mouseDownPoint = Point.Empty
            End If
        End If

    End Sub

#End Region

End Class
