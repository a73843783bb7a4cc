' Shows color-sample grids and lets the user preview, pick and copy colors from them, feeding each
' color into Form1's picking methods. Cell mouse events on DataGridView1 to 3 and on the
' collection grid DataGridViewCC read a cell's Style.BackColor and pass it to Form1. A right-click
' first records in DGVrowsOut whether it landed on the rows. The menu's Opening handler then
' checks that flag and stores the clicked grid in sourceDGV, which most copy handlers read, so
' those handlers rely on Opening having run first. List-box selections filter DataViews and resize
' rows, and DataGridViewCC is recolored from its hex text before each row paints and can have
' cells shifted right or down.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DGVs, LBXs and DTVs are parallel arrays: CXXselect uses one index n to pair a grid with its
    ''' list box and its DataView.
    ''' </summary>
    Dim DGVs() As DataGridView
    Dim LBXs() As ListBox
    Dim DTVs() As DataView
    ''' <summary>
    ''' TCMs(n)(i) is the highest column index left visible when list item i is selected in list box
    ''' n.
    ''' </summary>
    Dim TCMs As Integer()()
    ''' <summary>
    ''' TRWs(n)(i) is the number of rows that grid n's height is divided among for list item i.
    ''' </summary>
    Dim TRWs As Integer()()

    ''' <summary>
    ''' Holds the text ToolTipTextEditer built for the last hovered cell; the Copy item copies this
    ''' value, so it reflects the last hovered cell rather than the current cell.
    ''' </summary>
    Dim tooltiptext As String

    ''' <summary>
    ''' Initialized and ShownCompleted are only read in this file; each handler that checks them
    ''' does nothing while they are False.
    ''' </summary>
    Dim Initialized As Boolean
    Dim ShownCompleted As Boolean

    Friend WithEvents ListBoxCL As System.Windows.Forms.ListBox
    Friend WithEvents DataGridViewCL As System.Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemCopyBitMap2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyRGB2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemCopyHexSharp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewCN As System.Windows.Forms.DataGridView
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridViewCC As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripMenuItemCopy2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListBoxCN As System.Windows.Forms.ListBox

#Region "CopyPasteコンテキストメニュー関連"
    ''' <summary>
    ''' Set from SourceControl each time the context menu opens and read by the copy and collection
    ''' handlers.
    ''' </summary>
    Private sourceDGV As DataGridView
    ''' <summary>
    ''' True when the last right mouse-down fell inside the header-plus-displayed-rows rectangle;
    ''' Opening disables the menu when it is False.
    ''' </summary>
    Dim DGVrowsOut As Boolean
    Dim mouseDownPoint As Point

#Region "セルの色掴み"
    Private Sub DataGridViewCs_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown, DataGridView2.CellMouseDown, DataGridView3.CellMouseDown

        Dim DGVx As DataGridView = CType(sender, DataGridView)
        ' Only works if e.RowIndex and e.ColumnIndex are within range. (Use height = 0 in Column and Row headers)
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' The current cell moves on any button, so a right-click also selects the cell that
            ' the context-menu handlers later read through CurrentCell.
            DGVx.CurrentCell = DGVx(e.ColumnIndex, e.RowIndex)

            ' Right-click stops here and leaves the menu to act on the newly selected cell.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Exit Sub
            End If
            ' Empty cells end the pick without touching Form1's picking state.
            If DGVx(e.ColumnIndex, e.RowIndex).Value Is Nothing Then Exit Sub
            If IsDBNull(DGVx(e.ColumnIndex, e.RowIndex).Value) Then Exit Sub

            ' Picking is set False before the color is passed on, unlike the hover handler, which
            ' sets it True.
            Form1.Picking = False
            Dim ClrFromPick As Color
            Dim tippiPick As String = CStr(DGVx(1, e.RowIndex).Value)
            If DGVx(2, e.RowIndex).Value Is Nothing Then
            Else
                tippiPick = tippiPick & "　" & DGVx(2, e.RowIndex).Value
            End If
            ' The color comes from the cell's painted back color, not from its text.
            ClrFromPick = DGVx(e.ColumnIndex, e.RowIndex).Style.BackColor
            Form1.PickingColorChange(ClrFromPick)
            ' The color is also fixed in Form1 only when CheckBoxFeedBack is ticked; CopyProc runs
            ' either way.
            If CheckBoxFeedBack.Checked Then
                Form1.PickingColorFixing(ClrFromPick)
            End If
            Form1.CopyProc()
        End If

    End Sub
    ''' <summary>
    ''' Hover preview: sends the hovered cell's color to Form1 and builds the tooltip text, which is
    ''' stored even when hints are off.
    ''' </summary>
    Private Sub DataGridViewCs_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter, DataGridView2.CellMouseEnter, DataGridView3.CellMouseEnter
        If Not ShownCompleted Then Exit Sub
        Dim DGVx As DataGridView = CType(sender, DataGridView)

        ' Header cells report index -1 and are ignored.
        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        Form1.Picking = True
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(e.ColumnIndex, e.RowIndex).Style.BackColor

        Form1.PickingColorChange(ClrFromPick)

        tooltiptext = ToolTipTextEditer(ClrFromPick)
        If Form1.CheckBoxHint.Checked Then
            ToolTip1.SetToolTip(DGVx, tooltiptext)
        Else
            ToolTip1.SetToolTip(DGVx, "")
        End If
    End Sub
    ''' <summary>
    ''' Records whether a right-click hit the grid's rows. The rectangle's height is the displayed
    ''' rows plus the column header: with a 20-pixel header and three displayed 25-pixel rows it is
    ''' 95, so a click at y = 100 sets DGVrowsOut False and the menu opens disabled.
    ''' </summary>
    Private Sub DataGridViewCs_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown, DataGridView2.MouseDown, DataGridView3.MouseDown

        Dim DGVx As DataGridView = CType(sender, DataGridView)

        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim p As Point = New Point(e.X, e.Y)
            Dim DGVrec As Rectangle = New Rectangle(DGVx.DisplayRectangle.X, _
                                                    DGVx.DisplayRectangle.Y, _
                                                    DGVx.DisplayRectangle.Width, _
                                                    DGVx.Rows.GetRowsHeight(DataGridViewElementStates.Displayed) + DGVx.ColumnHeadersHeight)
            If DGVrec.Contains(p) Then
                DGVrowsOut = True
            Else
                DGVrowsOut = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Entering a grid clears its tooltip, activates this form and focuses the grid so it gets
    ''' mouse and keyboard input.
    ''' </summary>
    Private Sub DataGridViewCs_MouseEnter(sender As Object, e As System.EventArgs) Handles DataGridView1.MouseEnter, DataGridView2.MouseEnter, DataGridView3.MouseEnter

        Dim DGVx As DataGridView = CType(sender, DataGridView)

        ToolTip1.SetToolTip(DGVx, "")
        Activate()
        DGVx.Select()
    End Sub
    ''' <summary>
    ''' Attached to the four list boxes' MouseLeave; resets Form1's picking state once the form has
    ''' been shown.
    ''' </summary>
    Private Sub DataGridViewCs_MouseLeave(sender As Object, e As System.EventArgs) Handles ListBox1.MouseLeave, ListBox2.MouseLeave, ListBox3.MouseLeave, ListBox4.MouseLeave
        If Not ShownCompleted Then Exit Sub
        Form1.PickingColorReset()
    End Sub
