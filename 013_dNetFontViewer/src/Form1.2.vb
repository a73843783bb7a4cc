' Prepares the main font viewer window on load. It closes itself if an application-version check
' succeeds, records whether the OS is NT 6.1 or later, gives the controls the shared sysFont, and
' picks which overlapping panels show. It then builds five DataSet-backed grids in turn: installed
' font families, an empty private-font table, and three reference tables parsed from tab-separated
' embedded resources (a Wiki language list, UDHR texts and Unicode blocks). Each table is wrapped
' in a DataView bound to its DataGridViewEx, after which columns are hidden, "Go" button columns
' are appended and a default row is selected. Saved settings are read only at the very end, once
' every grid and default exists.
Imports System.Drawing.Text
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When AppVersions returns True the form cancels itself: Cancelled is set, the Shown
        ' handler is detached so Form1_Shown never runs on a closing form, and the form is closed
        ' and disposed before any of the setup below happens.
        If brabetroNet.AppVersions() = True Then
            Cancelled = True
            RemoveHandler Me.Shown, AddressOf Form1_Shown
            Me.Close()
            Me.Dispose()
            Return
        End If
            ' Initialized is set True only near the end of this method, so a Load that follows a
            ' completed setup returns here without rebuilding the tables or appending the registry
            ' entries to regV/regF a second time.
            If Initialized = True Then
                Exit Sub
            End If

            Dim os As OperatingSystem
            os = System.Environment.OSVersion
            ' Outcome: an NT major version of 10 or more sets sw_SevenOrLater True; majors 6 to 9
            ' depend only on the minor version, where minor 0 gives False and 1 or more gives True
            ' (e.g. 6.1 or 6.3 gives True, 6.0 gives False); majors below 6 give False. On a
            ' non-NT platform the flag keeps whatever value it already had.
            If os.Platform = PlatformID.Win32NT Then  '２ OSでないNT。
                If os.Version.Major >= 6 Then   '６ Vista/Win7/8/8.1/10
                    If os.Version.Major >= 10 Then   '10
                        sw_SevenOrLater = True
                    Else
                        If os.Version.Minor >= 1 Then
                            If os.Version.Minor >= 2 Then
                                sw_SevenOrLater = True
                            Else
                                sw_SevenOrLater = True
                            End If
                        Else
                            sw_SevenOrLater = False
                        End If
                    End If
                Else   '５ 以下
                    sw_SevenOrLater = False
                End If
            End If
            ' style_SevenOrLater is called only after the flag has been decided, so it sees the
            ' value just computed.
            style_SevenOrLater()


            ' Double buffering, with all painting in WM_PAINT and a full redraw on resize, keeps
            ' the user-painted form from flickering or leaving stale areas when it is resized.
            Me.SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.DoubleBuffer Or
                        ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)

        ' AAout supplies the page name for two of the links; spaces are stripped before it is
        ' placed in the address.
        Dim AAout As String = "dNetFontViewer"

        ' Links.Add(start, length, data) makes only the first characters of each label's text
        ' clickable, e.g. characters 0 to 9 on LinkLabel1x, so each label's text must be at least
        ' that long.
        LinkLabel1x.Links.Add(0, 10, "https://www.maker-site.example/")
        LinkLabel2x.Links.Add(0, 2, "https://www.maker-site.example/Overview/" & AAout.Replace(" ", "") & ".html")
        LinkLabel3x.Links.Add(0, 2, "https://www.maker-site.example/Details/" & AAout.Replace(" ", "") & "_Detail.html")
        LinkLabel4x.Links.Add(0, 3, "https://www.maker-site.example/About/co-operation.html")


        ' Both panels fill the same area, so Visible alone decides which one is seen; PanelFonts1
        ' is the one shown first.
        PanelFonts1.Visible = True
        PanelFonts2.Visible = False
        PanelFonts1.Dock = DockStyle.Fill
        PanelFonts2.Dock = DockStyle.Fill
        ' The same overlap is used here: PanelEXP5 is the starting page, and EXP2 and EXP1 stay
        ' hidden beneath it.
        PanelEXP5.Visible = True
        PanelEXP2.Visible = False
        PanelEXP1.Visible = False
        PanelEXP5.Dock = DockStyle.Fill
        PanelEXP2.Dock = DockStyle.Fill
        PanelEXP1.Dock = DockStyle.Fill

        'Excel的Pain
        SplitContainerEXP0.Panel1Collapsed = False
        ' Only Panel1 of this splitter is shown at start.
        SplitContainerEXP0.Panel2Collapsed = True

        ' All four example panels start hidden and share one filled area.
        PanelExample4.Visible = False
        PanelExample3.Visible = False
        PanelExample2.Visible = False
        PanelExample1.Visible = False
        PanelExample4.Dock = DockStyle.Fill
        PanelExample3.Dock = DockStyle.Fill
        PanelExample2.Dock = DockStyle.Fill
        PanelExample1.Dock = DockStyle.Fill

        ' This splitter is set the opposite way: Panel1 collapses and Panel2 stays.
        SplitContainerExample.Panel2Collapsed = False
        SplitContainerExample.Panel1Collapsed = True

        ' sysFont must already be assigned before Load runs; every label, radio button and check
        ' box listed in these loops takes it.
        For Each ctrl1 As Label In {Label3, LabelEnglishName, Label5, Label6, Label8,
            Label11, Label13, Label15, LabelZoomComment, LabelPoint1,
            LabelPoint2, LabelPoint3, LabelPoint4, LabelPoint5, LabelPoint6,
            LabelPoint7, LabelPoint8, LabelPoint9, LabelPointA}
            ctrl1.Font = sysFont
        Next

        For Each ctrl2 As RadioButton In {rbFontInstalled, rbFontUnInst, rbExample1, rbExample2,
            rbExample3, rbExample5, rbEXP21, rbEXP22, rbEXP23, rbEXP24,
            rbEXP33, rbEXP34, rbUnicodeBLOCK, rbUnicodeBW, rbUnicodeNORMAL, rbGDInorm, rbGDIplus}
            ctrl2.Font = sysFont
        Next

        For Each ctrl3 As CheckBox In {CheckBoxICON, CheckBoxMongolV, CheckBoxGaiji, cbZoomNegaPosi,
                                       cbGDIplusColorLIME, cbGDIplusGuideLine, cbGDIplusOverGDI, cbGDIplusWithGDI}
            ctrl3.Font = sysFont
        Next
        LabelEx3x.Font = sysFont
        LabelEx4x.Font = sysFont
        TextBox1.Font = sysFont
        TextBox2.Font = sysFont
        Button1.Font = sysFont
        Button2.Font = sysFont
        Button3.Font = sysFont
        Button4.Font = sysFont
        Button5.Font = sysFont
        Button6.Font = sysFont
        CheckBox3.Font = sysFont
        CheckBox4.Font = sysFont
        CheckBox5.Font = sysFont
        CheckBox6.Font = sysFont
        LinkLabel1.Font = sysFont
        LinkLabel2.Font = sysFont
        ListBox1.Font = sysFont
        ListBox2.Font = sysFont
        NumericUpDown1.Font = sysFont
        NumericUpDown2.Font = sysFont

        ' Two derived fonts keep sysFont's name and point size but add strikeout or underline; f2
        ' is shared by CheckBox2 and by all the labels in the next loop.
        Dim f1 As New Font(sysFont.Name, sysFont.SizeInPoints, FontStyle.Strikeout)
        CheckBox1.Font = f1
        Dim f2 As New Font(sysFont.Name, sysFont.SizeInPoints, FontStyle.Underline)
        CheckBox2.Font = f2

        For Each ctrl4 As Label In {Label1, Label2, Label4, Label7, Label9, Label10, Label12, Label14}
            ctrl4.Font = f2
        Next
        ' f1 and f2 stay in use by the controls above, so they are not disposed here.

        RBPGs = {rbExample1, rbExample2, rbExample3, rbExample5}
        ' Related radio buttons are kept together in form-level arrays so that a group can be
        ' walked as one unit.
        RBex2 = {rbEXP21, rbEXP22, rbEXP23, rbEXP24}
        RBex3 = {rbEXP33, rbEXP34}
        RBex4 = {rbUnicodeNORMAL, rbUnicodeBW, rbUnicodeBLOCK}
        RBex5 = {rbGDInorm, rbGDIplus}

        'レジストリから、インストールされているフォント一覧取得
        Dim regkey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts", False)

        ' The key is opened read-only (False); each value name and its data are read in pairs
        ' below.
        Dim aryFonts() As String = regkey.GetValueNames()
        Dim rfntv As String
        Dim rfntf As String
        For f = 0 To aryFonts.Length - 1
            rfntv = aryFonts(f)
            rfntf = CType(regkey.GetValue(rfntv), String)
            ' The " (TrueType)" suffix is removed from the value name, so "X (TrueType)" is stored
            ' as "X".
            If rfntv.Contains(" (TrueType)") = True Then
                rfntv = rfntv.Replace(" (TrueType)", "")
            End If
            ' regV and regF grow by one slot per registry value and stay parallel, with the same
            ' index holding the cleaned name and its data. Both must be non-Nothing arrays
            ' beforehand: starting from an empty array, ReDim to upper bound 0 gives length 1 and
            ' the entry lands at index 0.
            ReDim Preserve regV(regV.Length)
            ReDim Preserve regF(regF.Length)
            regV(regV.Length - 1) = rfntv
            regF(regF.Length - 1) = rfntf
        Next

        DataGridViewEx1.DefaultCellStyle.Font = sysFont
        ' The grid's columns are cleared before binding so it regenerates them from the new table;
        ' the previous DataSet reference is simply dropped.
        DataGridViewEx1.Columns.Clear() : If dtSet1 Is Nothing = False Then dtSet1 = Nothing
        dtSet1 = New DataSet
        dtTbl1 = dtSet1.Tables.Add("システム")
        dtTbl1.Rows.Clear()
        dtTbl1.Columns.Clear()
        ' Column order matters here, because the grid code below hides columns by index 2 to 9,
        ' leaving the two name columns and the icon visible.
        dtTbl1.Columns.Add(New System.Data.DataColumn("フォント名", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("フォント適用", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("英名", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("標準_Regular", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("斜体_Italic", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("太字_Bold", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("打ち消し線_Strikeout", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("下線_Underline", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("RegdName", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("FilePath", GetType(String)))
        dtTbl1.Columns.Add(New System.Data.DataColumn("Icon", GetType(Icon)))

        Dim iFnts As New InstalledFontCollection
        ' One row is added per family: both name columns hold the family name, column 2 the result
        ' of GetEnglishFontName, columns 3 to 7 an asterisk for each available style or an empty
        ' string, columns 8 and 9 empty text, and column 10 the same application icon.
        For Each fonta As System.Drawing.FontFamily In iFnts.Families
            dtRow1 = dtTbl1.NewRow
            dtRow1(0) = fonta.Name
            dtRow1(1) = fonta.Name
            dtRow1(2) = GetEnglishFontName(fonta.Name) '固有名のカタカナ英語をアルファベットに戻す。
            If fonta.IsStyleAvailable(FontStyle.Regular) = True Then
                dtRow1(3) = "*"
            Else
                dtRow1(3) = ""
            End If
            If fonta.IsStyleAvailable(FontStyle.Italic) = True Then
                dtRow1(4) = "*"
            Else
                dtRow1(4) = ""
            End If
            If fonta.IsStyleAvailable(FontStyle.Bold) = True Then
                dtRow1(5) = "*"
            Else
                dtRow1(5) = ""
            End If
            If fonta.IsStyleAvailable(FontStyle.Strikeout) = True Then
                dtRow1(6) = "*"
            Else
                dtRow1(6) = ""
            End If
            If fonta.IsStyleAvailable(FontStyle.Underline) = True Then
                dtRow1(7) = "*"
            Else
                dtRow1(7) = ""
            End If
            dtRow1(8) = ""
            dtRow1(9) = ""
            dtRow1(10) = My.Resources.dNetFontViewer
            dtTbl1.Rows.Add(dtRow1)
        Next
        Try
            ' The view sorts by the first column, so grid row indexes follow name order rather
            ' than the collection's order. On an exception the message is shown and the current
            ' thread is aborted.
            dtView1 = New DataView(dtSet1.Tables("システム"), "",
                            "フォント名", DataViewRowState.CurrentRows)
            DataGridViewEx1.DataSource = dtView1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            System.Threading.Thread.CurrentThread.Abort()
        End Try
        With DataGridViewEx1
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .RowHeadersVisible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).Visible = False
            ' Each row whose first cell equals sysFont.Name is scrolled into view, made current
            ' and passed to FontSelectChange. The loop has no Exit, so every matching row triggers
            ' the call; if no row matches, nothing is selected here.
            For i = 0 To .Rows.Count - 1
                If .Item(0, i).Value.ToString = sysFont.Name Then
                    .FirstDisplayedScrollingRowIndex = i
                    .CurrentCell = .Item(0, i)
                    FontSelectChange(DataGridViewEx1)
                End If
            Next i
        End With

        ' The private table mirrors the installed-font table except for column 8, and no rows are
        ' added in this method, so this grid starts empty.
        DataGridViewEx2.DefaultCellStyle.Font = sysFont
        DataGridViewEx2.Columns.Clear() : If dtSet2 Is Nothing = False Then dtSet2 = Nothing
        dtSet2 = New DataSet
        dtTbl2 = dtSet2.Tables.Add("プライベート")
        dtTbl2.Rows.Clear()
        dtTbl2.Columns.Clear()
        dtTbl2.Columns.Add(New System.Data.DataColumn("フォント名", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("フォント適用", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("英名", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("標準_Regular", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("斜体_Italic", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("太字_Bold", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("打ち消し線_Strikeout", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("下線_Underline", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("システム有無", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("FilePath", GetType(String)))
        dtTbl2.Columns.Add(New System.Data.DataColumn("Icon", GetType(Icon)))
        Try
            dtView2 = New DataView(dtSet2.Tables("プライベート"), "",
                            "フォント名", DataViewRowState.CurrentRows)
            DataGridViewEx2.DataSource = dtView2
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            System.Threading.Thread.CurrentThread.Abort()
        End Try
        With DataGridViewEx2
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .RowHeadersVisible = False
            .Columns(2).Visible = False
            .Columns(3).Visible = False
            .Columns(4).Visible = False
            .Columns(5).Visible = False
            .Columns(6).Visible = False
            .Columns(7).Visible = False
            .Columns(8).Visible = False
            .Columns(9).Visible = False
        End With
        ' Each vsDGV flag is set to False right after its grid has been built.
        vsDGV2 = False

        DataGridViewEx3.DefaultCellStyle.Font = sysFont
        DataGridViewEx3.Columns.Clear() : If dtSet3 Is Nothing = False Then dtSet3 = Nothing
        dtSet3 = New DataSet : dtTbl3 = dtSet3.Tables.Add("Wiki言語")
        dtTbl3.Rows.Clear() : dtTbl3.Columns.Clear()
        dtTbl3.Columns.Add(New System.Data.DataColumn("LangJP", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("WikiJPdc1", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("WikiJPdc2", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("LangEN", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("LangSelf", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("mark", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("welcome", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("articles", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("LangWikiURL", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("LangType", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("Region", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("言語名", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("英名", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("現地語表記", GetType(String)))
        dtTbl3.Columns.Add(New System.Data.DataColumn("地域", GetType(String)))
        ' The resource is split on CR only. A leading LF left by CRLF line ends is removed from
        ' each piece, empty pieces are skipped, and a piece without a tab is treated as non-data.
        Dim aLangsWiki As String = My.Resources.LanguagesWiki 'splitするためのWiki言語辞書（原料） 改行[\r]で分割する。
        Dim aryLangsW() As String = aLangsWiki.Split(ControlChars.Cr)
        For i = 0 To aryLangsW.Length - 1
            If aryLangsW(i) = "" Then Continue For
            Dim strstr As String = aryLangsW(i)
            If strstr.StartsWith(ControlChars.Lf) = True Then strstr = strstr.Remove(0, 1)
            Dim KaunI() As String = strstr.Split(ControlChars.Tab)
            ' A kept line needs at least 17 tab fields, since indexes up to 16 are read; a shorter
            ' line that does contain a tab throws IndexOutOfRangeException.
            If KaunI.Length <= 1 Then Continue For
            dtRow3 = dtTbl3.NewRow : dtRow3(0) = KaunI(0) : dtRow3(1) = KaunI(1) : dtRow3(2) = KaunI(2)
            dtRow3(3) = KaunI(3) : dtRow3(4) = KaunI(4) : dtRow3(5) = KaunI(5)
            ' Optional fields are appended on new lines only when they are non-empty; e.g. fields
            ' 6 = "a", 7 = "b", 8 = "" give "a" CRLF "b".
            Dim strWA As String = KaunI(6) : If KaunI(7) <> "" Then strWA = strWA & ChrW(13) & ChrW(10) & KaunI(7)
            If KaunI(8) <> "" Then strWA = strWA & ChrW(13) & ChrW(10) & KaunI(8)
            dtRow3(6) = strWA : Dim strAA As String = KaunI(9) : If KaunI(10) <> "" Then strAA = strAA & ChrW(13) & ChrW(10) & KaunI(10)
            ' Field 12 starts a small tree. Each further non-empty level goes on a new line with
            ' one more ideographic space (U+3000) before the ┗ mark, so fields 13, 14 and 15 are
            ' indented by 1, 2 and 3 spaces.
            dtRow3(7) = strAA : dtRow3(8) = KaunI(11) : Dim strWK As String = "■" & KaunI(12)
            If KaunI(13) <> "" Then strWK = strWK & ChrW(13) & ChrW(10) & ChrW(12288) & "┗" & KaunI(13)
            If KaunI(14) <> "" Then strWK = strWK & ChrW(13) & ChrW(10) & ChrW(12288) & ChrW(12288) & "┗" & KaunI(14)
            If KaunI(15) <> "" Then strWK = strWK & ChrW(13) & ChrW(10) & ChrW(12288) & ChrW(12288) & ChrW(12288) & "┗" & KaunI(15)
            dtRow3(9) = strWK : dtRow3(10) = KaunI(16)

            'フィルター用
            dtRow3(11) = dtRow3(0) 'LangJP
            ' Columns 0 to 10 are all hidden in the grid, so these copied columns, together with
            ' the buttons, are what the user actually sees.
            dtRow3(12) = dtRow3(3) 'LangEN
            dtRow3(13) = dtRow3(4) 'LangSelf
            dtRow3(14) = dtRow3(10) 'Region

            dtTbl3.Rows.Add(dtRow3)
        Next
        Try
            ' An empty sort string keeps the rows in resource order.
            dtView3 = New DataView(dtSet3.Tables("Wiki言語"), "",
                                   "", DataViewRowState.CurrentRows)
            DataGridViewEx3.DataSource = dtView3
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            System.Threading.Thread.CurrentThread.Abort()
        End Try
        With DataGridViewEx3
            .RowHeadersVisible = False
            ' Hiding indexes 0 to 10 leaves only the four copied columns, and the three "Go"
            ' button columns are appended after them.
            For i = 0 To 10 : .Columns(i).Visible = False : Next

            Dim mydc1 As New DataGridViewDisableButtonColumn
            Dim mydc2 As New DataGridViewDisableButtonColumn
            Dim mydc3 As New DataGridViewDisableButtonColumn
            mydc1.Name = "説明1"
            mydc2.Name = "説明2"
            mydc3.Name = "page"
            mydc1.UseColumnTextForButtonValue = True
            mydc2.UseColumnTextForButtonValue = True
            mydc3.UseColumnTextForButtonValue = True
            mydc1.Text = "Go"
            mydc2.Text = "Go"
            mydc3.Text = "Go"
            .Columns.Add(mydc1)
            .Columns.Add(mydc2)
            .Columns.Add(mydc3)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            .Columns.Item("現地語表記").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item("説明1").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item("説明2").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns.Item("page").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' The row for Japanese becomes current, and Exit For stops at the first match.
            For i = 0 To DataGridViewEx3.Rows.Count - 1
                If DataGridViewEx3.Item("言語名", i).Value = "日本語" Then
                    DataGridViewEx3.CurrentCell = DataGridViewEx3.Item("言語名", i)
                    Exit For
                End If
            Next i
        End With
        ' The grid's row count is shown in the radio button caption.
        rbEXP33.Text = "Wiki（全 " & DataGridViewEx3.Rows.Count.ToString & " 件）"

        ' DGV3_VisualSet runs only after the columns and the default row exist.
        DGV3_VisualSet()
        vsDGV3 = False

        DataGridViewEx4.DefaultCellStyle.Font = sysFont
        DataGridViewEx4.Columns.Clear() : If dtSet4 Is Nothing = False Then dtSet4 = Nothing
        dtSet4 = New DataSet : dtTbl4 = dtSet4.Tables.Add("世界人権宣言")
        dtTbl4.Rows.Clear() : dtTbl4.Columns.Clear()
        dtTbl4.Columns.Add(New System.Data.DataColumn("言語名", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("英名", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("639-3", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("地域", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("WikiJP", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("WikiEN", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("udhrTX", GetType(String)))
        dtTbl4.Columns.Add(New System.Data.DataColumn("L2R", GetType(String)))
        Dim aLangsWiki4 As String = My.Resources.LanguagesUniUDHR 'splitするためのUDHR辞書（原料） 
        Dim aryLangsW4() As String = aLangsWiki4.Split(ControlChars.Cr)
        For i = 0 To aryLangsW4.Length - 1
            If aryLangsW4(i) = "" Then Continue For
            Dim strstr As String = aryLangsW4(i)
            ' This uses the same CR split, LF trim and skip rules as the language list above.
            If strstr.StartsWith(ControlChars.Lf) = True Then strstr = strstr.Remove(0, 1)
            Dim KaunI() As String = strstr.Split(ControlChars.Tab)
            If KaunI.Length <= 1 Then Continue For
            ' Lines with an empty field 6 (udhrTX) are dropped, so only languages with text get a
            ' row.
            If KaunI(6) = "" Then Continue For
            dtRow4 = dtTbl4.NewRow
            ' Fields are copied by position into the eight columns, so a line with more than eight
            ' fields throws because the row has no column 8.
            For i2 = 0 To KaunI.Length - 1 : dtRow4(i2) = KaunI(i2) : Next
            dtTbl4.Rows.Add(dtRow4)
        Next
        Try
            dtView4 = New DataView(dtSet4.Tables("世界人権宣言"), "",
                                   "", DataViewRowState.CurrentRows)
            DataGridViewEx4.DataSource = dtView4
        Catch ex As Exception : MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning) : System.Threading.Thread.CurrentThread.Abort() : End Try
        With DataGridViewEx4
            ' WikiJP, WikiEN, udhrTX and L2R (indexes 4 to 7) are hidden, and four "Go" button
            ' columns are appended after the remaining ones.
            .RowHeadersVisible = False : For i = 4 To 7 : .Columns(i).Visible = False : Next
            Dim mydc1 As New DataGridViewDisableButtonColumn : Dim mydc2 As New DataGridViewDisableButtonColumn
            Dim mydc3 As New DataGridViewDisableButtonColumn : Dim mydc4 As New DataGridViewDisableButtonColumn
            mydc1.Name = "日" : mydc2.Name = "英" : mydc3.Name = "Ｔ" : mydc4.Name = "Ｈ"
            mydc1.UseColumnTextForButtonValue = True : mydc2.UseColumnTextForButtonValue = True
            mydc3.UseColumnTextForButtonValue = True : mydc4.UseColumnTextForButtonValue = True
            mydc1.Text = "Go" : mydc2.Text = "Go" : mydc3.Text = "Go" : mydc4.Text = "Go"
            .Columns.Add(mydc1) : .Columns.Add(mydc2) : .Columns.Add(mydc3) : .Columns.Add(mydc4)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns("639-3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("日").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("英").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Ｔ").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("Ｈ").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' As with the language grid, the first Japanese row becomes current.
            For i = 0 To DataGridViewEx4.Rows.Count - 1
                If DataGridViewEx4.Item("言語名", i).Value = "日本語" Then
                    DataGridViewEx4.CurrentCell = DataGridViewEx4.Item("言語名", i) : Exit For
                End If
            Next i
        End With
        ' The grid's row count is shown in the radio button caption.
        rbEXP34.Text = "UDHR（全 " & DataGridViewEx4.Rows.Count.ToString & " 件）"

        DGV4_VisualSet()
        vsDGV4 = False

        DataGridViewEx5.DefaultCellStyle.Font = sysFont
        DataGridViewEx5.Columns.Clear() : If dtSet5 Is Nothing = False Then dtSet5 = Nothing
        dtSet5 = New DataSet : dtTbl5 = dtSet5.Tables.Add("区画")
        dtTbl5.Rows.Clear() : dtTbl5.Columns.Clear()
        dtTbl5.Columns.Add(New System.Data.DataColumn("CODE", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("CODE2", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("区画名", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("英名", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("かな", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("登録済", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("定義枠", GetType(String)))
        dtTbl5.Columns.Add(New System.Data.DataColumn("順", GetType(Integer)))
        Dim aLangsUni As String = My.Resources.Uni_BlocksData  '' splitするためのUnicodeBlockデータ（原料）
        Dim aryLangsU() As String = aLangsUni.Split(ControlChars.Cr)
        For i = 0 To aryLangsU.Length - 1
            If aryLangsU(i) = "" Then Continue For
            Dim strstr As String = aryLangsU(i)
            ' This uses the same CR split, LF trim and skip rules as the tables above.
            If strstr.StartsWith(ControlChars.Lf) = True Then strstr = strstr.Remove(0, 1)
            Dim KaunI() As String = strstr.Split(ControlChars.Tab)
            If KaunI.Length <= 1 Then Continue For
            dtRow5 = dtTbl5.NewRow
            For i2 = 0 To KaunI.Length - 1
                If i2 = 0 Then
                    ' Field 0 gets a "U+" prefix, e.g. "0041" becomes "U+0041".
                    dtRow5(i2) = "U+" & KaunI(i2)
                Else
                    dtRow5(i2) = KaunI(i2)
                End If
            Next
            ' The loop has just put fields 2 and 3 into columns 2 and 3; these two lines swap
            ' them.
            dtRow5(2) = KaunI(3) '区画漢字 "Basic Latin" → "ベーシック・ラテン"
            dtRow5(3) = KaunI(2) '区画英名 "ベーシック・ラテン" → "Basic Latin"
            ' 順 is the 1-based index of the raw piece, counted before blank or tab-less pieces are
            ' skipped, so the third piece gets 3 even if an earlier one was skipped. The Integer
            ' column keeps the sort numeric.
            dtRow5(7) = (i + 1)  '順
            dtTbl5.Rows.Add(dtRow5)
        Next
        Try
            dtView5 = New DataView(dtSet5.Tables("区画"), "",
                                   "", DataViewRowState.CurrentRows)
            DataGridViewEx5.DataSource = dtView5
        Catch ex As Exception : MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Warning) : System.Threading.Thread.CurrentThread.Abort() : End Try
        With DataGridViewEx5
            ' Columns 1, 5 and 6 are hidden, and one "pdf" button column is appended.
            .RowHeadersVisible = False : .Columns(1).Visible = False : .Columns(5).Visible = False : .Columns(6).Visible = False
            Dim mydc5 As New DataGridViewDisableButtonColumn : mydc5.Name = "pdf" : mydc5.UseColumnTextForButtonValue = True
            mydc5.Text = "Go" : .Columns.Add(mydc5)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns("順").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns("順").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns("pdf").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
        DGV5_VisualSet()
        vsDGV5 = False

        Dim rbnon3 As String = ""
        ' Select Case True takes the first checked button in this order; rbEXP24 uses
        ' TextBoxEXP2's text instead of its caption, and if none is checked all ten labels get an
        ' empty string.
        Select Case True
            Case rbEXP21.Checked : rbnon3 = rbEXP21.Text
            Case rbEXP22.Checked : rbnon3 = rbEXP22.Text
            Case rbEXP23.Checked : rbnon3 = rbEXP23.Text
            Case rbEXP24.Checked : rbnon3 = TextBoxEXP2.Text
        End Select
        LabelEx21.Text = rbnon3 : LabelEx22.Text = rbnon3 : LabelEx23.Text = rbnon3 : LabelEx24.Text = rbnon3
        LabelEx25.Text = rbnon3 : LabelEx26.Text = rbnon3 : LabelEx27.Text = rbnon3 : LabelEx28.Text = rbnon3
        LabelEx29.Text = rbnon3 : LabelEx2A.Text = rbnon3

        ' Both block grids start hidden; PanelEX4 and PanelEX3 overlap in the same filled area.
        DataGridViewEx5.Visible = False : DataGridViewExUni.Visible = False
        PanelEX4.Dock = DockStyle.Fill : PanelEX3.Dock = DockStyle.Fill
        ' ListBox2 selects "15" only if that item exists, and NumericUpDown1 throws if 15.4 lies
        ' outside its Minimum to Maximum range.
        ListBox2.SelectedItem = "15" : NumericUpDown1.Value = 15.4D
        ' From this point the guard at the top makes any later Load return at once.
        Initialized = True : LabelDispChange()
        DataGridViewExUni.DefaultCellStyle.Font = sysFont

        'カテゴリボタンを先に選択することでスクロールボタンが常に出るようになる。めんどくさい都合上の作法
        rbExample5.Checked = True : rbExample3.Checked = True : rbExample2.Checked = True


        ' rbExample1 is checked last, after the other three have each been checked in turn, so it
        ' is the final selection.
        rbExample1.Checked = True
        ' Settings are read and applied only after every table, grid and default above exists.
        Call ReadSetteiXML()
        Call settingsInn()
    End Sub
End Class
