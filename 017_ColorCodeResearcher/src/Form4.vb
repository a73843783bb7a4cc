' Form that shows color tables in grids bound to DataViews over Form1's data sets, each with a
' list box of the table's entries. Load builds the views, the grids and the list boxes. Shown then
' picks the first selections and sets Initialized, which the resize and visibility handlers check
' before they run. Form1.IchranCNT goes up on load and down on close, so it counts the open
' instances. Row painting tints the visible rows of three of the four sheet grids with each row's
' own color code.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItemDeleteAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemClearCell As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemClearColumn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemClearRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemClearAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 複製copypasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDupColumn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDupRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDuplicateColumns As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDuplicateRows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemPasteCell As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteColumn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemPasteAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonSaveFile As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItemCopyBitMapCollection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxFeedBack As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Undoes what load did: it lowers the instance counter and detaches the handler added in
    ''' DGVCC_init, so column changes in Form1's collection table stop rebinding a grid on a closed
    ''' form.
    ''' </summary>
    Private Sub Form4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.IchranCNT -= 1
        RemoveHandler Form1.dtTblCC.Columns.CollectionChanged, AddressOf DGVCC_rebind
    End Sub

    ''' <summary>
    ''' DGVs_init must finish here, before Shown runs, because Shown walks LBXs. The saved setting
    ''' at index 19 picks the starting tab and must parse as an integer.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form1.IchranCNT += 1
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.DoubleBuffer, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        DGVCL_init()
        DGVCN_init()
        DGVs_init()
        DGVCC_init()
        CollectButtonsEnabler()
        Me.TabControl1.SelectedIndex = CInt(Form1.settei(19))
    End Sub

    ''' <summary>
    ''' The saved index at setting 17 is used only when it is below the list count; otherwise the
    ''' first entry is selected.
    ''' </summary>
    Private Sub Form4_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Initialized = True
        ListBoxCL.SelectedIndex = Form1.ComboBox2.SelectedIndex
        If CInt(Form1.settei(17)) < ListBoxCN.Items.Count Then
            ListBoxCN.SelectedIndex = CInt(Form1.settei(17))
        Else
            ListBoxCN.SelectedIndex = 0
        End If
        For i As Integer = 0 To LBXs.Length - 1
            LBXs(i).SelectedIndex = 0
        Next
        Activate()
        ' This flag is set only after every initial selection is in place.
        ShownCompleted = True
    End Sub

    ''' <summary>
    ''' Does nothing until Shown has run. After that, each time the form becomes visible it
    ''' reselects the color through FormActivated.
    ''' </summary>
    Private Sub Form4_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Initialized Then Exit Sub
        If Me.Visible = True Then FormActivated()
        Me.Refresh()
    End Sub

    Private Sub Form4_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Not Initialized Then Exit Sub
        TabsSelect()
    End Sub

    Private Sub FormActivated()
        CLRselect()
    End Sub

    ''' <summary>
    ''' The list box skips empty LCL entries, so a list position can differ from the LCL index when
    ''' an empty entry comes earlier.
    ''' </summary>
    Private Sub DGVCL_init()
        Me.DataGridViewCL.AllowUserToAddRows = False
        Me.DataGridViewCL.AllowUserToResizeRows = False
        Me.DataGridViewCL.Columns.Clear()
        Me.DataGridViewCL.ShowCellToolTips = False
        Me.ListBoxCL.Items.Clear()
        For i As Integer = 0 To Form1.LCL.Length - 1
            If Not Form1.LCL(i) = "" Then
                Me.ListBoxCL.Items.Add(Form1.LCL(i))
            End If
        Next
        ' The view has no row filter and is sorted by the "順" column. It is stored on Form1, where
        ' other code can reach it.
        Form1.dtViewCL = New DataView(Form1.dtSetCL.Tables("基本色"), "", "順", DataViewRowState.CurrentRows)

        Me.DataGridViewCL.DataSource = Form1.dtViewCL
        Me.DataGridViewCL.Columns(0).FillWeight = 75
        Me.DataGridViewCL.Columns(3).FillWeight = 45
        ' Columns 4 and 5 stay in the data but are not shown.
        Me.DataGridViewCL.Columns(4).Visible = False
        Me.DataGridViewCL.Columns(5).Visible = False
    End Sub
    ''' <summary>
    ''' Same setup as DGVCL_init, here for the "色名" table, the LCN names and ListBoxCN.
    ''' </summary>
    Private Sub DGVCN_init()
        Me.DataGridViewCN.AllowUserToAddRows = False
        Me.DataGridViewCN.AllowUserToResizeRows = False
        Me.DataGridViewCN.Columns.Clear()
        Me.DataGridViewCN.ShowCellToolTips = False
        Me.ListBoxCN.Items.Clear()
        For i As Integer = 0 To Form1.LCN.Length - 1
            If Not Form1.LCN(i) = "" Then
                Me.ListBoxCN.Items.Add(Form1.LCN(i))
            End If
        Next
        Form1.dtViewCN = New DataView(Form1.dtSetCL.Tables("色名"), "", "順", DataViewRowState.CurrentRows)

        Me.DataGridViewCN.DataSource = Form1.dtViewCN
        Me.DataGridViewCN.Columns(0).FillWeight = 75
        Me.DataGridViewCN.Columns(3).FillWeight = 45
        Me.DataGridViewCN.Columns(4).Visible = False
        Me.DataGridViewCN.Columns(5).Visible = False
    End Sub

    ''' <summary>
    ''' Parses each of the four labels as a sheet. The text is split into lines on CR, each line is
    ''' stripped of LF and split into fields on tab, and lines are grouped by their first field.
    ''' Each new group adds its key to the matching list box.
    ''' </summary>
    Private Sub DGVs_init()
        DGVs = New DataGridView() {DataGridView1, DataGridView2, DataGridView3, DataGridView4}
        LBXs = New ListBox() {ListBox1, ListBox2, ListBox3, ListBox4}
        LBLs = New Label() {Label1, Label2, Label3, Label4}
        Dim bunkatsu = New String() {}
        Dim bunkatsu2 = New String() {}
        Dim dtTbls As DataTable() = {dtTbl1, dtTbl2, dtTbl3, dtTbl4}
        Dim dtRows As DataRow() = {dtRow1, dtRow2, dtRow3, dtRow4}

        DTVs = New DataView() {dtView1, dtView2, dtView3, dtView4}

        Dim dtBase As String() = New String() {"a", "b", "c", "d"}
        Dim ncnt As Integer
        Dim ccnt As Integer = 0
        Dim row As String = ""
        Dim col As String = ""
        For lb As Integer = 0 To LBLs.Length - 1
            bunkatsu = LBLs(lb).Text.Split(Chr(13))
            ncnt = 0
            ccnt = 0
            row = ""

            ' Grows the outer jagged arrays by one slot per label. Index lb holds that sheet's
            ' per-group column and row counts.
            ReDim Preserve TCMs(lb)
            ReDim Preserve TRWs(lb)

            DGVs(lb).AllowUserToAddRows = False
            DGVs(lb).AllowUserToResizeRows = False
            DGVs(lb).AllowUserToResizeColumns = False
            DGVs(lb).Columns.Clear()
            DGVs(lb).ShowCellToolTips = False
            bunkatsu2 = bunkatsu(0).Split(Chr(9))
            dtTbls(lb).Clear()
            dtTbls(lb).Rows.Clear()
            dtTbls(lb).Columns.Clear()
            ' The table gets three more columns than the first line has fields: 0 through
            ' Length+2. Two fields give columns c0 to c4.
            For c As Integer = 0 To bunkatsu2.Length + 2
                dtTbls(lb).Columns.Add(New DataColumn("c" & c.ToString, GetType(System.String)))
            Next
            For r As Integer = 0 To bunkatsu.Length - 1
                dtRows(lb) = dtTbls(lb).NewRow
                ncnt += 1
                col = bunkatsu(r)
                col = col.Trim(Chr(10))
                bunkatsu2 = col.Split(Chr(9))
                For c As Integer = 0 To bunkatsu2.Length - 1
                    If c = 0 Then
                        ' A new group starts whenever the first field differs from the previous
                        ' line's. ccnt does not advance for the very first group, because row is
                        ' still empty then.
                        If Not bunkatsu2(0) = row Then
                            If Not row = "" Then ccnt += 1
                            ReDim Preserve TCMs(lb)(ccnt)
                            TCMs(lb)(ccnt) = 0
                            row = bunkatsu2(0)
                            LBXs(lb).Items.Add(row)
                            ncnt = 0
                        End If
                    End If
                    dtRows(lb).Item(c) = bunkatsu2(c)
                    ' TCMs keeps the highest column index with non-empty text anywhere in the
                    ' group.
                    If bunkatsu2(c) <> "" And c > TCMs(lb)(ccnt) Then TCMs(lb)(ccnt) = c
                Next
                ReDim Preserve TRWs(lb)(ccnt)
                ' ncnt was reset to 0 on the group's first line, so this stores the group's line
                ' count so far. Worked example: "A\tx", "A\ty", "B\tz" give TRWs 2 for group 0 and
                ' 1 for group 1, and TCMs 1 for both.
                TRWs(lb)(ccnt) = ncnt + 1
                dtTbls(lb).Rows.Add(dtRows(lb))
            Next

            ' The grid binds to a view over the dtSetS table named "a" to "d" for this label, with
            ' column 0 hidden.
            DTVs(lb) = New DataView(dtSetS.Tables(dtBase(lb)), "", "", DataViewRowState.CurrentRows)
            DGVs(lb).DataSource = DTVs(lb)
            DGVs(lb).Columns(0).Visible = False
        Next

    End Sub
    ''' <summary>
    ''' Binds the collection grid to an unsorted, unfiltered view of "コレクション" and subscribes to
    ''' column changes on Form1.dtTblCC. The form closing removes that subscription.
    ''' </summary>
    Private Sub DGVCC_init()
        Me.DataGridViewCC.AllowUserToAddRows = False
        Me.DataGridViewCC.AllowUserToResizeRows = False
        Me.DataGridViewCC.Columns.Clear()
        Me.DataGridViewCC.ShowCellToolTips = False
        Form1.dtViewCC = New DataView(Form1.dtSetCL.Tables("コレクション"), "", "", DataViewRowState.CurrentRows)

        Me.DataGridViewCC.DataSource = Form1.dtViewCC
        AddHandler Form1.dtTblCC.Columns.CollectionChanged, AddressOf DGVCC_rebind
    End Sub
    ''' <summary>
    ''' Mono's DataGridView keeps the columns that it had when it was bound, so a change of the
    ''' collection's columns binds the grid again.
    ''' </summary>
    Private Sub DGVCC_rebind(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs)
        ' Clearing the source first makes the next line a real change of DataSource, so the grid
        ' regenerates its columns.
        Me.DataGridViewCC.DataSource = Nothing
        Me.DataGridViewCC.DataSource = Form1.dtViewCC
    End Sub

    ''' <summary>
    ''' Steps each channel from 0 to 256 by n and clamps 256 to 255, building a "#RRGGBB" code and a
    ''' gray percentage for each combination. With n=128, the values 0, 128 and 255 give 27
    ''' combinations. For example, (128,255,0) gives "#80FF00" and CInt(383/768*100) = 50.
    ''' </summary>
    Private Sub DebugColorGenerator(ByVal n As Integer)
        Dim r As Integer = 0
        Dim g As Integer = 0
        Dim b As Integer = 0
        Dim rr As Integer = 0
        Dim gg As Integer = 0
        Dim bb As Integer = 0
        Dim colCode As String = ""
        Dim gray As Integer = 0
        Dim cr As Integer = 0
        Dim cg As Integer = 0
        Dim cb As Integer = 0
        For r = 0 To 256 Step n
            rr += 1
            For g = 0 To 256 Step n
                gg += 1
                For b = 0 To 256 Step n
                    bb += 1
                    cr = Math.Min(r, 255)
                    cg = Math.Min(g, 255)
                    cb = Math.Min(b, 255)
                    colCode = String.Format("#{0:X2}{1:X2}{2:X2}", cr, cg, cb)
                    gray = CInt((cr + cg + cb) / 768 * 100)
                Next
            Next
        Next

    End Sub

    ''' <summary>
    ''' Paints only the rows on screen, starting at the first displayed scrolling row and stopping
    ''' at the first row that is not displayed. Every cell in such a row gets that row's color.
    ''' </summary>
    Public Sub IroMihon(dgv As DataGridView)
        Dim dr As Integer
        Dim dg As Integer
        Dim db As Integer
        Dim drgb As Color = Color.Black
        Dim hensuu As Integer 'foreColor指定用
        Dim icode As String
        Dim fdsi As Integer = dgv.FirstDisplayedScrollingRowIndex
        For r As Integer = fdsi To dgv.RowCount - 1
            If Not dgv.Rows(r).Displayed Then Exit For
            ' Column 3 must hold a "#RRGGBB" string. Each pair of hex digits is parsed through the
            ' "&H" prefix, so "#80FF00" gives 128, 255 and 0.
            icode = CStr(dgv.Item(3, r).Value) 'この行のカラーコード取得
            dr = CInt("&H" & icode.Substring(1, 2))
            dg = CInt("&H" & icode.Substring(3, 2))
            db = CInt("&H" & icode.Substring(5, 2))
            drgb = Color.FromArgb(dr, dg, db)

            For c As Integer = 0 To dgv.ColumnCount - 1
                dgv.Item(c, r).Style.BackColor = drgb
                ' Setting the selection color the same as the back color keeps a selected row
                ' showing its sample color instead of the highlight.
                dgv.Item(c, r).Style.SelectionBackColor = drgb
            Next
            ' Column 4 sets the text color: 128 or less gives white text, and 129 or more gives
            ' black.
            hensuu = CInt(dgv.Item(4, r).Value)

            If hensuu <= 128 Then
                For c As Integer = 0 To dgv.ColumnCount - 1
                    dgv.Item(c, r).Style.ForeColor = Color.FromArgb(255, 255, 255)
                    dgv.Item(c, r).Style.SelectionForeColor = Color.FromArgb(255, 255, 255)
                Next
            Else
                For c As Integer = 0 To dgv.ColumnCount - 1
                    dgv.Item(c, r).Style.ForeColor = Color.FromArgb(0, 0, 0)
                    dgv.Item(c, r).Style.SelectionForeColor = Color.FromArgb(0, 0, 0)
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Wired only to DataGridView1 through DataGridView3. Each row's prepaint repaints the styles
    ''' of the whole visible range, not just that row.
    ''' </summary>
    Private Sub DataGridViewCs_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles DataGridView1.RowPrePaint, DataGridView2.RowPrePaint, DataGridView3.RowPrePaint
        Dim dgv = CType(sender, DataGridView)
        IroMihon(dgv)
    End Sub

End Class