#End Region
#Region "色見本の色付け"
    ''' <summary>
    ''' Colors every displayed row of DataGridViewCC from its text, which must be "#RRGGBB" with at
    ''' least seven characters. For "#1A2B3C" the substrings "1A", "2B" and "3C" give 26, 43 and 60.
    ''' </summary>
    Sub IroMihonC()

        Dim DGVx As DataGridView = DataGridViewCC
        Dim ClrFromMihon As Color
        ClrFromMihon = Color.Black
        Dim iff As Integer
        Dim hex As String

        ' Starts at the first visible row and stops at the first row that isn't displayed, so only
        ' on-screen rows are recolored.
        For R As Integer = DGVx.FirstDisplayedScrollingRowIndex To DGVx.RowCount - 1
            If DGVx.Rows(R).Displayed = False Then Exit For

            For C As Integer = 0 To DGVx.ColumnCount - 1
                ' Null, DBNull and empty cells are skipped and keep their previous style.
                If DGVx(C, R).Value Is Nothing Then Continue For
                If IsDBNull(DGVx(C, R).Value) Then Continue For
                hex = DGVx(C, R).Value
                If hex <> "" Then

                    ' 16進数を変換
                    iff = CInt("&H" & hex.Substring(1, 2))
                    Dim iffGreen As Integer
                    iffGreen = CInt("&H" & hex.Substring(3, 2))
                    Dim iffBlue As Integer
                    iffBlue = CInt("&H" & hex.Substring(5, 2))

                    ClrFromMihon = Color.FromArgb(iff, iffGreen, iffBlue)

                    ' セルを着色
                    DGVx(C, R).Style.BackColor = ClrFromMihon
                    ' Foreground and selection colors equal the back color, so the hex text is
                    ' hidden and a selected cell keeps its sample color.
                    DGVx(C, R).Style.ForeColor = ClrFromMihon
                    DGVx(C, R).Style.SelectionBackColor = ClrFromMihon
                    DGVx(C, R).Style.SelectionForeColor = ClrFromMihon
                End If
            Next C
        Next R

    End Sub

    ''' <summary>
    ''' Runs IroMihonC before each row paints, so rows scrolled into view are colored before they
    ''' are drawn; each call walks all displayed rows, not just the one being painted.
    ''' </summary>
    Private Sub DataGridViewCC_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles DataGridViewCC.RowPrePaint
        'RowPrePaintはここ一カ所だけで
        IroMihonC()
        e.PaintParts = DataGridViewPaintParts.Focus
    End Sub
