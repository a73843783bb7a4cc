' Builds a preview font from the chosen font row, style and size, applies it to the sample labels,
' and keeps those labels laid out and underlined. LabelDispChange is the hub: it reads the current
' row of DataGridViewEx1 or DataGridViewEx2, picks a style from grid columns or ListBox1 according
' to Fswitch, creates FntExp, and pushes it and derived fonts onto the labels. Resizing a label
' then cascades through the SizeChanged/LocationChanged handlers, which restack the following
' labels, while the Paint handlers draw separator lines in the gaps between them. TextBox1 does an
' incremental search over the font grid. Shared flags Initialized, LDC_passing, chgByPG and
' tbx1inn suppress work during start-up or programmatic changes.
Option Explicit On
Imports System.Drawing.Text
Imports System.Environment

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the preview font from the current grid row and control settings and applies it
    ''' everywhere. It does nothing until Initialized is set or while LDC_passing is set; the
    ''' uninstalled-font grid is used when rbFontUnInst is checked.
    ''' </summary>
    Private Sub LabelDispChange()
        Dim Periodic As Boolean
        If Not Initialized Then Exit Sub
        If LDC_passing Then Exit Sub
        Dim dgv As DataGridView = DataGridViewEx1
        If rbFontUnInst.Checked Then
            dgv = DataGridViewEx2
            ' Only the uninstalled-font grid is tested for being empty; the installed-font grid is
            ' read through CurrentCell without that check.
            If dgv.RowCount = 0 Then Exit Sub
        End If
        Dim myFont As Font
        Dim fName As String
        Dim fStyle As FontStyle
        Dim fSize As Single
        Dim rowidx As Integer = dgv.CurrentCell.RowIndex
        ' Column 0 of the row holds the family name, which is later used to create the font or to
        ' find it in pfc.Families.
        fName = dgv.Item(0, rowidx).Value.ToString
        fSize = 15
        fStyle = FontStyle.Regular
        ' With Fswitch "F" the style comes from the row's marker columns 3, 4 and 5, tested in
        ' that order, so the first column holding "*" wins; if none holds "*" the style stays
        ' Regular.
        If Fswitch = "F" Then
            If dgv.Item(3, rowidx).Value = "*" Then
                fStyle = FontStyle.Regular
            ElseIf dgv.Item(4, rowidx).Value = "*" Then
                fStyle = FontStyle.Italic
            ElseIf dgv.Item(5, rowidx).Value = "*" Then
                fStyle = FontStyle.Bold
            End If
        Else
            ' The list items are matched by exact text, including the tab and the full-width
            ' space, so an item whose text differs in any character leaves the style at Regular.
            If ListBox1.SelectedItem = "標準" & vbTab & "　Regular" Then
                fStyle = FontStyle.Regular
            End If
            If ListBox1.SelectedItem = "斜体" & vbTab & "　Italic" Then
                fStyle = FontStyle.Italic
            End If
            If ListBox1.SelectedItem = "太字" & vbTab & "　Bold" Then
                fStyle = FontStyle.Bold
            End If
            If ListBox1.SelectedItem = "太字 斜体" & vbTab & "　Bold Italic" Then
                ' Bold Italic is the only list entry that combines two flags.
                fStyle = FontStyle.Italic Or FontStyle.Bold
            End If
        End If
        ' The size always comes from NumericUpDown1, whichever branch chose the style.
        fSize = CSng(NumericUpDown1.Value)

        ' Strikeout and Underline are added on top of the chosen style only when the box is both
        ' enabled and checked; for example Bold with CheckBox2 checked gives Bold Or Underline.
        If CheckBox1.Enabled And CheckBox1.Checked Then fStyle = fStyle Or FontStyle.Strikeout
        If CheckBox2.Enabled And CheckBox2.Checked Then fStyle = fStyle Or FontStyle.Underline

        ' An installed font is created directly by name; otherwise pfc.Families is searched for a
        ' family with the same name. If none matches, FntExp keeps the font from the previous
        ' call.
        If rbFontInstalled.Checked Then
            FntExp = New Font(fName, fSize, fStyle)
        Else
            For ix As Integer = 0 To pfc.Families.Length - 1
                Dim fF As FontFamily
                fF = pfc.Families(ix)
                If fF.Name = fName Then
                    FntExp = New Font(pfc.Families(ix), fSize, fStyle)
                    Exit For
                End If
            Next ix
        End If

        ' These labels, and the ones in examples 3 and 4 below, show the font at the size chosen
        ' in NumericUpDown1.
        LabelEx11.Font = FntExp
        LabelEx12.Font = FntExp
        LabelEx13.Font = FntExp
        LabelEx14.Font = FntExp
        LabelEx15.Font = FntExp
        LabelEx16.Font = FntExp

        ' Each of these ten labels keeps the same family and style but takes its size from the
        ' text of its paired LabelPoint label, so each row shows a fixed size. The text must parse
        ' as a number for CSng to succeed.
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint1.Text), fStyle)
        LabelEx21.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint2.Text), fStyle)
        LabelEx22.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint3.Text), fStyle)
        LabelEx23.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint4.Text), fStyle)
        LabelEx24.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint5.Text), fStyle)
        LabelEx25.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint6.Text), fStyle)
        LabelEx26.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint7.Text), fStyle)
        LabelEx27.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint8.Text), fStyle)
        LabelEx28.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPoint9.Text), fStyle)
        LabelEx29.Font = myFont
        myFont = New Font(FntExp.FontFamily, CSng(LabelPointA.Text), fStyle)
        LabelEx2A.Font = myFont


        LabelEx31.Font = FntExp
        LabelEx32.Font = FntExp
        LabelEx33.Font = FntExp

        LabelEx41.Font = FntExp

        ' Select Case True idiom: the first Case whose Checked value equals True runs, and if
        ' neither radio button is checked no example is updated.
        Periodic = True
        Select Case Periodic
            Case rbExample3.Checked
                If rbEXP33.Checked Then
                    Example3_Change_Proc()
                Else
                    Example4_Change_Proc()
                End If
            Case rbExample5.Checked
                ' The grid's default row font is replaced and the grid invalidated so every cell
                ' repaints in the new font before UDGV_Zoom receives the current cell's column and
                ' row.
                Dim dgv2 As DataGridView = DataGridViewExUni
                dgv2.RowsDefaultCellStyle.Font = FntExp
                dgv2.Invalidate()
                UDGV_Zoom(dgv2, dgv2.CurrentCell.ColumnIndex, dgv2.CurrentCell.RowIndex)
        End Select
        ' Refreshing the whole form also repaints the example panels, whose Paint handlers redraw
        ' their separator lines.
        Me.Refresh()
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    ''' <summary>
    ''' tbx1inn is held True from key press until KeyUp finishes its search.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        tbx1inn = True
    End Sub
    ''' <summary>
    ''' Incremental search: s1 is the whole text and s2 the part before the caret, both converted to
    ''' narrow width and upper case so matching ignores character width and letter case. Rows are
    ''' scanned top down and the first row whose normalized name is not less than s2 is selected, so
    ''' the grid is expected to be sorted by name. Example: typing "ar" with the caret at 2 gives s2
    ''' "AR"; a row "Arial" normalizes to "ARIAL", which is at least "AR", so it is selected.
    ''' </summary>
    Private Sub TextBox1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        Dim s1 As String
        Dim p As Integer
        Dim s2 As String
        s1 = TextBox1.Text
        s1 = StrConv(s1, VbStrConv.Narrow)
        s1 = s1.ToUpper

        p = TextBox1.SelectionStart
        s2 = TextBox1.Text.Substring(0, p)
        s2 = StrConv(s2, VbStrConv.Narrow)
        s2 = s2.ToUpper
        Dim dgv As DataGridView = DataGridViewEx1
        If rbFontUnInst.Checked Then dgv = DataGridViewEx2

        For rowNum As Integer = 0 To dgv.Rows.Count - 1
            Dim s0 As String = CStr(dgv(0, rowNum).Value)
            s0 = StrConv(s0, VbStrConv.Narrow)
            s0 = s0.ToUpper
            If s0 >= s2 Then
                ' The matched row is scrolled to the top of the view and made current.
                dgv.FirstDisplayedScrollingRowIndex = rowNum
                dgv.CurrentCell = dgv(0, rowNum)
                ' The box shows the full row name, and the caret is put back at p so further
                ' typing continues after the typed prefix.
                TextBox1.Text = CStr(dgv(0, rowNum).Value)
                TextBox1.SelectionStart = p
                TextBox1.SelectionLength = 0
                ' Column 2 holds the name shown in LabelEnglishName.
                LabelEnglishName.Text = CStr(dgv(2, rowNum).Value)
                Exit For
            End If
            If s0 > s1 Then
                Exit For
            End If
        Next rowNum
        Me.Refresh()

        tbx1inn = False
    End Sub
    ''' <summary>
    ''' A click selects the whole text so the next keystroke replaces it and starts a new search.
    ''' </summary>
    Private Sub TextBox1_Click(sender As System.Object, e As System.EventArgs) Handles TextBox1.Click
        If Not Initialized Then Exit Sub
        If TextBox1.Text.Length > 0 Then
            TextBox1.SelectionLength = TextBox1.TextLength
            TextBox1.SelectionStart = 0
            TextBox1.Select()
        End If
    End Sub
    ''' <summary>
    ''' Entering with the mouse or receiving focus highlights the whole text; SelectionStart is set
    ''' after SelectionLength, and the box is repainted after each setting.
    ''' </summary>
    Private Sub TextBox1_MouseEnter(sender As Object, e As System.EventArgs) Handles TextBox1.MouseEnter, TextBox1.GotFocus
        If Not Initialized Then Exit Sub
        If TextBox1.Text.Length > 0 Then
            TextBox1.SelectionLength = TextBox1.TextLength
            TextBox1.Select()
            TextBox1.SelectionStart = 0
            TextBox1.Refresh()
            TextBox1.SelectionStart = 0
            TextBox1.Refresh()
        End If
    End Sub
    ''' <summary>
    ''' Leaving with the mouse removes the highlight and puts the caret at the start.
    ''' </summary>
    Private Sub TextBox1_MouseLeave(sender As Object, e As System.EventArgs) Handles TextBox1.MouseLeave
        If Not Initialized Then Exit Sub
        If TextBox1.Text.Length > 0 Then
            TextBox1.SelectionLength = 0
            TextBox1.SelectionStart = 0
        End If
    End Sub
    ''' <summary>
    ''' Syncs ListBox2 to the spinner, then redraws with the list-box style. The chosen item is the
    ''' first whose integer value is at least the floor of the spinner value; for example 10.5
    ''' floors to 10, and items 8, 9, 10, 11 give item 10. If no item qualifies, the selection is
    ''' left unchanged.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If Not Initialized Then Exit Sub
        ' While chgByPG is True the change comes from program code, so this handler returns at
        ' once.
        If chgByPG Then Exit Sub
        For i As Integer = 0 To ListBox2.Items.Count - 1
            If CInt(ListBox2.Items(i)) >= Math.Floor(NumericUpDown1.Value) Then
                ' chgByPG is raised only around the SelectedIndex assignment and lowered straight
                ' after.
                chgByPG = True
                ListBox2.SelectedIndex = i
                chgByPG = False
                Exit For
            End If
        Next i
        ' "S" makes LabelDispChange take the style from ListBox1 instead of the grid columns.
        Fswitch = "S"c
        LabelDispChange()
    End Sub

    ''' <summary>
    ''' Labels 11 to 16 form a chain: when one changes size or position, the next is moved 2 pixels
    ''' below it, and that move fires the next handler, so a change ripples down the column. The
    ''' separator lines are drawn in that 2-pixel gap.
    ''' </summary>
    Private Sub LabelEx11_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx11.SizeChanged, LabelEx11.LocationChanged
        LabelEx12.Location = New Point(LabelEx11.Left, LabelEx11.Bottom + 2)
    End Sub
    Private Sub LabelEx12_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx12.SizeChanged, LabelEx12.LocationChanged
        LabelEx13.Location = New Point(LabelEx12.Left, LabelEx12.Bottom + 2)
    End Sub
    Private Sub LabelEx13_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx13.SizeChanged, LabelEx13.LocationChanged
        LabelEx14.Location = New Point(LabelEx13.Left, LabelEx13.Bottom + 2)
    End Sub
    Private Sub LabelEx14_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx14.SizeChanged, LabelEx14.LocationChanged
        LabelEx15.Location = New Point(LabelEx14.Left, LabelEx14.Bottom + 2)
    End Sub
    Private Sub LabelEx15_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx15.SizeChanged, LabelEx15.LocationChanged
        LabelEx16.Location = New Point(LabelEx15.Left, LabelEx15.Bottom + 2)
    End Sub
    ''' <summary>
    ''' Draws a line across the panel one pixel below each of labels 11 to 15, in the gaps left by
    ''' the chain handlers; no line is drawn below label 16. The Graphics object is created here and
    ''' disposed at the end.
    ''' </summary>
    Private Sub PanelExample1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelExample1.Paint
        Dim g As Graphics
        Dim sla As Point
        Dim slb As Point
        Dim slc As Point
        Dim sld As Point
        Dim sle As Point
        Dim spa As Point
        Dim spb As Point
        Dim spc As Point
        Dim spd As Point
        Dim spe As Point
        g = PanelExample1.CreateGraphics()

        sla = New Point(PanelExample1.DisplayRectangle.Left, LabelEx11.Bottom + 1)
        slb = New Point(PanelExample1.DisplayRectangle.Right, LabelEx11.Bottom + 1)
        g.DrawLine(Pens.Black, sla, slb)

        spa = New Point(PanelExample1.DisplayRectangle.Left, LabelEx12.Bottom + 1)
        spb = New Point(PanelExample1.DisplayRectangle.Right, LabelEx12.Bottom + 1)
        g.DrawLine(Pens.Black, spa, spb)

        slc = New Point(PanelExample1.DisplayRectangle.Left, LabelEx13.Bottom + 1)
        spc = New Point(PanelExample1.DisplayRectangle.Right, LabelEx13.Bottom + 1)
        g.DrawLine(Pens.Black, slc, spc)

        sld = New Point(PanelExample1.DisplayRectangle.Left, LabelEx14.Bottom + 1)
        spd = New Point(PanelExample1.DisplayRectangle.Right, LabelEx14.Bottom + 1)
        g.DrawLine(Pens.Black, sld, spd)

        sle = New Point(PanelExample1.DisplayRectangle.Left, LabelEx15.Bottom + 1)
        spe = New Point(PanelExample1.DisplayRectangle.Right, LabelEx15.Bottom + 1)
        g.DrawLine(Pens.Black, sle, spe)

        g.Dispose()

    End Sub
    ''' <summary>
    ''' Each sample row pairs a label with a 30-pixel-wide size caption at x 0, given the same
    ''' height and top; the next sample label goes at x 30, one pixel below, so changes cascade
    ''' through rows 21 to 2A.
    ''' </summary>
    Private Sub LabelEx21_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx21.SizeChanged, LabelEx21.LocationChanged
        LabelPoint1.Size = New Size(30, LabelEx21.Height)
        LabelPoint1.Location = New Point(0, LabelEx21.Top)
        LabelEx22.Location = New Point(30, LabelEx21.Bottom + 1)
    End Sub
    Private Sub LabelEx22_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx22.SizeChanged, LabelEx22.LocationChanged
        LabelPoint2.Size = New Size(30, LabelEx22.Height)
        LabelPoint2.Location = New Point(0, LabelEx22.Top)
        LabelEx23.Location = New Point(30, LabelEx22.Bottom + 1)
    End Sub
    Private Sub LabelEx23_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx23.SizeChanged, LabelEx23.LocationChanged
        LabelPoint3.Size = New Size(30, LabelEx23.Height)
        ' LabelPoint3's height was just set to LabelEx23's, so Bottom minus that height equals
        ' LabelEx23.Top, the same as the other rows.
        LabelPoint3.Location = New Point(0, LabelEx23.Bottom - LabelPoint3.Height)
        LabelEx24.Location = New Point(30, LabelEx23.Bottom + 1)
    End Sub
    Private Sub LabelEx24_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx24.SizeChanged, LabelEx24.LocationChanged
        LabelPoint4.Size = New Size(30, LabelEx24.Height)
        LabelPoint4.Location = New Point(0, LabelEx24.Top)
        LabelEx25.Location = New Point(30, LabelEx24.Bottom + 1)
    End Sub
    Private Sub LabelEx25_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx25.SizeChanged, LabelEx25.LocationChanged
        LabelPoint5.Size = New Size(30, LabelEx25.Height)
        LabelPoint5.Location = New Point(0, LabelEx25.Top)
        LabelEx26.Location = New Point(30, LabelEx25.Bottom + 1)
    End Sub
    Private Sub LabelEx26_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx26.SizeChanged, LabelEx26.LocationChanged
        LabelPoint6.Size = New Size(30, LabelEx26.Height)
        LabelPoint6.Location = New Point(0, LabelEx26.Top)
        LabelEx27.Location = New Point(30, LabelEx26.Bottom + 1)
    End Sub
    Private Sub LabelEx27_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx27.SizeChanged, LabelEx27.LocationChanged
        LabelPoint7.Size = New Size(30, LabelEx27.Height)
        LabelPoint7.Location = New Point(0, LabelEx27.Top)
        LabelEx28.Location = New Point(30, LabelEx27.Bottom + 1)
    End Sub
    Private Sub LabelEx28_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx28.SizeChanged, LabelEx28.LocationChanged
        LabelPoint8.Size = New Size(30, LabelEx28.Height)
        LabelPoint8.Location = New Point(0, LabelEx28.Top)
        LabelEx29.Location = New Point(30, LabelEx28.Bottom + 1)
    End Sub
    Private Sub LabelEx29_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx29.SizeChanged, LabelEx29.LocationChanged
        LabelPoint9.Size = New Size(30, LabelEx29.Height)
        LabelPoint9.Location = New Point(0, LabelEx29.Top)
        LabelEx2A.Location = New Point(30, LabelEx29.Bottom + 1)
    End Sub
    ''' <summary>
    ''' Last row of the chain: only its caption is positioned.
    ''' </summary>
    Private Sub LabelEx2A_SizeChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx2A.SizeChanged, LabelEx2A.LocationChanged
        LabelPointA.Size = New Size(30, LabelEx2A.Height)
        LabelPointA.Location = New Point(0, LabelEx2A.Top)
    End Sub
    ''' <summary>
    ''' Changing the reading direction clears and restacks example 3.
    ''' </summary>
    Private Sub PanelExample3_RightToLeftChanged(sender As System.Object, e As System.EventArgs) Handles PanelExample3.RightToLeftChanged
        Example3_Reset()
    End Sub
    ''' <summary>
    ''' Font, text and size changes of the example 3 labels all re-run the layout; the layout only
    ''' sets locations, which these handlers do not listen to.
    ''' </summary>
    Private Sub LabelEx31_FontChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx31.FontChanged
        Example3_reLocation()
    End Sub
    Private Sub LabelEx31_TextChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx31.TextChanged, LabelEx31.SizeChanged
        Example3_reLocation()
    End Sub
    Private Sub LabelEx32_TextChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx32.TextChanged, LabelEx32.SizeChanged
        Example3_reLocation()
    End Sub
    Private Sub LabelEx33_TextChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx33.TextChanged, LabelEx33.SizeChanged
        Example3_reLocation()
    End Sub
    Private Sub Example3_reLocation()
        ' Label 再配置
        Dim adj_pos As Integer

        ' If any label holds a single space, the panel is scrolled back to its origin and the
        ' labels are simply stacked at the left, 2 pixels apart, with LabelEx3x placed after the
        ' end of the first line.
        If LabelEx31.Text = " " Or LabelEx32.Text = " " Or LabelEx33.Text = " " Or LabelEx3x.Text = " " Then
            PanelExample3.VerticalScroll.Value = 0
            PanelExample3.HorizontalScroll.Value = 0
            LabelEx31.Location = New Point(0, PanelExample3.Top)
            LabelEx32.Location = New Point(0, LabelEx31.Bottom + 2)
            LabelEx33.Location = New Point(0, LabelEx32.Bottom + 2)
            LabelEx3x.Location = New Point(LabelEx31.Right + 1, LabelEx31.Bottom - LabelEx3x.Height)
            Exit Sub
        End If

        ' Right-to-left: the wider of labels 32 and 33 is placed flush with the panel's right
        ' edge, or at 0 when it is as wide as the panel, and the other labels are right-aligned to
        ' it. Example: panel Right 400 and Width 400, LabelEx32 width 300, LabelEx33 width 200,
        ' LabelEx31 width 150 gives adj_pos 100, so LabelEx32 is at x 100, LabelEx31 at 250 and
        ' LabelEx33 at 200.
        If LabelEx31.RightToLeft = Windows.Forms.RightToLeft.Yes Then
            ' 段落が右寄せか?

            adj_pos = 0
            If LabelEx32.Width > LabelEx33.Width Then
                ' 長い文字列のスタート位置を計算する
                If LabelEx32.Width < PanelExample3.Width Then
                    adj_pos = PanelExample3.Right - LabelEx32.Width
                End If
                LabelEx32.Location = New Point(adj_pos, LabelEx31.Bottom + 2)

                ' 最初の行は文字列の右端と右寄せ位置 (パネルの右端) を合わせる
                LabelEx31.Location = New Point(LabelEx32.Right - LabelEx31.Width, PanelExample3.Top)
                ' LabelEx32 is placed again because LabelEx31 has just moved, and its vertical
                ' position depends on LabelEx31.Bottom.
                LabelEx32.Location = New Point(adj_pos, LabelEx31.Bottom + 2)
                LabelEx33.Location = New Point(LabelEx32.Right - LabelEx33.Width, LabelEx32.Bottom + 2)
            Else
                ' 長い文字列のスタート位置を計算する
                If LabelEx33.Width < PanelExample3.Width Then
                    adj_pos = PanelExample3.Right - LabelEx33.Width
                End If
                LabelEx33.Location = New Point(adj_pos, LabelEx32.Bottom + 2)

                ' 最初の行は文字列の右端と右寄せ位置 (パネルの右端) を合わせる
                LabelEx31.Location = New Point(LabelEx33.Right - LabelEx31.Width, PanelExample3.Top)
                LabelEx32.Location = New Point(LabelEx33.Right - LabelEx32.Width, LabelEx31.Bottom + 2)
                ' LabelEx33 is placed again for the same reason, since LabelEx32 has moved above
                ' it.
                LabelEx33.Location = New Point(adj_pos, LabelEx32.Bottom + 2)
            End If
            ' In right-to-left layout LabelEx3x sits just left of the first line, bottom-aligned
            ' with it; in left-to-right layout it follows the line on the right.
            LabelEx3x.Location = New Point(LabelEx31.Left - LabelEx3x.Width - 1, LabelEx31.Bottom - LabelEx3x.Height)
        Else
            ' 最初の行は文字列の左端と左寄せ位置 (パネルの左上) を合わせる
            LabelEx31.Location = New Point(PanelExample3.Left, PanelExample3.Top)
            LabelEx32.Location = New Point(PanelExample3.Left, LabelEx31.Bottom + 2)
            LabelEx33.Location = New Point(PanelExample3.Left, LabelEx32.Bottom + 2)
            LabelEx3x.Location = New Point(LabelEx31.Right + 1, LabelEx31.Bottom - LabelEx3x.Height)
        End If

        Refresh()
    End Sub

    ''' <summary>
    ''' Empties the example 3 labels, moves the panel and its scroll positions back to 0, and
    ''' restacks the labels from the top left. Clearing the texts also fires the TextChanged
    ''' handlers for labels 31 to 33.
    ''' </summary>
    Private Sub Example3_Reset()

        LabelEx31.Text = ""
        LabelEx32.Text = ""
        LabelEx33.Text = ""
        LabelEx3x.Text = ""
        PanelExample3.Top = 0
        PanelExample3.Left = 0
        PanelExample3.VerticalScroll.Value = 0
        PanelExample3.HorizontalScroll.Value = 0
        LabelEx31.Location = New Point(0, 0)
        LabelEx32.Location = New Point(0, LabelEx31.Bottom + 2)
        LabelEx33.Location = New Point(0, LabelEx32.Bottom + 2)
        LabelEx3x.Location = New Point(0, 0)
        Refresh()
    End Sub

    ''' <summary>
    ''' Draws separator lines one pixel below labels 31 and 32, across the panel's display area.
    ''' </summary>
    Private Sub PanelExample3_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelExample3.Paint

        Dim g As Graphics
        Dim sta As Point
        Dim stb As Point
        Dim spa As Point
        Dim spb As Point

        g = PanelExample3.CreateGraphics()

        sta = New Point(PanelExample3.DisplayRectangle.Left, LabelEx31.Bottom + 1)
        stb = New Point(PanelExample3.DisplayRectangle.Right, LabelEx31.Bottom + 1)

        g.DrawLine(Pens.Black, sta, stb)

        spa = New Point(PanelExample3.DisplayRectangle.Left, LabelEx32.Bottom + 1)
        spb = New Point(PanelExample3.DisplayRectangle.Right, LabelEx32.Bottom + 1)

        g.DrawLine(Pens.Black, spa, spb)

        g.Dispose()
    End Sub

    ''' <summary>
    ''' Changing the reading direction clears and restacks example 4.
    ''' </summary>
    Private Sub PanelExample4_RightToLeftChanged(sender As System.Object, e As System.EventArgs) Handles PanelExample4.RightToLeftChanged
        Example4_Reset()
    End Sub
    ''' <summary>
    ''' Font, text and size changes of LabelEx41 re-run the example 4 layout.
    ''' </summary>
    Private Sub LabelEx41_FontChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx41.FontChanged
        Example4_reLocation()
    End Sub
    Private Sub LabelEx41_TextChanged(sender As System.Object, e As System.EventArgs) Handles LabelEx41.TextChanged, LabelEx41.SizeChanged
        Example4_reLocation()
    End Sub
    Private Sub Example4_reLocation()
        ' Label 再配置
        Dim adj_pos As Integer

        ' A single-space placeholder in either label resets scrolling and stacks LabelEx4x at the
        ' top with LabelEx41 2 pixels below.
        If LabelEx4x.Text = " " Or LabelEx41.Text = " " Then
            PanelExample4.VerticalScroll.Value = 0
            PanelExample4.HorizontalScroll.Value = 0
            LabelEx4x.Location = New Point(0, PanelExample4.Top)
            LabelEx41.Location = New Point(0, LabelEx4x.Bottom + 2)

            Refresh()
            Exit Sub
        End If
        ' Right-to-left: LabelEx41 is right-aligned 20 pixels inside the panel's right edge when
        ' it fits, and at x 0 otherwise. Example: Right 400 and width 250 gives adj_pos 130.
        If LabelEx41.RightToLeft = Windows.Forms.RightToLeft.Yes Then
            ' 段落が右寄せ

            ' 長い文字列のスタート位置を計算する
            adj_pos = 0
            If LabelEx41.Width < PanelExample4.Width Then
                ' 最初の行は文字列の右端と右寄せ位置 (パネルの右端) を合わせる
                adj_pos = PanelExample4.Right - LabelEx41.Width - 20
            End If
            ' LabelEx41 is placed first so that LabelEx4x above it can align its right edge to
            ' LabelEx41's right edge.
            LabelEx41.Location = New Point(adj_pos, PanelExample4.Top + LabelEx4x.Height + 2)
            LabelEx4x.Location = New Point(LabelEx41.Right - LabelEx4x.Width, PanelExample4.Top)
            LabelEx41.Location = New Point(adj_pos, PanelExample4.Top + LabelEx4x.Height + 2)
        Else
            ' 最初の行は文字列の左端と左寄せ位置 (パネルの左上) を合わせる
            LabelEx4x.Location = New Point(PanelExample4.Left, PanelExample4.Top)
            LabelEx41.Location = New Point(PanelExample4.Left, LabelEx4x.Bottom + 2)
        End If

        Refresh()
    End Sub
    ''' <summary>
    ''' Empties both example 4 labels and returns the panel, its scroll positions and the labels to
    ''' the origin, with LabelEx41 2 pixels under LabelEx4x.
    ''' </summary>
    Private Sub Example4_Reset()

        LabelEx41.Text = ""
        LabelEx4x.Text = ""
        PanelExample4.Top = 0
        PanelExample4.Left = 0
        PanelExample4.VerticalScroll.Value = 0
        PanelExample4.HorizontalScroll.Value = 0
        LabelEx4x.Location = New Point(0, 0)
        LabelEx41.Location = New Point(0, LabelEx4x.Bottom + 2)
        Refresh()
    End Sub
    ''' <summary>
    ''' Draws one separator line one pixel below LabelEx4x, inside the 2-pixel gap above LabelEx41.
    ''' </summary>
    Private Sub PanelExample4_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelExample4.Paint
        Dim s4a As Point
        Dim s4b As Point
        Dim g As Graphics

        s4a = New Point(PanelExample4.DisplayRectangle.Left, LabelEx4x.Bottom + 1)
        s4b = New Point(PanelExample4.DisplayRectangle.Right, LabelEx4x.Bottom + 1)

        g = PanelExample4.CreateGraphics()
        g.DrawLine(Pens.Black, s4a, s4b)
        g.Dispose()
    End Sub


End Class
