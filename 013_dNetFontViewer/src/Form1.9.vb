' Handles the font-list and Unicode-chart side of the main window. It opens the Windows font
' viewer for the selected font, fills the installed-font grid with file paths, registry names and
' icons on first need, checks a typed code point and jumps to it, and saves and restores window
' state through the settei string array. SysFntGetInfo runs once, guarded by firstSysFntGet, and
' must run before the FilePath or Icon columns of DataGridViewEx1 are read; the menu item and the
' icon check box call it lazily. settingsOut writes settei by fixed index and settingsInn reads
' the same indices back, so the two must change together. Closing the form saves settings once
' Initialized is set, and when ReStartSW is set the close path also launches an external
' restarter.
Imports System.IO

'################################################
Imports System.Runtime.InteropServices
'################################################
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on whichever grid the radio buttons select. FilePath holds either one path or several
    ''' joined by tabs, as built by SysFntGetInfo, and each path gets its own fontview.exe process.
    ''' The installed grid's path column is empty until SysFntGetInfo has run, hence the lazy call
    ''' first.
    ''' </summary>
    Private Sub ToolStripMenuItem_FontViewer_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_FontViewer.Click
        If rbFontInstalled.Checked And firstSysFntGet = False Then
            SysFntGetInfo()
        End If

        Dim DGVcolumnIndex As Integer
        Dim dgv As DataGridView
        Dim alertSystemed As String = ""
        dgv = DataGridViewEx1
        If rbFontUnInst.Checked Then dgv = DataGridViewEx2

        DGVcolumnIndex = dgv.CurrentCell.ColumnIndex
        Dim DGVrowIndex As Integer = dgv.CurrentCell.RowIndex

        ' A non-empty "システム有無" cell on an uninstalled font marks a same-kind font already
        ' registered; the extra warning text is appended to whichever message is shown.
        If rbFontUnInst.Checked AndAlso dgv("システム有無", DGVrowIndex).Value <> "" Then
            alertSystemed = vbNewLine & vbNewLine & "◆これと同種のフォントはシステムに登録済みです。" & vbNewLine & _
                "　登録済フォントはシステム側が優先される場合があります。"
        End If
        Dim fpt As String   ''##########################################################################
        fpt = dgv("FilePath", DGVrowIndex).Value

        If fpt <> "" Then
            ' With a single path the message box appears only when the system-registration warning
            ' applies; otherwise the viewer opens silently.
            If Not (fpt.Contains(vbTab)) Then

                Dim startinfo As String = fpt
                System.Diagnostics.Process.Start("fontview.exe", startinfo)    ' フォントビューワの起動
                If alertSystemed <> "" Then
                    MessageBox.Show("Windows標準のフォントビューワを使って" & vbNewLine & _
                                    "次のフォントのフォントファイルを開きました。" & vbNewLine & vbNewLine & _
                                    "フォント名：[ " & dgv(0, DGVrowIndex).Value & " ]" & vbNewLine & _
                                    fpt.Replace(vbTab, vbNewLine) & _
                                    alertSystemed, "Windowsフォントビューワの確認事項", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else
                ' For example "a.ttf<Tab>b.ttf" opens two viewer windows and the message reports 2
                ' files.
                Dim fonts() As String = fpt.Split(vbTab)
                For Each fnt As String In fonts
                    System.Diagnostics.Process.Start("fontview.exe", fnt)    ' フォントビューワの起動
                Next
                MessageBox.Show("Windows標準のフォントビューワを使って" & vbNewLine & _
                                fonts.Length.ToString & " 個のフォントファイルを開きました。" & _
                                vbNewLine & vbNewLine & _
                                "フォント名：[ " & dgv(0, DGVrowIndex).Value & " ]" & vbNewLine & _
                                fpt.Replace(vbTab, vbNewLine) & _
                                alertSystemed, "Windowsフォントビューワの複数一括表示", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            ' Reached when FilePath is empty, for instance an installed font whose family name
            ' matched no file during SysFntGetInfo.
            MessageBox.Show("このフォントについてはご指定の処理ができません。", "フォント情報の不足", _
                     MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Makes the cell under the mouse current on any button press in either font grid, so handlers
    ''' that read CurrentCell, such as the font viewer menu item, act on the row that was pressed.
    ''' </summary>
    Private Sub DataGridViewEx12_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewEx1.CellMouseDown, DataGridViewEx2.CellMouseDown
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim col As Integer = e.ColumnIndex
        Dim row As Integer = e.RowIndex
        ' Header cells report index -1 and are ignored.
        If col < 0 Or row < 0 Then Exit Sub

        dgv.CurrentCell = dgv(col, row)
    End Sub


    ''' <summary>
    ''' Shows or hides the Icon column on both font grids and sets the form's own icon to the
    ''' selected font's icon. Installed-font icons exist only after SysFntGetInfo, so it is run the
    ''' first time the box is checked.
    ''' </summary>
    Private Sub CheckBoxICON_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxICON.CheckedChanged
        Dim dgv As DataGridView = DataGridViewEx1

        If CheckBoxICON.Checked Then
            If firstSysFntGet = False Then
                SysFntGetInfo()
                firstSysFntGet = True
            End If

            '適用フォント表示
            dgv.Columns("Icon").Visible = True
            dgv.Columns("Icon").FillWeight = 35

        Else
            '適用フォント非表示
            dgv.Columns("Icon").Visible = False

        End If

        '未適用フォント
        Dim dgv2 As DataGridView = DataGridViewEx2
        ' The uninstalled grid is changed only when it has rows.
        If dgv2.Rows.Count > 0 Then
            If CheckBoxICON.Checked Then
                dgv2.Columns("Icon").Visible = True
                dgv2.Columns("Icon").FillWeight = 35
            Else
                dgv2.Columns("Icon").Visible = False
            End If
        End If


        '#############################################################
        '#############################################################
        If CheckBoxICON.Checked Then
            ' The form icon follows the current row of whichever grid the radio buttons select;
            ' with no rows, or with the box cleared, it falls back to the application resource
            ' icon.
            If rbFontInstalled.Checked Then
                Me.Icon = dgv("Icon", dgv.CurrentCell.RowIndex).Value
            Else
                If dgv2.Rows.Count > 0 Then
                    Me.Icon = dgv2("Icon", dgv2.CurrentCell.RowIndex).Value
                Else
                    Me.Icon = My.Resources.dNetFontViewer
                End If
            End If
        Else
            Me.Icon = My.Resources.dNetFontViewer
        End If
        '#############################################################
        '#############################################################

    End Sub

    ''' <summary>
    ''' Builds three maps keyed by font family name from the parallel arrays regF (file names under
    ''' the system Fonts folder) and regV (values at the same index), then writes them into the
    ''' RegdName, FilePath and Icon columns of DataGridViewEx1, showing a wait form with a progress
    ''' bar meanwhile.
    ''' </summary>
    Private Sub SysFntGetInfo()

        ' Runs at most once; the flag is set at the end.
        If firstSysFntGet Then Exit Sub

        Me.Refresh()


        ' Centres the wait form over this form.
        FormWait.Location = New Point(Location.X + (Me.Width / 2) - (FormWait.Width / 2), Location.Y + (Me.Height / 2) - (FormWait.Height / 2))

        FormWait.Show()
        FormWait.Refresh()


        ' pfc acts only as a probe: a file that AddFontFile rejects is skipped.
        Dim pfc As New System.Drawing.Text.PrivateFontCollection
        Dim RegdDic As New Dictionary(Of String, String)
        Dim PasDic As New Dictionary(Of String, String)
        ' RegdDic holds tab-joined file paths, PasDic tab-joined regV values and IcnDic one icon,
        ' each per family name.
        Dim IcnDic As New Dictionary(Of String, Icon)

        Dim Fnt1 As String
        Fnt1 = Environment.GetFolderPath(Environment.SpecialFolder.Fonts)
        Dim skip As Boolean = False
        Dim iconFile As Icon = Nothing

        Dim intX As Integer = 0
        Dim prgX As Integer = 0
        For x = 0 To regF.Length - 1

            'ProgressBarの更新
            intX = x / (regF.Length) * 100
            ' Progress is kept to whole tenths so the bar redraws about ten times. VB rounds on
            ' assignment to Integer, so x=37 of 200 gives 18.5 → 18, then 1.8 → 2, and the bar
            ' shows 20.
            prgX = intX / 10
            If FormWait.ProgressBar1.Value <> prgX * 10 Then
                FormWait.ProgressBar1.Value = prgX * 10
                FormWait.Refresh()
            End If

            ' Entries for which ffnSPOIL returns True are left out entirely.
            If Not (ffnSPOIL(regF(x))) Then

                Dim fnm0 As String = Path.Combine(Fnt1, regF(x))
                Dim fnm2 As String = regV(x)

                If File.Exists(fnm0) Then
                    skip = False
                    Try
                        pfc.AddFontFile(fnm0)
                    Catch ex As Exception
                        skip = True
                    End Try
                    If Not (skip) Then
                        ' A fresh collection per file makes Families list only this file's
                        ' families.
                        Dim privateFonts2 As New System.Drawing.Text.PrivateFontCollection

                        Try
                            privateFonts2.AddFontFile(fnm0)
                        Catch ex As Exception

                        End Try
                        iconFile = My.Resources.dNetFontViewer
                        ' The file's associated icon replaces the default resource icon when the
                        ' path holds no tab.
                        If Not (fnm0 = "") And (Not fnm0.Contains(vbTab)) Then iconFile = System.Drawing.Icon.ExtractAssociatedIcon(fnm0)

                        For ddd = 0 To privateFonts2.Families.Length - 1
                            ' When the family was already seen in another file, the paths merge:
                            ' old and new paths are split on tabs and compared, and only when none
                            ' appears in both are the old path list and old regV list prepended
                            ' with a tab. Example: "X" from a.ttf, then b.ttf also holds "X",
                            ' gives FilePath a.ttf<Tab>b.ttf. If a path repeats, the new file's
                            ' values replace the old.
                            If RegdDic.ContainsKey(privateFonts2.Families(ddd).Name) Then
                                Dim tmp() As String = {}
                                Dim tmp0 As String() = {}
                                If RegdDic(privateFonts2.Families(ddd).Name).Contains(vbTab) Then
                                    tmp = RegdDic(privateFonts2.Families(ddd).Name).Split(vbTab)
                                Else
                                    ReDim tmp(0)
                                    tmp(0) = RegdDic(privateFonts2.Families(ddd).Name)
                                End If
                                If fnm0.Contains(vbTab) Then
                                    tmp0 = fnm0.Split(vbTab)
                                Else
                                    ReDim tmp0(0)
                                    tmp0(0) = fnm0
                                End If
                                Dim fnd As Boolean = False
                                For xx0 = 0 To tmp.Length - 1
                                    For xx1 = 0 To tmp0.Length - 1
                                        If tmp(xx0) = tmp0(xx1) Then
                                            fnd = True
                                            Exit For
                                        End If
                                    Next
                                Next
                                If fnd = False Then
                                    fnm2 = PasDic(privateFonts2.Families(ddd).Name) & vbTab & fnm2
                                    fnm0 = RegdDic(privateFonts2.Families(ddd).Name) & vbTab & fnm0
                                End If
                                ' Removing before Add keeps Dictionary.Add from throwing on a
                                ' duplicate key; the stored icon is that of the latest file.
                                PasDic.Remove(privateFonts2.Families(ddd).Name)
                                RegdDic.Remove(privateFonts2.Families(ddd).Name)
                                IcnDic.Remove(privateFonts2.Families(ddd).Name)
                            End If
                            PasDic.Add(privateFonts2.Families(ddd).Name, fnm2)
                            RegdDic.Add(privateFonts2.Families(ddd).Name, fnm0)
                            IcnDic.Add(privateFonts2.Families(ddd).Name, iconFile)
                        Next
                        privateFonts2.Dispose()

                    End If
                End If
            End If
        Next


        ' Only rows whose font-name cell exactly matches a family name get values; other rows keep
        ' an empty FilePath, which the font viewer menu reports as unsupported.
        Dim dgv As DataGridView = DataGridViewEx1
        For rcnt = 0 To dgv.Rows.Count - 1
            Dim fntName As String = dgv("フォント名", rcnt).Value

            If RegdDic.ContainsKey(fntName) Then
                dgv("RegdName", rcnt).Value = PasDic(fntName)
                dgv("FilePath", rcnt).Value = RegdDic(fntName)
                dgv("Icon", rcnt).Value = IcnDic(fntName)
            End If

        Next rcnt

        FormWait.Close()
        FormWait.Dispose()
        Me.Refresh()

        firstSysFntGet = True

    End Sub

    ''' <summary>
    ''' Ignored before Initialized is set. EUDC_Reset.Disabled runs first in every case, and Enabled
    ''' follows only when the box is checked.
    ''' </summary>
    Private Sub CheckBoxGaiji_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGaiji.CheckedChanged
        If Not (Initialized) Then Exit Sub

        EUDC_Reset.Disabled()
        If CheckBoxGaiji.Checked Then EUDC_Reset.Enabled() Else EUDC_Reset.Disabled()
        Me.Refresh()
    End Sub

    '#############################################################################
    '#############################################################################

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Settings are written before the splash appears; SaveSetteiXML itself does nothing before
        ' Initialized.
        SaveSetteiXML()

        Dim frmc As New SplashScreen1
        frmc.TopMost = True
        ' Cancelled takes precedence over ReStartSW for the splash text.
        If Cancelled Then
            frmc.LabelLicence.Text = "バージョンアップ用に" & vbNewLine & "臨時終了中"
            frmc.LabelLicence.Visible = True
        ElseIf ReStartSW = True Then
            frmc.Label1.Text = "再起動しています。。。"
        End If
        frmc.Label1.Visible = True
        frmc.Timer1.Start()
        frmc.Show()
        frmc.Refresh()
        ' The splash stays for 1.5 seconds, blocking the UI thread, before closing.
        Threading.Thread.Sleep(1500)
        frmc.Close()
        frmc.Dispose()

        ' The restart is launched only after settings are saved and the splash is gone.
        If ReStartSW Then SelfReStart()

    End Sub

    Private Sub CheckBoxMongolV_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxMongolV.CheckedChanged
        Example4_Change_Proc()
    End Sub

    ''' <summary>
    ''' Does nothing when Cancelled. settei is resized to the stored array and filled by copy, so
    ''' later edits to settei do not reach Settings.Instance until SaveSetteiXML assigns it back.
    ''' </summary>
    Private Sub ReadSetteiXML()
        If Cancelled Then Exit Sub

        Dim loadSucesspara As Boolean = True

        Settings.LoadFromXmlFile(loadSucesspara)

        ' loadSucesspara is read after LoadFromXmlFile; settei is left unchanged when it comes
        ' back False.
        If Not (loadSucesspara) Then Exit Sub

        ReDim settei(Settings.Instance.Settei.Length - 1)
        Settings.Instance.Settei.CopyTo(settei, 0)


    End Sub

    ''' <summary>
    ''' Fills settei from the controls and hands the array to Settings.Instance before writing the
    ''' XML file.
    ''' </summary>
    Private Sub SaveSetteiXML()
        If Not (Initialized) Then Exit Sub

        settingsOut()
        Settings.Instance.Settei = settei
        Settings.SaveToXmlFile()
    End Sub

    ''' <summary>
    ''' settei layout, read back by settingsInn: 0–3 location and size; 4–8 index of the checked
    ''' button in RBPGs, RBex2, RBex3, RBex4, RBex5; 9–15 check box states as "True"/"False"; 16–17
    ''' NumericUpDown values; 18 search text; 19 CheckBox3; 20 selected block name; 21 first visible
    ''' Unicode row; 22 selected font name.
    ''' </summary>
    Private Sub settingsOut()
        If Not (Initialized) Then Exit Sub

        settei(0) = Me.Location.X.ToString
        settei(1) = Me.Location.Y.ToString
        settei(2) = Me.Size.Width.ToString
        settei(3) = Me.Size.Height.ToString

        ' A group with no checked button stores 0, so restoring checks its first button.
        Dim ck0 As Integer = 0
        For x = 0 To RBPGs.Length - 1
            If RBPGs(x).Checked = True Then
                ck0 = x
                Exit For
            End If
        Next x

        Dim ck1 As Integer = 0
        For x = 0 To RBex2.Length - 1
            If RBex2(x).Checked = True Then
                ck1 = x
                Exit For
            End If
        Next x

        Dim ck2 As Integer = 0
        For x = 0 To RBex3.Length - 1
            If RBex3(x).Checked = True Then
                ck2 = x
                Exit For
            End If
        Next x

        Dim ck3 As Integer = 0
        For x = 0 To RBex4.Length - 1
            If RBex4(x).Checked = True Then
                ck3 = x
                Exit For
            End If
        Next x

        Dim ck4 As Integer = 0
        For x = 0 To RBex5.Length - 1
            If RBex5(x).Checked = True Then
                ck4 = x
                Exit For
            End If
        Next x


        settei(4) = ck0.ToString
        settei(5) = ck1.ToString
        settei(6) = ck2.ToString
        settei(7) = ck3.ToString
        settei(8) = ck4.ToString

        settei(9) = CheckBoxMongolV.Checked.ToString
        settei(10) = CheckBoxGaiji.Checked.ToString
        settei(11) = cbZoomNegaPosi.Checked.ToString
        settei(12) = cbGDIplusColorLIME.Checked.ToString
        settei(13) = cbGDIplusGuideLine.Checked.ToString
        settei(14) = cbGDIplusOverGDI.Checked.ToString
        settei(15) = cbGDIplusWithGDI.Checked.ToString

        settei(16) = NumericUpDown1.Value.ToString
        settei(17) = NumericUpDown2.Value.ToString

        settei(18) = TextBox2.Text
        settei(19) = CheckBox3.Checked.ToString

        Dim sss As String = ""
        ' Empty string when DataGridViewEx5 has no current cell; settingsInn skips the block
        ' selection for "".
        If DataGridViewEx5.CurrentCell Is Nothing Then
        Else
            sss = DataGridViewEx5(0, DataGridViewEx5.CurrentCell.RowIndex).Value
        End If
        settei(20) = sss

        ' The scroll position comes from whichever Unicode grid is active and is applied to
        ' whichever grid is active at restore time.
        If rbUnicodeBLOCK.Checked Then
            settei(21) = DataGridViewExUnx.FirstDisplayedScrollingRowIndex.ToString
        Else
            settei(21) = DataGridViewExUni.FirstDisplayedScrollingRowIndex.ToString
        End If

        settei(22) = DataGridViewEx1(0, DataGridViewEx1.CurrentCell.RowIndex).Value

    End Sub


    ''' <summary>
    ''' Applies settei back to the controls using the index layout settingsOut writes.
    ''' </summary>
    Private Sub settingsInn()
        ' An empty first entry means nothing was saved.
        If settei(0) = "" Then Exit Sub

        ' When CheckBox3 was checked at save time, no other setting is restored.
        If settei(19) = "True" Then Exit Sub

        Dim iMasterPos As New Point(CInt(settei(0)), CInt(settei(1)))
        Dim ifSize As New Size(CInt(settei(2)), CInt(settei(3)))
        Me.Location = iMasterPos
        Me.Size = ifSize

        ' Each stored index selects the radio button to check, so each must lie within its array.
        RBPGs(CInt(settei(4))).Checked = True
        RBex2(CInt(settei(5))).Checked = True
        RBex3(CInt(settei(6))).Checked = True
        RBex4(CInt(settei(7))).Checked = True
        RBex5(CInt(settei(8))).Checked = True
        ' CBool accepts the "True"/"False" text written by Boolean.ToString.
        CheckBoxMongolV.Checked = CBool(settei(9))
        CheckBoxGaiji.Checked = CBool(settei(10))
        cbZoomNegaPosi.Checked = CBool(settei(11))
        cbGDIplusColorLIME.Checked = CBool(settei(12))
        cbGDIplusGuideLine.Checked = CBool(settei(13))
        cbGDIplusOverGDI.Checked = CBool(settei(14))
        cbGDIplusWithGDI.Checked = CBool(settei(15))

        NumericUpDown1.Value = CDec(settei(16))
        NumericUpDown2.Value = CDec(settei(17))


        ' Selects the first DataGridViewEx5 row whose first cell equals the saved block name.
        If settei(20) <> "" Then
            With DataGridViewEx5
                For row = 0 To .Rows.Count - 1
                    If .Item(0, row).Value = settei(20) Then
                        .CurrentCell = .Item(0, row)
                        Exit For
                    End If
                Next row
            End With
        End If

        If settei(21) <> "" Then
            If rbUnicodeBLOCK.Checked Then
                With DataGridViewExUnx
                    .FirstDisplayedScrollingRowIndex = CInt(settei(21))
                End With

            Else
                With DataGridViewExUni
                    .FirstDisplayedScrollingRowIndex = CInt(settei(21))
                End With
            End If
        End If

        ' The search runs after the block and scroll position are restored, so the found code can
        ' move the selection and scroll away from the saved row.
        ' A saved code that the Enter path would refuse stays in the box unsearched.
        TextBox2.Text = settei(18)
        If UnicodeCheck() Then UnicodeSearch()

        ' The font grid is restored last, selecting the first row whose first cell equals the
        ' saved font name.
        Dim dgv As DataGridView = DataGridViewEx1
        For row = 0 To dgv.Rows.Count - 1
            If dgv.Item(0, row).Value = settei(22) Then
                dgv.CurrentCell = dgv.Item(0, row)
                Exit For
            End If
        Next row


    End Sub

    ''' <summary>
    ''' On mouse entry or focus, selects the whole text so a new code can be typed over it;
    ''' MouseLeave clears the selection again.
    ''' </summary>
    Private Sub TextBox2_MouseEnter(sender As Object, e As EventArgs) Handles TextBox2.MouseEnter, _
                                                                              TextBox2.GotFocus
        If Not (Initialized) Then Exit Sub

        If TextBox2.Text.Length > 0 Then
            TextBox2.SelectionLength = TextBox2.TextLength
            TextBox2.Select()
            TextBox2.SelectionStart = 0
            TextBox2.Refresh()
            TextBox2.SelectionStart = 0
            TextBox2.Refresh()
        End If
    End Sub

    Private Sub TextBox2_MouseLeave(sender As Object, e As EventArgs) Handles TextBox2.MouseLeave
        If Not (Initialized) Then Exit Sub

        If TextBox2.Text.Length > 0 Then
            TextBox2.SelectionLength = 0
            TextBox2.SelectionStart = 0
        End If
    End Sub

    Private Sub TextBox2_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox2.KeyDown
        ' Keys.Enter is 13, so both tests match the same key.
        If e.KeyCode = 13 Or e.KeyCode = Keys.Enter Then

            ' While the warning is shown both Unicode grids are undocked and hidden; afterwards
            ' only the grid matching rbUnicodeBLOCK is docked and shown again.
            If UnicodeCheck() = False Then
                DataGridViewExUni.Dock = DockStyle.None
                DataGridViewExUni.Visible = False

                DataGridViewExUnx.Dock = DockStyle.None
                DataGridViewExUnx.Visible = False

                MessageBox.Show("入力されたコードに間違いがあります。" & vbNewLine & _
                                "以下を参考に、正しいコードを入力してください。" & vbNewLine & vbNewLine & _
                                "　（16進コード：　0000 ～ 10FFFF" & vbNewLine & _
                                "　　　　　　　　　 0～9, A～F、４～６桁。" & vbNewLine & _
                                "　　　　　　　　　 大文字／小文字は問いません）" & vbNewLine & vbNewLine & _
                                "　Unicode 第０面:　　0000 ～  FFFF" & vbNewLine & _
                                "　Unicode 第１面:　 10000 ～ 1FFFF" & vbNewLine & _
                                "　Unicode 第２面:　 20000 ～ 2FFFF" & vbNewLine & _
                                "　Unicode 第３面:　 30000 ～ 3FFFF" & vbNewLine & _
                                "　Unicode 第４面:　 40000 ～ 4FFFF" & vbNewLine & _
                                "　Unicode 第５面:　 50000 ～ 5FFFF" & vbNewLine & _
                                "　Unicode 第６面:　 60000 ～ 6FFFF" & vbNewLine & _
                                "　Unicode 第７面:　 70000 ～ 7FFFF" & vbNewLine & _
                                "　Unicode 第８面:　 80000 ～ 8FFFF" & vbNewLine & _
                                "　Unicode 第９面:　 90000 ～ 9FFFF" & vbNewLine & _
                                "　Unicode 第10面:　A0000 ～ AFFFF" & vbNewLine & _
                                "　Unicode 第11面:　B0000 ～ BFFFF" & vbNewLine & _
                                "　Unicode 第12面:　C0000 ～ CFFFF" & vbNewLine & _
                                "　Unicode 第13面:　D0000 ～ DFFFF" & vbNewLine & _
                                "　Unicode 第14面:　E0000 ～ EFFFF" & vbNewLine & _
                                "　Unicode 第15面:　F0000 ～ FFFFF" & vbNewLine & _
                                "　Unicode 第16面: 100000 ～10FFFF", "Unicodeの妥当性チェック", _
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                If rbUnicodeBLOCK.Checked Then
                    DataGridViewExUnx.Dock = DockStyle.Fill
                    DataGridViewExUnx.Visible = True
                Else
                    DataGridViewExUni.Dock = DockStyle.Fill
                    DataGridViewExUni.Visible = True
                End If
            Else
                UnicodeSearch()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts 4 to 6 hex digits in either case whose value is at most 10FFFF.
    ''' </summary>
    Private Function UnicodeCheck() As Boolean
        UnicodeCheck = True

        Dim kouhoU As String
        Dim strU As Char

        kouhoU = TextBox2.Text.ToUpper

        If Not (4 <= kouhoU.Length And kouhoU.Length <= 6) Then
            UnicodeCheck = False
            Exit Function
        End If

        Dim int2 As Integer = 0

        ' Each character is converted as a one-character base-16 string; any non-hex digit throws
        ' and ends the check with False, so "12G4" fails on G.
        For Each strU In kouhoU
            Try
                int2 = Convert.ToInt32(strU, 16)
            Catch ex As Exception
                UnicodeCheck = False
                Exit Function
            End Try

        Next strU

        If UnicodeCheck = True Then
            Dim dddd As Integer = 0
            Try
                dddd = Convert.ToInt32(kouhoU, 16)
            Catch

                UnicodeCheck = False
                Exit Function
            End Try

            ' 1114111 is 10FFFF: "110000" is 1114112 and fails, while "1F600" is 128512 and
            ' passes.
            If dddd > 1114111 Then

                UnicodeCheck = False
                Exit Function
            End If
        End If
    End Function


    ''' <summary>
    ''' Splits the code into row and column. All but the last hex digit give the row, and the last
    ''' digit plus 1 gives the column, since column 0 holds the row label; "1F600" gives row 0x1F60
    ''' = 8032 and column 1.
    ''' </summary>
    Private Sub UnicodeSearch()
        dgvU5clicked = "U"
        Dim rnum As Integer
        Dim cnum As Integer

        Dim bstr As String = TextBox2.Text.ToUpper
        rnum = UniRowNumber(bstr)
        cnum = UniClmNumber(bstr)

        If rbUnicodeBLOCK.Checked Then

            ' Block-mode rows are looked up by their label, the code with its last digit replaced
            ' by 0: "3042" becomes "3040".
            Dim bstr2 As String = bstr.Substring(0, bstr.Length - 1) & "0"

            Dim uniFound As Boolean = False

            For r = 0 To DataGridViewExUnx.RowCount - 1
                If DataGridViewExUnx(0, r).Value = bstr2 Then
                    uniFound = True
                    rnum = r
                    Exit For
                End If
            Next
            ' When the row is not in the loaded block, the block containing the code is found and
            ' selected in DataGridViewEx5, unicodeSetXX runs, and the row is searched again.
            If uniFound = False Then

                Dim dgv As DataGridView = DataGridViewEx5
                Dim chk0 As String = ""
                Dim chk2 As String = ""
                For r = 0 To dgv.RowCount - 1

                    chk0 = Replace(dgv("CODE", r).Value, "U+", "")
                    chk2 = dgv("CODE2", r).Value

                    ' Codes are compared as strings only when lengths match; for upper-case hex of
                    ' equal length, string order equals numeric order, so "3040" <= "3042" <=
                    ' "309F" holds.
                    If bstr.Length = chk0.Length Then
                        If chk0 <= bstr And bstr <= chk2 Then
                            Uni_cdA = Replace(dgv("CODE", r).Value, "U+", "")
                            Uni_cdZ = dgv("CODE2", r).Value

                            If dgv(0, r).Displayed = False Then
                                dgv.FirstDisplayedScrollingRowIndex = r
                            End If

                            dgv.CurrentCell = dgv(0, r)

                            Exit For
                        End If
                    End If
                Next r

                unicodeSetXX()

                For r = 0 To DataGridViewExUnx.RowCount - 1
                    If DataGridViewExUnx(0, r).Value = bstr2 Then
                        rnum = r
                        Exit For
                    End If
                Next

            End If


            If DataGridViewExUnx(1, rnum).Displayed = False Then
                DataGridViewExUnx.FirstDisplayedScrollingRowIndex = rnum
            End If

            DataGridViewExUnx.CurrentCell = DataGridViewExUnx(cnum, rnum)
            UDGV_Zoom(DataGridViewExUnx, cnum, rnum)
            Me.Refresh()
            DataGridViewExUnx.Select()

        Else

            ' In full-chart mode rnum is used directly as the row index, so that grid's row r must
            ' hold codes r*16 to r*16+15.
            If DataGridViewExUni(1, rnum).Displayed = False Then
                DataGridViewExUni.FirstDisplayedScrollingRowIndex = rnum
            End If

            DataGridViewExUni.CurrentCell = DataGridViewExUni(cnum, rnum)
            UDGV_Zoom(DataGridViewExUni, cnum, rnum)
            Me.Refresh()
            DataGridViewExUni.Select()
        End If

    End Sub

    ''' <summary>
    ''' Example: "3042" gives CInt("&amp;H304") = 772.
    ''' </summary>
    Private Function UniRowNumber(ByVal str As String) As Integer

        UniRowNumber = CInt("&H" & str.Substring(0, str.Length - 1))

    End Function

    ''' <summary>
    ''' Example: "304A" gives CInt("&amp;HA") + 1 = 11.
    ''' </summary>
    Private Function UniClmNumber(ByVal str As String) As Integer

        UniClmNumber = CInt("&H" & str.Substring(str.Length - 1, 1)) + 1

    End Function


    '###############################################################################################
    '###############################################################################################
    Private Sub ButtonRestart_Click(sender As Object, e As EventArgs) Handles Button4.Click, Button3.Click, Button5.Click, Button6.Click
        ' Close raises FormClosing, which saves settings and, because ReStartSW is set, launches
        ' the restarter.
        ReStartSW = True
        Close()
        Application.Exit()

    End Sub

    '###############################################################################################
    '###############################################################################################
    Private Sub SelfReStart()

        ' Arguments are the current process id in quotes, a quoted "3000", then this instance's
        ' full command line; pid 4120 gives "4120" "3000" followed by the command line.
        Dim myPid As Integer = System.Diagnostics.Process.GetCurrentProcess().Id
        Dim runArgs As String = """" & myPid & """ ""3000"" " & _
            System.Environment.CommandLine
        ' The restarter is expected in the same folder as the application executable.
        Dim exe As String = IO.Path.Combine( _
            System.Windows.Forms.Application.StartupPath, "MultiReStarter.exe")

        Debug.WriteLine(exe)
        Debug.WriteLine(runArgs)

        System.Diagnostics.Process.Start(exe, runArgs)

    End Sub

   
End Class