#End Region

#Region "色見本掴み"
    Private Sub DataGridViewCC_CellMouseUp(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewCC.CellMouseUp
        mouseDownPoint = Point.Empty
    End Sub
    ''' <summary>
    ''' Hover preview for DataGridViewCC; unlike the other grids, empty cells reset Form1's picking
    ''' state and clear the tooltip.
    ''' </summary>
    Private Sub DataGridViewCC_CellMouseEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewCC.CellMouseEnter
        If Not ShownCompleted Then Exit Sub
        Dim DGVx As DataGridView = CType(sender, DataGridView)

        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then Exit Sub
        ' DBNull is tested before Nothing and the empty-string comparison, so the comparison only
        ' sees a real value.
        If IsDBNull(DGVx(e.ColumnIndex, e.RowIndex).Value) Then
            Form1.PickingColorReset()
            ToolTip1.SetToolTip(DGVx, "")
            Exit Sub
        End If
        If DGVx(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
            Form1.PickingColorReset()
            ToolTip1.SetToolTip(DGVx, "")
            Exit Sub
        End If
        If DGVx(e.ColumnIndex, e.RowIndex).Value = "" Then
            Form1.PickingColorReset()
            ToolTip1.SetToolTip(DGVx, "")
            Exit Sub
        End If

        Form1.Picking = True
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(e.ColumnIndex, e.RowIndex).Style.BackColor

        Form1.PickingColorChange(ClrFromPick)

        tooltiptext = ToolTipTextEditer(ClrFromPick)
        If Form1.CheckBoxHint.Checked Then
            ToolTip1.SetToolTip(DGVx, tooltiptext)
        Else
            ToolTip1.SetToolTip(DGVx, "")
        End If
    End Sub

    ''' <summary>
    ''' Same rows test as the other grids, but the height covers only the displayed rows and adds no
    ''' column-header height.
    ''' </summary>
    Private Sub DataGridViewCC_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridViewCC.MouseDown

        Dim DGVx As DataGridView = CType(sender, DataGridView)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim p As Point = New Point(e.X, e.Y)
            Dim DGVrec As Rectangle = New Rectangle(DGVx.DisplayRectangle.X, _
                                                    DGVx.DisplayRectangle.Y, _
                                                    DGVx.DisplayRectangle.Width, _
                                                    DGVx.Rows.GetRowsHeight(DataGridViewElementStates.Displayed))
            If DGVrec.Contains(p) Then
                DGVrowsOut = True
            Else
                DGVrowsOut = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Entering the collection grid activates the form and focuses the grid before clearing its
    ''' tooltip.
    ''' </summary>
    Private Sub DataGridViewCC_MouseEnter(sender As Object, e As System.EventArgs) Handles DataGridViewCC.MouseEnter

        Activate()
        DataGridViewCC.Select()

        Dim DGVx As DataGridView = CType(sender, DataGridView)
        ToolTip1.SetToolTip(DGVx, "")
    End Sub
    Private Sub DataGridViewCC_MouseLeave(sender As Object, e As System.EventArgs) Handles DataGridViewCC.MouseLeave
        If Not ShownCompleted Then Exit Sub
        Form1.PickingColorReset()
    End Sub
#End Region

    ''' <summary>
    ''' Saves the selected index as text in Form1.settei(18), then refilters the view.
    ''' </summary>
    Private Sub ListBoxCL_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBoxCL.SelectedIndexChanged
        Form1.settei(18) = ListBoxCL.SelectedIndex.ToString
        CLRselect()
    End Sub
    ''' <summary>
    ''' Filters Form1.dtViewCL to rows whose 区分 equals the trimmed selected item, sorted ascending
    ''' by 順. The filter is cleared before the sort is set and rebuilt after it, and the grid
    ''' scrolls back to the top when any rows remain.
    ''' </summary>
    Sub CLRselect()
        Form1.dtViewCL.RowFilter = Nothing
        Form1.dtViewCL.Sort = "順 ASC"
        Dim selectedText As String = ListBoxCL.SelectedItem.ToString
        Form1.dtViewCL.RowFilter = "区分 = '" & selectedText.Trim & "'"
        If DataGridViewCL.RowCount > 0 Then
            DataGridViewCL.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Saves the selected index as text in Form1.settei(17), then refilters the view.
    ''' </summary>
    Private Sub ListBoxCN_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBoxCN.SelectedIndexChanged
        Form1.settei(17) = ListBoxCN.SelectedIndex.ToString
        CNMselect()
    End Sub
    ''' <summary>
    ''' Same steps as CLRselect, applied to Form1.dtViewCN and DataGridViewCN.
    ''' </summary>
    Sub CNMselect()
        Form1.dtViewCN.RowFilter = Nothing
        Form1.dtViewCN.Sort = "順 ASC"
        Dim selectedText As String = ListBoxCN.SelectedItem.ToString
        Form1.dtViewCN.RowFilter = "区分 = '" & selectedText.Trim & "'"
        If DataGridViewCN.RowCount > 0 Then
            DataGridViewCN.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Finds the sender's position in LBXs by control name. If no name matches, n stays 0; if
    ''' several match, the last one wins.
    ''' </summary>
    Private Sub ListBoxS_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged, ListBox2.SelectedIndexChanged, ListBox3.SelectedIndexChanged, ListBox4.SelectedIndexChanged
        If Not Initialized Then Exit Sub
        Dim LBX As ListBox = CType(sender, ListBox)
        Dim n As Integer = 0
        For i As Integer = 0 To LBXs.Length - 1
            If LBXs(i).Name = LBX.Name Then
                n = i
            End If
        Next
        CXXselect(n)
    End Sub
    ''' <summary>
    ''' Sizes rows to fit grid n, filters its view on c0 and shows only the columns allowed for the
    ''' selected list item.
    ''' </summary>
    Sub CXXselect(n As Integer)
        If DGVs.Length < n Or TRWs.Length < n Or LBXs.Length < n Then Exit Sub
        ' With nothing selected, the first item is selected so the lookups below have a valid
        ' index.
        If LBXs(n).SelectedIndex = -1 Then
            LBXs(n).SelectedIndex = 0
        End If
        If TRWs(n).Length < LBXs(n).SelectedIndex Then Exit Sub

        ' CInt rounds the quotient, so the product is checked and reduced by one when it
        ' overshoots. For height 300 and 7 rows, 42.86 rounds to 43, and 43 × 7 = 301 > 300 gives
        ' 42. For height 100 and 200 rows, 0.5 rounds to 0 and is raised to 1.
        Dim rowHeight As Integer = CInt(DGVs(n).Height / TRWs(n)(LBXs(n).SelectedIndex))
        If rowHeight * TRWs(n)(LBXs(n).SelectedIndex) > DGVs(n).Height Then
            rowHeight = rowHeight - 1
        End If
        If rowHeight < 1 Then
            rowHeight = 1
        End If
        ' Set before the filter changes, so the rows the grid builds for the new filter use this
        ' height.
        DGVs(n).RowTemplate.Height = rowHeight

        Dim selectedText As String = LBXs(n).SelectedItem.ToString
        DTVs(n).RowFilter = Nothing
        DTVs(n).RowFilter = "c0 = '" & selectedText.Trim & "'"
        If DGVs(n).RowCount > 0 Then
            DGVs(n).FirstDisplayedScrollingRowIndex = 0
        End If
        ' Columns 1 through TCMs(n)(index) stay visible and later ones are hidden; with a limit of
        ' 5 and 10 columns, 1 to 5 show and 6 to 9 hide. Column 0, the c0 filter key, is always
        ' hidden.
        For c As Integer = 1 To DGVs(n).Columns.Count - 1
            If c > TCMs(n)(LBXs(n).SelectedIndex) Then
                DGVs(n).Columns(c).Visible = False
            Else
                DGVs(n).Columns(c).Visible = True
            End If
        Next
        DGVs(n).Columns(0).Visible = False
    End Sub

#Region "コンテキスト関連"
    Private Sub ContextMenuStripS_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

        ' Get the control that is displaying this context menu
        Dim senderCMS As ContextMenuStrip = CType(sender, ContextMenuStrip)
        ' The source control is cast to DataGridView, so this menu must only be attached to grids.
        Dim srcCntrl As Control = senderCMS.SourceControl

        sourceDGV = CType(srcCntrl, DataGridView)
        ' Enabled is reset on every opening before the checks, so a disabled state from the
        ' previous opening doesn't persist.
        senderCMS.Enabled = True
        If Not DGVrowsOut Then
            senderCMS.Enabled = False
            Exit Sub
        End If
        If sourceDGV.Rows.Count = 0 Or sourceDGV.Columns.Count = 0 Then
            senderCMS.Enabled = False
            Exit Sub
        End If
        ' The Copy items copy tooltiptext, so they follow the hint checkbox.
        If Form1.CheckBoxHint.Checked Then
            ToolStripMenuItemCopy.Enabled = True
            ToolStripMenuItemCopy2.Enabled = True
        Else
            ToolStripMenuItemCopy.Enabled = False
            ToolStripMenuItemCopy2.Enabled = False
        End If
        ' Cell-based items on the second menu are disabled for DBNull, Nothing or empty current
        ' cells; DBNull is tested first so the string comparison only sees real values.
        If IsDBNull(sourceDGV.CurrentCell.Value) Then
            ToolStripMenuItemCopyRGB2.Enabled = False
            ToolStripMenuItemCopyHexSharp2.Enabled = False
            ToolStripMenuItemCopy2.Enabled = False
            ToolStripMenuItemCopyBitMap2.Enabled = False
        ElseIf sourceDGV.CurrentCell.Value Is Nothing Then
            ToolStripMenuItemCopyRGB2.Enabled = False
            ToolStripMenuItemCopyHexSharp2.Enabled = False
            ToolStripMenuItemCopy2.Enabled = False
            ToolStripMenuItemCopyBitMap2.Enabled = False
        ElseIf sourceDGV.CurrentCell.Value = "" Then
            ToolStripMenuItemCopyRGB2.Enabled = False
            ToolStripMenuItemCopyHexSharp2.Enabled = False
            ToolStripMenuItemCopy2.Enabled = False
            ToolStripMenuItemCopyBitMap2.Enabled = False
        Else
            ToolStripMenuItemCopyRGB2.Enabled = True
            ToolStripMenuItemCopyHexSharp2.Enabled = True
            ToolStripMenuItemCopy2.Enabled = True
            ToolStripMenuItemCopyBitMap2.Enabled = True

        End If

        ' Paste starts disabled and is enabled only when the clipboard holds text that
        ' Form1.ColorCodeCheckMaker leaves with flg still False.
        ToolStripMenuItemPaste.Enabled = False
        If Clipboard.ContainsText Then 'ClipBoard内のデータがテキストか調べる
            Dim oText As String = ""
            Dim flg As Boolean = False
            Dim clJuly As Color = Color.Black
            Try
                oText = Clipboard.GetText 'テキストの取得
            Catch ex As Exception
                ' A clipboard read failure sets flg, which skips validation and keeps Paste
                ' disabled.
                flg = True
            End Try
            If flg = False Then
                Form1.ColorCodeCheckMaker(oText, flg, clJuly)
                If flg = False Then
                    ToolStripMenuItemPaste.Enabled = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies the current cell's back color as decimal channels separated by comma and space, e.g.
    ''' "123, 45, 67".
    ''' </summary>
    Private Sub ToolStripMenuItemCopyRGBs_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopyRGB.Click '  "RGB{123, 45, 67} のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        'Copy Operation - output = your copy mechanism
        Dim sss As String = ClrFromPick.R.ToString & "," & " " & ClrFromPick.G.ToString & "," & " " & ClrFromPick.B.ToString
        Clipboard.SetText(sss)
        ' Both strips are closed so the item works whichever menu showed it.
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Copies "#" plus two uppercase hex digits per channel: 123, 45, 67 gives "#7B2D43".
    ''' </summary>
    Private Sub ToolStripMenuItemCopyHexSharpS_Click(sender As System.Object, e As System.EventArgs) _
    Handles ToolStripMenuItemCopyHexSharp.Click '  "#112233 のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        'Copy Operation - output = your copy mechanism
        Dim stt As String = String.Format("#{0:X2}{1:X2}{2:X2}", ClrFromPick.R, ClrFromPick.G, ClrFromPick.B)
        Clipboard.SetText(stt)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Same as the "#" form without the prefix: 123, 45, 67 gives "7B2D43".
    ''' </summary>
    Private Sub ToolStripMenuItemCopyHexOnlyS_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopyHexOnly.Click, _
    ToolStripMenuItemCopyHexOnly2.Click '  "112233 のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        'Copy Operation - output = your copy mechanism
        Dim stt As String = String.Format("{0:X2}{1:X2}{2:X2}", ClrFromPick.R, ClrFromPick.G, ClrFromPick.B)
        Clipboard.SetText(stt)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Copies only the red channel in decimal; the G and B handlers below do the same for their
    ''' channels.
    ''' </summary>
    Private Sub ToolStripMenuItemCopy_Rs_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopy_R.Click  '  "123 のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        'Copy Operation - output = your copy mechanism
        Clipboard.SetText(ClrFromPick.R.ToString)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    Private Sub ToolStripMenuItemCopy_Gs_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopy_G.Click '  "123 のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        'Copy Operation - output = your copy mechanism
        Clipboard.SetText(ClrFromPick.G.ToString)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    Private Sub ToolStripMenuItemCopy_Bs_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopy_B.Click '  "123 のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        'Copy Operation - output = your copy mechanism
        Clipboard.SetText(ClrFromPick.B.ToString)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Copies the last built tooltip text, which may belong to a cell other than the current one;
    ''' nothing is copied when it is empty or Nothing.
    ''' </summary>
    Private Sub ToolStripMenuItemCopyS_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopy.Click '  "#112233 RGB{123, 45, 67} のコピー
        'Copy Operation - output = your copy mechanism
        If Not String.IsNullOrEmpty(tooltiptext) Then Clipboard.SetText(tooltiptext)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Copies column 1 of the current row, followed by a full-width space and column 2 when column
    ''' 2 isn't Nothing; the grid needs at least three columns.
    ''' </summary>
    Private Sub ToolStripMenuItemCopyKnownS_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopyKnown.Click, _
    ToolStripMenuItemCopyKnown2.Click '  "色名 (リスト表示色) exif除く のコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim tippiPick As String = CStr(DGVx(1, DGVx.CurrentCell.RowIndex).Value)
        If DGVx(2, DGVx.CurrentCell.RowIndex).Value Is Nothing Then
        Else
            tippiPick = tippiPick & "　" & DGVx(2, DGVx.CurrentCell.RowIndex).Value
        End If
        'Copy Operation - output = your copy mechanism
        Clipboard.SetText(tippiPick)
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Copies a 40 × 20 bitmap filled with the current cell's back color; the brush, graphics and
    ''' bitmap are disposed after SetImage.
    ''' </summary>
    Private Sub ToolStripMenuItemCopyBitMapS_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopyBitMap.Click
        '  "色付四角ビットマップのコピー
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        Dim newBitmap As New Bitmap(40, 20)
        Dim newGraphic As Graphics = Graphics.FromImage(newBitmap)
        Dim myBrush As SolidBrush
        myBrush = New SolidBrush(ClrFromPick)
        Dim ここrect As New Rectangle(0, 0, 40, 20)
        Dim ここ As RectangleF
        ここ = ここrect
        newGraphic.FillRectangle(myBrush, ここ)

        'Copy Operation - output = your copy mechanism
        Clipboard.SetImage(newBitmap)
        myBrush.Dispose()
        newGraphic.Dispose()
        newBitmap.Dispose()
        ContextMenuStrip1.Close()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Copies the current cell's text only when it is neither DBNull, Nothing nor empty; only
    ''' ContextMenuStrip1 is closed.
    ''' </summary>
    Private Sub ToolStripMenuItemCellValue_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCellValue.Click
        '  "セルの値のコピー
        Dim DGVx As DataGridView = sourceDGV

        If IsDBNull(DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Value) Then
        ElseIf DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Value Is Nothing Then
        ElseIf DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Value <> "" Then
            Dim Clipo As String = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Value
            Clipboard.SetText(Clipo)
        End If
        ContextMenuStrip1.Close()
    End Sub
    ''' <summary>
    ''' Appends a new row to Form1.dtTblCC with the current cell's "#RRGGBB" in its first column;
    ''' the other columns keep the new row's defaults.
    ''' </summary>
    Private Sub ToolStripMenuItemAddCollection_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemAddCollection.Click
        Dim DGVx As DataGridView = sourceDGV
        Dim ClrFromPick As Color
        ClrFromPick = DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.CurrentCell.RowIndex).Style.BackColor
        Dim myS As String = String.Format("#{0:X2}{1:X2}{2:X2}", ClrFromPick.R, ClrFromPick.G, ClrFromPick.B)
        '各複数セルコレクションの更新
        Form1.dtRowCC = Form1.dtTblCC.NewRow
        Form1.dtRowCC.Item(0) = myS
        Form1.dtTblCC.Rows.Add(Form1.dtRowCC)

        ContextMenuStrip1.Close()
    End Sub
    ''' <summary>
    ''' Captures the grid's displayed area as a bitmap whose height is the total of the displayed
    ''' rows, copies it and disposes it.
    ''' </summary>
    Private Sub ToolStripMenuItemCopyBitMapollection_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemCopyBitMapCollection.Click
        Dim DGVx As DataGridView = sourceDGV
        Dim h As Integer = DGVx.Rows.GetRowsHeight(DataGridViewElementStates.Displayed)
        Dim ClrFromPick As New Bitmap(DGVx.DisplayRectangle.Width, h)
        DGVx.DrawToBitmap(ClrFromPick, DGVx.DisplayRectangle)

        Clipboard.SetImage(ClrFromPick)
        ClrFromPick.Dispose()
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Inserts an empty cell at the current cell of DataGridViewCC and pushes the rest of the row
    ''' one column right.
    ''' </summary>
    Private Sub ToolStripMenuItemInsertCellRight_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemInsertCellRight.Click  'セルの挿入右移動
        Dim DGVx As DataGridView = DataGridViewCC
        Dim C As Integer = DGVx.CurrentCell.ColumnIndex

        ' 右端が空なら
        Dim overflowcheck As Boolean = False

        ' DBNull or Nothing in the last column counts as empty; only non-empty text raises the
        ' overflow prompt.
        If IsDBNull(DGVx(DGVx.Columns.Count - 1, DGVx.CurrentCell.RowIndex).Value) Then
        Else
            If DGVx(DGVx.Columns.Count - 1, DGVx.CurrentCell.RowIndex).Value Is Nothing Then GoTo RmvCancelChk
            If DGVx(DGVx.Columns.Count - 1, DGVx.CurrentCell.RowIndex).Value <> "" Then
                overflowcheck = True
            End If
        End If
RmvCancelChk:
        ' Defaults to Cancel, so without an overflow the shift proceeds without adding a column.
        ' Yes drops the last value, No adds a column so it is pushed into that column, and Cancel
        ' aborts.
        Dim resultCC As DialogResult = DialogResult.Cancel
        If overflowcheck = True Then
            ' "いいえ"が選択された時
            resultCC = MessageBox.Show("右端のセルには色の指定が入っています。" & vbCrLf & _
                                       "消えてしまってもよろしいですか？" & vbCrLf & vbCrLf & _
                                       "このまま消えて良ければ「はい」を" & vbCrLf & _
                                       "列を自動追加して押し出す場合は「いいえ」を" & vbCrLf & _
                                       "セルを挿入しない場合は「キャンセル」を選んでください。", _
                                           "セルの挿入に伴う押し出しの確認", _
                                           MessageBoxButtons.YesNoCancel, _
                                           MessageBoxIcon.Exclamation, _
                                           MessageBoxDefaultButton.Button2)
            If resultCC = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        If resultCC = Windows.Forms.DialogResult.No Then
            ' The new column is named after the current column count: with 8 columns it is named
            ' "8".
            Dim b As Integer = Form1.dtTblCC.Columns.Count

            '列追加
            Form1.dtTblCC.Columns.Add(New DataColumn(b.ToString, GetType(String)))
        End If

        ' Reselects the column saved in C, so the shift starts from the original cell.
        DGVx.CurrentCell = DGVx(C, DGVx.CurrentCell.RowIndex)
        If DGVx.CurrentCell.ColumnIndex < DGVx.Columns.Count - 1 Then
            ' Runs right to left so each value moves before it is overwritten. With C = 1 and 4
            ' columns: column 3 takes 2, column 2 takes 1, then column 1 is cleared.
            For m As Integer = DGVx.Columns.Count - 1 To DGVx.CurrentCell.ColumnIndex + 1 Step -1
                DGVx(m, DGVx.CurrentCell.RowIndex).Value = DGVx(m - 1, DGVx.CurrentCell.RowIndex).Value
            Next
        End If
        DGVx.CurrentCell.Value = ""
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Same as the right insert, but pushes the current column's cells down one row and checks the
    ''' bottom row for overflow.
    ''' </summary>
    Private Sub ToolStripMenuItemInsertCellDown_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemInsertCellDown.Click 'セルの挿入下移動
        Dim DGVx As DataGridView = DataGridViewCC
        Dim R As Integer = DGVx.CurrentCell.RowIndex

        ' 最下行が空なら
        Dim overflowcheck As Boolean = False

        If IsDBNull(DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.Rows.Count - 1).Value) Then
        Else
            If DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.Rows.Count - 1).Value Is Nothing Then GoTo RmvCancelChk
            If DGVx(DGVx.CurrentCell.ColumnIndex, DGVx.Rows.Count - 1).Value <> "" Then
                overflowcheck = True
            End If
        End If
