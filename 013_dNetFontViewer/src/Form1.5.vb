' Reacts to the font viewer's list boxes, check boxes, radio buttons and buttons by switching
' which font grid, example panel and Unicode grid is shown, then passing on to shared routines
' such as LabelDispChange and FontSelectChange. FileDialogProc loads chosen font files into the
' shared private collection pfc and into dtTbl2, which backs DataGridViewEx2 through dtView2. The
' row pre-paint handler builds tooltips and preview fonts for the installed-font grid, and
' Mongolian_Vertical captures part of the screen to show rotated text. The list-box and check-box
' handlers return early while Initialized is False or chgByPG is True. Radio-button handlers act
' only for the button that became checked, because the button that loses its check raises the same
' event.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows LabelEx41 as a rotated image: the label is painted, its on-screen area is copied from
    ''' a capture of the primary screen, turned 90 degrees and shown in PictureBox1 at the label's
    ''' position, and then the label is hidden.
    ''' </summary>
    Private Sub Mongolian_Vertical()
        PictureBox1.Visible = False
        LabelEx41.Visible = True
        ' Refresh must run before the capture so that the label's pixels are on screen when
        ' CopyFromScreen reads them.
        Me.Refresh()
        Dim bmpDest As Bitmap
        Dim destRect As Rectangle
        Dim gDest, gScreen As Graphics
        Dim bmpScreen As Bitmap
        Dim srcRect As Rectangle
        ' The source rectangle is in screen coordinates: the label's display rectangle is moved by
        ' the screen position of its client origin.
        srcRect = LabelEx41.DisplayRectangle
        srcRect.Offset(LabelEx41.PointToScreen(LabelEx41.ClientRectangle.Location))
        ' The width reaches from the label's X position to the right edge of the form's client
        ' area, less 20 pixels when the panel's vertical scroll bar is showing.
        srcRect.Width = Me.ClientSize.Width - LabelEx41.Location.X
        If PanelExample4.VerticalScroll.Visible Then
            srcRect.Width = srcRect.Width - 20
        End If
        ' Clamps the height to the room below the splitter. For example, client height 600,
        ' SplitterDistance 200, SplitterWidth 4 and label Y 10 give 600 - 200 - 2 - 10 = 388; the
        ' division gives a Double, which CInt rounds.
        If srcRect.Height > Me.ClientSize.Height - SplitContainerBase.SplitterDistance - SplitContainerBase.SplitterWidth / 2 - LabelEx41.Location.Y Then
            srcRect.Height = CInt(Me.ClientSize.Height - SplitContainerBase.SplitterDistance - SplitContainerBase.SplitterWidth / 2 - LabelEx41.Location.Y)
        End If
        If PanelExample4.HorizontalScroll.Visible Then
            srcRect.Height = srcRect.Height - 20
        End If
        destRect = New Rectangle(0, 0, srcRect.Width, srcRect.Height)
        ' Captures the whole primary screen into a bitmap of the screen's size; srcRect then
        ' selects the label's part of it.
        bmpScreen = New Bitmap(Screen.PrimaryScreen.Bounds.Width, Screen.PrimaryScreen.Bounds.Height)
        gScreen = Graphics.FromImage(bmpScreen)
        gScreen.CopyFromScreen(New Point(0, 0), New Point(0, 0), bmpScreen.Size)
        ' The picture box gets swapped dimensions because the image is rotated after drawing. A
        ' 300x100 source makes bmpDest 300x100, which becomes 100x300 after Rotate90, matching
        ' Width 100 and Height 300.
        PictureBox1.Height = srcRect.Width
        PictureBox1.Width = srcRect.Height
        bmpDest = New Bitmap(PictureBox1.Height, PictureBox1.Width)
        gDest = Graphics.FromImage(bmpDest)
        gDest.DrawImage(bmpScreen, destRect, srcRect, GraphicsUnit.Pixel)
        gScreen.Dispose()
        gDest.Dispose()
        ' Rotate90FlipNone turns the image clockwise. bmpDest is not disposed because PictureBox1
        ' keeps using it as its Image.
        bmpDest.RotateFlip(RotateFlipType.Rotate90FlipNone)
        PictureBox1.Image = bmpDest
        PictureBox1.Location = LabelEx41.Location
        PictureBox1.Visible = True
        LabelEx41.Visible = False
        bmpScreen.Dispose()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If Not Initialized Then Return
        If chgByPG Then Return
        If ListBox1.Items.Count > 0 Then
            ' Runs only when the list has items, and uses the same Fswitch-then-LabelDispChange
            ' pair as the two check-box handlers below.
            Fswitch = "T"c
            LabelDispChange()
        End If
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If Not Initialized Then Return
        If chgByPG Then Return
        ' The selected item's text is parsed as a Single and then turned into a Decimal.
        ' NumericUpDown1 throws if the value is outside its Minimum to Maximum range.
        NumericUpDown1.Value = CDec(CSng(ListBox2.SelectedItem.ToString()))
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Not Initialized Then Return
        If chgByPG Then Return
        Fswitch = "T"c
        LabelDispChange()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If Not Initialized Then Return
        If chgByPG Then Return
        Fswitch = "T"c
        LabelDispChange()
    End Sub

    ''' <summary>
    ''' Switches between installed fonts (DataGridViewEx1) and user-added private fonts
    ''' (DataGridViewEx2): it updates the name labels, the form icon and the visible panel, then
    ''' redraws the sample.
    ''' </summary>
    Private Sub rbFontS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbFontUnInst.CheckedChanged, rbFontInstalled.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Return
        ' For installed fonts, column 2 of the current row gives the English name and column 0 the
        ' name for TextBox1, and the form keeps the application icon.
        If rbFontInstalled.Checked And DataGridViewEx1.RowCount > 0 Then
            LabelEnglishName.Text = CStr(DataGridViewEx1(2, DataGridViewEx1.CurrentCell.RowIndex).Value)
            TextBox1.Text = CStr(DataGridViewEx1(0, DataGridViewEx1.CurrentCell.RowIndex).Value)
            Icon = My.Resources.dNetFontViewer
        End If
        If rbFontUnInst.Checked Then
            If DataGridViewEx2.RowCount > 0 Then
                LabelEnglishName.Text = CStr(DataGridViewEx2(2, DataGridViewEx2.CurrentCell.RowIndex).Value)
                TextBox1.Text = CStr(DataGridViewEx2(0, DataGridViewEx2.CurrentCell.RowIndex).Value)
                ' For a private font, the form icon becomes the font file's icon from the row's
                ' Icon column when CheckBoxICON is checked.
                If CheckBoxICON.Checked Then
                    Icon = CType(DataGridViewEx2("Icon", DataGridViewEx2.CurrentCell.RowIndex).Value, Icon)
                Else
                    Icon = My.Resources.dNetFontViewer
                End If
            Else
                ' With no private fonts loaded, the labels are cleared and the form goes back to
                ' the application icon.
                LabelEnglishName.Text = ""
                TextBox1.Text = ""
                Icon = My.Resources.dNetFontViewer
            End If
        End If
        If rbFontInstalled.Checked Then
            PanelFonts2.Visible = False
            PanelFonts1.Visible = True
            If DataGridViewEx1.Rows.Count > 0 Then
                FontSelectChange(DataGridViewEx1)
            End If
        Else
            PanelFonts1.Visible = False
            PanelFonts2.Visible = True
            ' Choosing private fonts while none are loaded opens the file dialog at once, so the
            ' user can fill the list right away.
            If dtTbl2.Rows.Count = 0 Then
                FileDialogProc()
            End If
            If DataGridViewEx2.Rows.Count > 0 Then
                ' Column layout is set before FontSelectChange reads the grid's current selection.
                DGV2_VisualSet()
                FontSelectChange(DataGridViewEx2)
            End If
        End If
        LabelDispChange()
    End Sub

    ''' <summary>
    ''' Moves the Unicode view to the code range of the current DataGridViewEx5 row. Block mode
    ''' shows DataGridViewExUnx, while the other two modes share DataGridViewExUni.
    ''' </summary>
    Private Sub rbUnicodeS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbUnicodeNORMAL.CheckedChanged, rbUnicodeBLOCK.CheckedChanged, rbUnicodeBW.CheckedChanged
        Dim dgv As DataGridView
        Dim rowIdx As Integer
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Return
        dgv = DataGridViewEx5
        ' Without a current row in the range grid there is no range to show, so nothing changes.
        If dgv.CurrentCell Is Nothing Then Return
        ' UDGV_StopAction is kept True while the grids are swapped and their current cells are
        ' set, and is reset only at the end.
        UDGV_StopAction = True
        rowIdx = dgv.CurrentCell.RowIndex
        ' Uni_cdA is the CODE column with the U+ prefix removed, so U+0400 becomes 0400. Uni_cdZ
        ' takes CODE2 unchanged.
        Uni_cdA = Replace(CStr(dgv("CODE", rowIdx).Value), "U+", "")
        Uni_cdZ = CStr(dgv("CODE2", rowIdx).Value)
        If rbUnicodeBLOCK.Checked Then
            ' Block mode rebuilds DataGridViewExUnx from Uni_cdA and Uni_cdZ on every switch and
            ' selects cell (1, 0), the first row of the rebuilt block.
            unicodeSetXX()
            If Not DataGridViewExUnx.Visible Then
                DataGridViewExUni.Dock = DockStyle.None
                DataGridViewExUni.Visible = False
                DataGridViewExUnx.Dock = DockStyle.Fill
                DataGridViewExUnx.Visible = True
            End If
            DataGridViewExUnx.CurrentCell = DataGridViewExUnx(1, 0)
        Else
            If DataGridViewExUni.RowCount = 0 Then
                ' DataGridViewExUni is filled only once, when it is empty. After that, only its
                ' scroll position and current cell follow the chosen range.
                unicodeSetEX()
            End If
            If Not DataGridViewExUni.Visible Then
                DataGridViewExUnx.Dock = DockStyle.None
                DataGridViewExUnx.Visible = False
                DataGridViewExUni.Dock = DockStyle.Fill
                DataGridViewExUni.Visible = True
            End If
            ' UniRowNumber maps the start code to a row. The grid scrolls only when that row's
            ' cell is not already on screen, to avoid needless jumps.
            Dim uniRow As Integer = UniRowNumber(Uni_cdA)
            If Not DataGridViewExUni(1, uniRow).Displayed Then
                DataGridViewExUni.FirstDisplayedScrollingRowIndex = uniRow
            End If
            DataGridViewExUni.CurrentCell = DataGridViewExUni(1, uniRow)
        End If
        UDGV_StopAction = False
        Me.Refresh()
    End Sub

    Private Sub rbGDIs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbGDInorm.CheckedChanged, rbGDIplus.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Return
        ' Both GDI radio buttons pass on to the check-box handler with the same sender and
        ' arguments, so one routine handles the rendering choice.
        cbGDIs_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Changes the example page. All example panels are hidden first; then the checked button's
    ''' panels are shown, and their split-container halves are collapsed or expanded, before the
    ''' sample is redrawn.
    ''' </summary>
    Private Sub rbExampleS_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbExample1.CheckedChanged, rbExample5.CheckedChanged, rbExample3.CheckedChanged, rbExample2.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Return
        ' LDC_passing stays True while the layout changes and is set back to False just before the
        ' final LabelDispChange call.
        LDC_passing = True
        PanelEXP5.Visible = False
        PanelEXP2.Visible = False
        PanelEXP1.Visible = False
        PanelExample4.Visible = False
        PanelExample3.Visible = False
        PanelExample2.Visible = False
        PanelExample1.Visible = False
        Me.Refresh()
        ' Select Case True runs the first Case whose radio button is checked; only one of them can
        ' be checked in the group.
        Select Case True
            Case rbExample1.Checked
                PanelEXP1.Visible = True
                SplitContainerEXP0.Panel1Collapsed = False
                SplitContainerEXP0.Panel2Collapsed = True
                Me.Refresh()
                PanelExample1.Visible = True
                SplitContainerExample.Panel1Collapsed = False
                SplitContainerExample.Panel2Collapsed = True
                Me.Refresh()
                ' Example 1 moves LabelEx11 back to (3, 3) each time the page is shown.
                LabelEx11.Location = New Point(3, 3)
                Me.Refresh()
            Case rbExample2.Checked
                PanelEXP2.Visible = True
                SplitContainerEXP0.Panel1Collapsed = False
                SplitContainerEXP0.Panel2Collapsed = True
                Me.Refresh()
                PanelExample2.Visible = True
                SplitContainerExample.Panel1Collapsed = False
                SplitContainerExample.Panel2Collapsed = True
                Me.Refresh()
            Case rbExample3.Checked
                ' Example 3 shows the second half of SplitContainerEXP0, where the other pages use
                ' the first, and leaves the panel choice to rbEXP3_common.
                SplitContainerEXP0.Panel2Collapsed = False
                SplitContainerEXP0.Panel1Collapsed = True
                Me.Refresh()
                SplitContainerExample.Panel1Collapsed = False
                SplitContainerExample.Panel2Collapsed = True
                Me.Refresh()
                rbEXP3_common()
            Case rbExample5.Checked
                DataGridViewEx5.Visible = True
                ' Example 5 shows the Unicode grid that matches the current mode:
                ' DataGridViewExUnx in block mode, DataGridViewExUni otherwise.
                If Not rbUnicodeBLOCK.Checked Then
                    DataGridViewExUnx.Dock = DockStyle.None
                    DataGridViewExUnx.Visible = False
                    DataGridViewExUni.Dock = DockStyle.Fill
                    DataGridViewExUni.Visible = True
                Else
                    DataGridViewExUni.Dock = DockStyle.None
                    DataGridViewExUni.Visible = False
                    DataGridViewExUnx.Dock = DockStyle.Fill
                    DataGridViewExUnx.Visible = True
                End If
                PanelEXP5.Visible = True
                SplitContainerEXP0.Panel1Collapsed = False
                SplitContainerEXP0.Panel2Collapsed = True
                Me.Refresh()
                ' vsDGV5 is cleared right before DGV5_VisualSet runs.
                vsDGV5 = False
                DGV5_VisualSet()
                SplitContainerExample.Panel2Collapsed = False
                SplitContainerExample.Panel1Collapsed = True
                Me.Refresh()
                If Not rbUnicodeBLOCK.Checked Then
                    ' With no current cell the zoom is skipped, but Exit Select still lets the
                    ' code after End Select run.
                    If DataGridViewExUni.CurrentCell Is Nothing Then Exit Select
                    UDGV_Zoom(DataGridViewExUni, DataGridViewExUni.CurrentCell.ColumnIndex, DataGridViewExUni.CurrentCell.RowIndex)
                Else
                    If DataGridViewExUnx.CurrentCell Is Nothing Then Exit Select
                    UDGV_Zoom(DataGridViewExUnx, DataGridViewExUnx.CurrentCell.ColumnIndex, DataGridViewExUnx.CurrentCell.RowIndex)
                End If
        End Select
        ' Example 2 disables the size controls and greys the ListBox2 background. Every other page
        ' enables them again with the normal window color.
        If rbExample2.Checked Then
            NumericUpDown1.Enabled = False
            ListBox2.BackColor = Color.FromKnownColor(KnownColor.Control)
            ListBox2.Enabled = False
        Else
            NumericUpDown1.Enabled = True
            ListBox2.BackColor = Color.FromKnownColor(KnownColor.Window)
            ListBox2.Enabled = True
        End If
        Me.Refresh()
        LDC_passing = False
        LabelDispChange()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Puts the chosen sample text into all ten Example 2 labels: the text in TextBoxEXP2 for
    ''' rbEXP24, otherwise the radio button's own caption.
    ''' </summary>
    Private Sub rbEXPs_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbEXP24.CheckedChanged, rbEXP23.CheckedChanged, rbEXP22.CheckedChanged, rbEXP21.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Return
        Dim sampleText As String = ""
        If rbEXP24.Checked Then
            sampleText = TextBoxEXP2.Text
        Else
            sampleText = rb.Text
        End If
        LabelEx21.Text = sampleText
        LabelEx22.Text = sampleText
        LabelEx23.Text = sampleText
        LabelEx24.Text = sampleText
        LabelEx25.Text = sampleText
        LabelEx26.Text = sampleText
        LabelEx27.Text = sampleText
        LabelEx28.Text = sampleText
        LabelEx29.Text = sampleText
        LabelEx2A.Text = sampleText
        Me.Refresh()
    End Sub

    Private Sub rbEXP3s_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbEXP33.CheckedChanged, rbEXP34.CheckedChanged
        Dim rb As RadioButton = CType(sender, RadioButton)
        If Not rb.Checked Then Return
        rbEXP3_common()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Switches Example 3 between its two sub-pages and then calls Example3_Change_Proc or
    ''' Example4_Change_Proc. It returns early before initialization, because rbExampleS can call it
    ''' during setup.
    ''' </summary>
    Private Sub rbEXP3_common()
        If Not Initialized Then Return
        Dim row3, row4 As Integer
        If rbEXP33.Checked Then
            ' Vertical Mongolian and LinkLabel1 are available only on the rbEXP34 sub-page, so
            ' they are disabled here.
            CheckBoxMongolV.Enabled = False
            LinkLabel1.Enabled = False
            PanelEX4.Visible = False
            PanelEX3.Visible = True
            Me.Refresh()
            PanelExample4.Visible = False
            PanelExample3.Visible = True
            Me.Refresh()
            ' Only the first time, the sub-page's grid scrolls to and selects the first row whose
            ' language-name column equals the Japanese entry; with no match the selection is left
            ' as it is.
            If Not firstDGV3 Then
                firstDGV3 = True
                For row3 = 0 To DataGridViewEx3.Rows.Count - 1
                    ' Under Option Strict Off this comparison of an Object cell value with a
                    ' String is late-bound.
                    If DataGridViewEx3("言語名", row3).Value = "日本語" Then
                        DataGridViewEx3.FirstDisplayedScrollingRowIndex = row3
                        DataGridViewEx3.CurrentCell = DataGridViewEx3("言語名", row3)
                        Exit For
                    End If
                Next
            End If
            Example3_Change_Proc()
        Else
            CheckBoxMongolV.Enabled = True
            LinkLabel1.Enabled = True
            PanelEX3.Visible = False
            PanelEX4.Visible = True
            Me.Refresh()
            PanelExample3.Visible = False
            PanelExample4.Visible = True
            Me.Refresh()
            If Not firstDGV4 Then
                firstDGV4 = True
                For row4 = 0 To DataGridViewEx4.Rows.Count - 1
                    If DataGridViewEx4("言語名", row4).Value = "日本語" Then
                        DataGridViewEx4.FirstDisplayedScrollingRowIndex = row4
                        DataGridViewEx4.CurrentCell = DataGridViewEx4("言語名", row4)
                        Exit For
                    End If
                Next
            End If
            Example4_Change_Proc()
        End If
        ' Both vsDGV3 and vsDGV4 are cleared after either sub-page is shown.
        vsDGV3 = False
        vsDGV4 = False
    End Sub

    ''' <summary>
    ''' Adds private fonts. If the grid was empty before and now has rows, it checks rbFontUnInst,
    ''' which raises rbFontS_CheckedChanged to show the new list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim wasEmpty As Boolean = False
        If DataGridViewEx2.RowCount = 0 Then
            wasEmpty = True
        End If
        FileDialogProc()
        Me.Refresh()
        DGV2_VisualSet()
        If wasEmpty And DataGridViewEx2.RowCount > 0 Then
            rbFontUnInst.Checked = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Opens the system Fonts folder through the shell.
        Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.Fonts))
    End Sub

    ''' <summary>
    ''' Lets the user pick font files and records each new family in dtTbl2, then rebinds
    ''' DataGridViewEx2 to a view sorted by font name. Cancelling the dialog still rebinds the view
    ''' when rows exist.
    ''' </summary>
    Private Sub FileDialogProc()
        Dim fileIcon As Icon
        Dim ofd As New OpenFileDialog()
        ' Starts in the Documents folder the first time; after that it starts from AddFontPath,
        ' which holds the last chosen file name.
        If dtTbl2.Rows.Count = 0 Then
            ofd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Else
            ofd.InitialDirectory = AddFontPath
        End If
        ofd.Filter = "フォントファイル(*.ttf;*.otf;*.ttc)|*.ttf;*.otf;*.ttc"
        ofd.Title = "試用一覧へ追加するフォントファイルをお選びください。複数選択可。"
        ofd.Multiselect = True
        ofd.RestoreDirectory = True
        fileIcon = My.Resources.dNetFontViewer
        Dim fontError As Boolean
        Dim fileIdx As Integer
        Dim found As Boolean
        Dim tmpPfc As System.Drawing.Text.PrivateFontCollection
        Dim ff As FontFamily
        Dim rowIdx, gridIdx As Integer
        If ofd.ShowDialog() = DialogResult.OK Then
            AddFontPath = ofd.FileName
            For fileIdx = 0 To ofd.FileNames.Length - 1
                fontError = False
                Try
                    ' Each file is first added to the shared collection pfc. If that throws, a
                    ' message is shown and the file is skipped entirely.
                    pfc.AddFontFile(ofd.FileNames(fileIdx))
                    MonoFontMapOfPfc(ofd.FileNames(fileIdx))
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                    MessageBox.Show("利用できないフォントが指定されました。" & vbCrLf & vbCrLf & IO.Path.GetFileName(ofd.FileNames(fileIdx)) & vbCrLf & vbCrLf & "ヒント：" & vbCrLf & "OpenType のうち PostScript Outline フォント は利用できません。", "プライベートフォントに登録できません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    fontError = True
                End Try
                If Not fontError Then
                    ' A temporary collection holding only this file is needed because pfc.Families
                    ' would list every font loaded so far, not just this file's families.
                    tmpPfc = New System.Drawing.Text.PrivateFontCollection()
                    Try
                        tmpPfc.AddFontFile(ofd.FileNames(fileIdx))
                    Catch ex As Exception
                    End Try
                    fileIcon = Icon.ExtractAssociatedIcon(ofd.FileNames(fileIdx))
                    found = False
                    ' Looks for each family of the file by name in column 0 of dtTbl2. A name
                    ' already present is reported and not added again, so each family appears only
                    ' once.
                    For Each ff In tmpPfc.Families
                        found = False
                        For rowIdx = 0 To dtTbl2.Rows.Count - 1
                            dtRow2 = dtTbl2.Rows(rowIdx)
                            If dtRow2(0) = ff.Name Then
                                found = True
                                Exit For
                            End If
                        Next
                        If Not found Then
                            ' Row layout: 0 and 1 hold the family name, 2 the English name, 3 to 7
                            ' an asterisk for Regular, Italic, Bold, Strikeout and Underline
                            ' support, 8 a mark when the same name appears in the installed grid,
                            ' 9 the file path and 10 the file's icon.
                            dtRow2 = dtTbl2.NewRow()
                            dtRow2(0) = ff.Name
                            dtRow2(1) = ff.Name
                            dtRow2(2) = GetEnglishFontName(ff.Name)
                            If ff.IsStyleAvailable(FontStyle.Regular) Then
                                dtRow2(3) = "*"
                            Else
                                dtRow2(3) = ""
                            End If
                            If ff.IsStyleAvailable(FontStyle.Italic) Then
                                dtRow2(4) = "*"
                            Else
                                dtRow2(4) = ""
                            End If
                            If ff.IsStyleAvailable(FontStyle.Bold) Then
                                dtRow2(5) = "*"
                            Else
                                dtRow2(5) = ""
                            End If
                            If ff.IsStyleAvailable(FontStyle.Strikeout) Then
                                dtRow2(6) = "*"
                            Else
                                dtRow2(6) = ""
                            End If
                            If ff.IsStyleAvailable(FontStyle.Underline) Then
                                dtRow2(7) = "*"
                            Else
                                dtRow2(7) = ""
                            End If
                            dtRow2(8) = ""
                            For gridIdx = 0 To DataGridViewEx1.Rows.Count - 1
                                If DataGridViewEx1(0, gridIdx).Value = ff.Name Then
                                    dtRow2(8) = "有"
                                End If
                            Next
                            dtRow2(9) = ofd.FileNames(fileIdx)
                            dtRow2(10) = fileIcon
                            dtTbl2.Rows.Add(dtRow2)
                            ' AddFontName ends up as the last family added in this call.
                            AddFontName = ff.Name
                        Else
                            MessageBox.Show("すでに登録されているものと同種のフォントが指定されました。" & vbCrLf & "試用では同種フォントは１ファイルずつの登録です。" & vbCrLf & vbCrLf & ff.Name & vbCrLf & vbCrLf & "ヒント：" & vbCrLf & "同種フォントで複数バージョン間などの比較をしたい場合は" & vbCrLf & "システム側にある当該フォントを削除した上で" & vbCrLf & "当アプリを別個に起動し、それぞれに登録すれば比較できます。", "プライベートフォントに登録できません。", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        End If
                    Next
                    tmpPfc.Dispose()
                End If
            Next
        End If
        If dtTbl2.Rows.Count > 0 Then
            Try
                ' The view is rebuilt over the table that dtTbl2 belongs to, sorted by the
                ' font-name column, and rebound so the new rows appear in order.
                dtView2 = New DataView(dtSet2.Tables("プライベート"), "", "フォント名", DataViewRowState.CurrentRows)
                DataGridViewEx2.DataSource = dtView2
            Catch ex As Exception
                MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Threading.Thread.CurrentThread.Abort()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds the tooltip and preview font for an installed-font row each time the row is about to
    ''' paint.
    ''' </summary>
    Private Sub DataGridViewEx1_RowPrePaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPrePaintEventArgs) Handles DataGridViewEx1.RowPrePaint
        Dim tip As String
        Dim dgv As DataGridView = DataGridViewEx1
        Dim fnt As Font
        Dim filePath As String
        Dim fStyle As FontStyle
        Dim rowIdx As Integer = e.RowIndex
        tip = CStr(dgv(0, rowIdx).Value + vbCrLf)
        Dim regdName As String = CStr(dgv("RegdName", rowIdx).Value)
        filePath = CStr(dgv("FilePath", rowIdx).Value)
        ' Until firstSysFntGet is set, the tooltip only explains how to load file details. After
        ' that, it lists the font's files if a path is known.
        If Not firstSysFntGet Then
            tip &= "（フォントファイルの詳細情報は、ここを右クリックから選んで取得できます。）"
        ElseIf filePath <> "" Then
            Dim batchWord As String = ""
            Dim paths(), names() As String
            Dim idx As Integer
            ' Tab-separated paths mean the font uses several files, and RegdName holds the
            ' matching tab-separated names. For example, a.ttf<tab>b.ttf with A<tab>B gives a
            ' count of 2 and the lines a.ttf : A and b.ttf : B.
            If filePath.Contains(vbTab) Then
                batchWord = "一括"
                ' The names list must have at least as many entries as the paths list, because
                ' both are read with the same index.
                names = regdName.Split(CChar(vbTab))
                paths = filePath.Split(CChar(vbTab))
                tip = tip & "このフォントは次の " & paths.Length.ToString() & " 個のフォントファイルで構成されています。"
                For idx = 0 To paths.Length - 1
                    tip = tip & vbCrLf & IO.Path.GetFileName(paths(idx)) & "　:　" & names(idx)
                Next
            Else
                tip = tip & "このフォントを構成するフォントファイルは次のとおりです。" & vbCrLf & IO.Path.GetFileName(filePath) & "　:　" & regdName
            End If
            tip = tip & vbCrLf & "（フォントファイルのプロパティ等は、ここを右クリックから選んで" & batchWord & "表示できます。）"
        Else
            tip &= "（このフォントについては情報が不足しており、プロパティ等の表示ができません。）"
        End If
        ' The same tooltip goes on the name, preview and icon cells so that hovering over any of
        ' them shows it.
        dgv(0, rowIdx).ToolTipText = tip
        dgv(1, rowIdx).ToolTipText = tip
        dgv("Icon", rowIdx).ToolTipText = tip
        ' The preview style prefers Regular, then Italic, then Bold, based on the asterisk columns
        ' 3 to 5. A family with none of them still gets Regular.
        fStyle = FontStyle.Regular
        If dgv(3, rowIdx).Value = "*" Then
            fStyle = FontStyle.Regular
        ElseIf dgv(4, rowIdx).Value = "*" Then
            fStyle = FontStyle.Italic
        ElseIf dgv(5, rowIdx).Value = "*" Then
            fStyle = FontStyle.Bold
        End If
        ' Column 1 shows a 9-point preview in the row's own family, taken from column 0. A new
        ' Font is created on every pre-paint.
        fnt = New Font(dgv(0, rowIdx).Value.ToString(), 9.0F, fStyle)
        dgv(1, rowIdx).Style.Font = fnt
    End Sub

    ''' <summary>
    ''' Sets the layout of the installed-font grid: columns 2 to 9 are hidden and the rest fill the
    ''' width. It does nothing on an empty grid.
    ''' </summary>
    Private Sub DGV1_VisualSet()
        Dim dgv As DataGridView = DataGridViewEx1
        If dgv.Rows.Count > 0 Then
            dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            dgv.RowHeadersVisible = False
            dgv.Columns(2).Visible = False
            dgv.Columns(3).Visible = False
            dgv.Columns(4).Visible = False
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Visible = False
            dgv.Columns(8).Visible = False
            dgv.Columns(9).Visible = False
            ' Fill weights apply only while the grid is visible. Name and preview share the width
            ' 200 to 100, and the Icon column gets weight 35 when CheckBoxICON is checked.
            If dgv.Visible Then
                dgv.Columns(0).FillWeight = 200.0F
                dgv.Columns(1).FillWeight = 100.0F
                If CheckBoxICON.Checked Then
                    dgv.Columns("Icon").Visible = True
                    dgv.Columns("Icon").FillWeight = 35.0F
                Else
                    dgv.Columns("Icon").Visible = False
                End If
            End If
        End If
    End Sub

End Class