RmvCancelChk:
        Dim resultCC As DialogResult = DialogResult.Cancel
        If overflowcheck = True Then
            ' "いいえ"が選択された時
            resultCC = MessageBox.Show("最下行のセルには色の指定が入っています。" & vbCrLf & _
                                       "消えてしまってもよろしいですか？" & vbCrLf & vbCrLf & _
                                       "このまま消えて良ければ「はい」を" & vbCrLf & _
                                       "行を自動追加して押し出す場合は「いいえ」を" & vbCrLf & _
                                       "セルを挿入しない場合は「キャンセル」を選んでください。", _
                                           "セルの挿入に伴う押し出しの確認", _
                                           MessageBoxButtons.YesNoCancel, _
                                           MessageBoxIcon.Exclamation, _
                                           MessageBoxDefaultButton.Button2)
            If resultCC = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End If
        ' No appends an empty row to dtTblCC so the bottom value has a row to move into.
        If resultCC = Windows.Forms.DialogResult.No Then
            'dtRowCCがつまり、選択行が消える。各複数セルコレクションの更新
            Form1.dtRowCC = Form1.dtTblCC.NewRow
            Form1.dtTblCC.Rows.Add(Form1.dtRowCC)
        End If
        DGVx.CurrentCell = DGVx(DGVx.CurrentCell.ColumnIndex, R)
        If DGVx.CurrentCell.RowIndex < DGVx.Rows.Count - 1 Then
            ' Runs bottom-up so each value moves before it is overwritten, then the current cell
            ' is cleared.
            For m As Integer = DGVx.Rows.Count - 1 To DGVx.CurrentCell.RowIndex + 1 Step -1
                DGVx(DGVx.CurrentCell.ColumnIndex, m).Value = DGVx(DGVx.CurrentCell.ColumnIndex, m - 1).Value
            Next
        End If
        DGVx.CurrentCell.Value = ""
        ContextMenuStrip2.Close()
    End Sub
    ''' <summary>
    ''' Always adds a DataTable column, then shifts every row's values right from column C and
    ''' clears column C.
    ''' </summary>
    Private Sub ToolStripMenuItemInsertColumn_Click(sender As System.Object, e As System.EventArgs) Handles _
    ToolStripMenuItemInsertColumn.Click '列挿入
        Dim DGVx As DataGridView = DataGridViewCC
        Dim C As Integer = DGVx.CurrentCell.ColumnIndex

        Dim b As Integer = Form1.dtTblCC.Columns.Count
        '列追加
        Form1.dtTblCC.Columns.Add(New DataColumn(b.ToString, GetType(String)))

        ' The m = 0 exit avoids reading column -1 when C is 0. With C = 0 and 3 columns after the
        ' add, column 2 takes 1 and column 1 takes 0; then column 0 is cleared.
        For m As Integer = DGVx.Columns.Count - 1 To C Step -1
            If m = 0 Then Exit For
            For n As Integer = 0 To DGVx.Rows.Count - 1
                DGVx(m, n).Value = DGVx(m - 1, n).Value
            Next
        Next
        For n As Integer = 0 To DGVx.Rows.Count - 1
            DGVx(C, n).Value = ""
        Next
        DGVx.CurrentCell = DGVx(C, DGVx.CurrentCell.RowIndex)
        ContextMenuStrip2.Close()
    End Sub

#End Region
#End Region

End Class
