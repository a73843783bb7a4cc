''' <summary>
''' Extracts one zip archive with DotNetZip on a BackgroundWorker and shows each extracted entry as
''' a row of label, progress bar and label. The progress handler runs on the worker thread and only
''' fills the parallel arrays Efn, Esz, Emx and Ept, advances idx and builds the status text Lb1.
''' Timer1 on the UI thread reads those fields to build and complete rows, tracking the last built
''' row in idz. When the worker ends, the remaining rows are completed, every row is logged, and
''' folder and file counts (or a failure flag) go back to Form1 before the dialog closes.
''' </summary>
Public Class DialogExtract
    ''' <summary>
    ''' Index of the entry being extracted; the worker thread increments it after each entry
    ''' finishes, so it also counts completed entries.
    ''' </summary>
    Dim idx As Integer = 0
    ''' <summary>
    ''' Index of the last row built in the table; rows from idz up to idx - 1 still await their
    ''' final display.
    ''' </summary>
    Dim idz As Integer = 0
    ''' <summary>
    ''' Set once the worker has completed; stops the timer from touching rows and keeps MyNewLine
    ''' from adding a row for an entry that never started.
    ''' </summary>
    Dim CMPLT As Boolean = False
    ''' <summary>
    ''' True only between the first bytes-written event of an entry and that entry's end.
    ''' </summary>
    Dim DOING As Boolean = False
    Private Label_Ls() As Label
    Private ProgressBars() As ProgressBar
    Private Label_Rs() As Label
    Dim Zpf As String = ""
    Dim Zsz As String = ""
    Dim exP As String = ""
    Private Lb1 As String = ""
    ''' <summary>
    ''' Parallel per-entry arrays, all grown together when an entry starts: display name, bytes
    ''' written, entry size, and the extracted file's path on disk (empty until found).
    ''' </summary>
    Private Efn() As String = {}
    Private Esz() As Integer = {}
    Private Emx() As Integer = {}
    Private Ept() As String = {}
    ' ===============================================================
    '     圧縮ファイルの解凍状況ダイアログ
    ' ===============================================================
    Dim _logFilePath As String = "" '呼び出し元(Form1)での指定 
    ''' <summary>
    ''' Set by the catch in DotNetZipExtract and read after the worker ends to choose between
    ''' logging the results and setting Form1.swX.
    ''' </summary>
    Dim ExtractFailedSW As Boolean = False
    ' ===============================================================
    '    展開状況ダイアログの初期設定
    ' ===============================================================
    Private Sub DialogExtract_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Row 0 uses the designer's controls, wrapped into one-element arrays so MyNewLine can
        ' append rows from index 1 onward with ReDim Preserve.
        Dim myRStyle As New RowStyle(SizeType.Absolute, 20)
        TableLayoutPanel1.RowStyles(0) = myRStyle
        Label_Ls = New Label() {Label_L000}
        ProgressBars = New ProgressBar() {ProgressBar000}
        Label_Rs = New Label() {Label_R000}
        ' ==============================
        Label_Ls(0).Text = ""
        Label_Ls(0).Font = System.Windows.Forms.SystemInformation.MenuFont
        CType(ProgressBars(0), ProgressBar).Value = 0
        Label_Rs(0).Text = ""
        Label_Rs(0).Font = System.Windows.Forms.SystemInformation.MenuFont
        Dim myf = New System.Drawing.Font(System.Windows.Forms.SystemInformation.MenuFont.Name, 9.0, FontStyle.Bold)
        Label1.Font = myf
        Label1.Text = vbCrLf & "　　展開処理を準備しています。。。"
        ' ログファイル出力
        _logFilePath = Form1.myLogFilePath
        ' ===============================
    End Sub
    Private Sub DialogExtract_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The timer starts before the worker so rows are drawn while extraction runs; the failure
        ' flag is cleared before work begins because only the worker sets it.
        BackgroundWorker1.WorkerReportsProgress = True
        Timer1.Start()
        ExtractFailedSW = False
        BackgroundWorker1.RunWorkerAsync()
    End Sub
    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ' ====================================
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        ' The caller must put the archive path in Me.Tag and the destination folder in Panel1.Tag
        ' before showing the dialog.
        Zpf = Me.Tag.ToString
        exP = Panel1.Tag.ToString
        Dim ofp As New IO.FileInfo(Zpf)
        ' For example, a 1,572,864-byte archive gives "1,572,864 bytes (≒ 1,536.00 KB ≒ 1.50 MB)".
        Zsz = ofp.Length.ToString("#,0") & " bytes (≒ " & Format(ofp.Length / 1024, "#,0.00") & " KB ≒ " & Format(ofp.Length / 1024 / 1024, "#,0.00") & " MB)"
        ' ExtractAll runs synchronously here, so zip_ExtractProgress is raised on this worker
        ' thread and must not touch controls.
        DotNetZipExtract(Zpf, exP)
    End Sub
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Runs on the UI thread. The timer is stopped and CMPLT set first so no tick overlaps the
        ' final pass; the loop then completes every row the timer had not reached.
        Timer1.Stop()
        Timer1.Enabled = False
        CMPLT = True
        If idx > idz Then
            For i = idz To idx - 1
                CompleteZLine(i)
                MyNewLine(i + 1)
            Next
        End If
        If Not ExtractFailedSW Then
            Dim cntF As Integer = 0
            Dim cntD As Integer = 0
            ' ログ出力
            For i = 0 To Label_Ls.Length - 1
                ' Each row's left label text, including its "# n" prefix, is logged with the bar
                ' value, which is 0 for folders; names ending in "/" count as folders and the rest
                ' as files.
                ExLogLineOut(Label_Ls(i).Text & " (" & CType(ProgressBars(i), ProgressBar).Value.ToString & " byte) を展開しました。", False)
                If Label_Ls(i).Text.EndsWith("/") Then
                    cntD += 1
                Else
                    cntF += 1
                End If
            Next
            Form1.exFDcnt = cntD
            Form1.exFLcnt = cntF
        Else
            Form1.swX = True
        End If
        Me.Close()
        Me.Dispose()
    End Sub
    ' 処理状況ログ テキスト出力
    Private Sub ExLogLineOut(ByVal LogTxt As String, ByVal sw As Boolean)
        ' sw True replaces the log file with this line; False appends to it.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("UTF-8")
        If sw Then
            IO.File.WriteAllText(_logFilePath, LogTxt & vbCrLf, enc)
        Else
            IO.File.AppendAllText(_logFilePath, LogTxt & vbCrLf, enc)
        End If
    End Sub

    ' DotNetZip サードパーティー製ライブラリーで解凍を行う
    Private Sub DotNetZipExtract(InsP As String, tDir As String)
        Dim MS As New System.IO.MemoryStream()
        Dim SW As New System.IO.StreamWriter(MS)
        ' Library status messages go to the in-memory writer.
        Dim readOpt As New Ionic.Zip.ReadOptions With {
                .StatusMessageWriter = SW
            }
        ' Only archives whose path contains ApDevaSiddham150 read entry names with code page 932
        ' (Shift_JIS); all others use the library's default.
        If InsP.Contains("ApDevaSiddham150") Then
            readOpt.Encoding = System.Text.Encoding.GetEncoding(932)
        End If
        ' swX is cleared here and set again only by RunWorkerCompleted after a failure.
        Form1.swX = False
        Try
            ' cf. http://dotnetzip.codeplex.com/wikipage?title=CS-Examples
            Using zip1 As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(InsP, readOpt)
                AddHandler zip1.ExtractProgress, AddressOf zip_ExtractProgress
                ' Existing files in the destination are overwritten without prompting.
                zip1.ExtractAll(tDir, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
            End Using
        Catch ex As Exception
            Dim fNam As String = System.IO.Path.GetFileName(InsP)
            MessageBox.Show("圧縮ファイル [" & fNam & "]" & vbCrLf & "の展開ができませんでした。" & vbCrLf & vbCrLf _
            & "このファイルは提供元が提供方針を変更したか" & vbCrLf _
            & "[DotNetZip] では非対応となっている可能性があります。" & vbCrLf & vbCrLf _
            & "対象のファイル名はメモするなどして" & vbCrLf _
            & "手作業でのダウンロード ～ インストールをお勧めします。",
            "解凍できないファイルです",
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Any exception from reading or extracting lands here; the flag makes
            ' RunWorkerCompleted skip logging and report the failure to Form1.
            ExtractFailedSW = True
        End Try
    End Sub
    Private Sub zip_ExtractProgress(ByVal sender As Object, ByVal e As Ionic.Zip.ExtractProgressEventArgs)
        Dim fNam As String
        ' Only three event types are handled. Each entry raises its before, bytes-written and
        ' after events in that order, with idx pointing at it throughout.
        If e.EventType = Ionic.Zip.ZipProgressEventType.Extracting_BeforeExtractEntry Then
            DOING = False
            fNam = e.CurrentEntry.FileName
            If fNam.EndsWith("/") Then
                ' Folder entries keep only their last segment with a leading slash: "a/b/c/"
                ' becomes "/c/", while a top-level "c/" stays "c/".
                Dim ziz As String = fNam.Substring(0, fNam.Length - 1)
                If ziz.Contains("/") Then
                    Dim lpc As Integer = ziz.LastIndexOf("/")
                    fNam = ziz.Substring(lpc, ziz.Length - lpc) & "/"
                End If
            Else
                ' Files keep only their name, e.g. "a/b/x.txt" becomes "x.txt".
                fNam = System.IO.Path.GetFileName(fNam)
            End If
            ' Growing all four arrays to idx + 1 makes Efn.Length exceed idx by one while this
            ' entry runs.
            ReDim Preserve Efn(idx), Esz(idx), Emx(idx), Ept(idx)
            Efn(idx) = fNam
            ' Byte counts are narrowed with CInt, so they must fit in an Integer.
            Esz(idx) = CInt(e.BytesTransferred)
            Emx(idx) = CInt(e.TotalBytesToTransfer)
            Ept(idx) = ""
            Lb1 = "[ " & System.IO.Path.GetFileName(Zpf) & " ]　" & Zsz & "　を" & vbCrLf & exP & "  へ 展開中。。。" & vbCrLf & "# " & (idx + 1).ToString & "　" & Efn(idx) & "　の処理を開始しました。"
        ElseIf e.EventType = Ionic.Zip.ZipProgressEventType.Extracting_EntryBytesWritten Then
            DOING = True
            Esz(idx) = CInt(e.BytesTransferred)
            Emx(idx) = CInt(e.TotalBytesToTransfer)
            Lb1 = "[ " & System.IO.Path.GetFileName(Zpf) & " ]　" & Zsz & "　を" & vbCrLf & exP & "  へ 展開中。。。" & vbCrLf & "# " & (idx + 1).ToString & "　" & Efn(idx) & "　( " & Emx(idx).ToString("#,0") & " bytes)　を処理中。。。"
        ElseIf e.EventType = Ionic.Zip.ZipProgressEventType.Extracting_AfterExtractEntry Then
            DOING = False
            ' The entry is shown as fully written once it ends.
            Esz(idx) = Emx(idx)
            Lb1 = "[ " & System.IO.Path.GetFileName(Zpf) & " ]　" & Zsz & "　を" & vbCrLf & exP & "  へ 展開中。。。" & vbCrLf & "# " & (idx + 1).ToString & "　" & Efn(idx) & "　( " & Emx(idx).ToString("#,0") & " bytes)　の処理が終了しました。"
            Dim jfn As String = Efn(idx)
            ' nameの一致するファイルが処理中ファイルを特定
            Dim Flist As String() = System.IO.Directory.GetFiles(exP, "*", System.IO.SearchOption.AllDirectories)
            For i = 0 To Flist.Length - 1
                If Flist(i).Contains(jfn) Then
                    Ept(idx) = Flist(i)
                    Exit For
                End If
            Next
            ' Advancing idx marks this entry complete for the timer.
            idx = idx + 1
        End If
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' idx is copied first because the worker thread may advance it during this tick; the copy
        ' keeps the loop bound fixed.
        Dim iix As Integer = idx
        If CMPLT Then Exit Sub
        If Efn.Length = 0 Then Exit Sub
        If iix > idz Then
            For i = idz To iix - 1
                CompleteZLine(i)
                MyNewLine(i + 1)
            Next
            ' idz is the last row built. When MyNewLine could not build the next row (its entry had
            ' not started), a later tick completes this row again and then builds that one.
            idz = Label_Ls.Length - 1
        End If
        Label1.Text = Lb1
        If (idx = Efn.Length) And DOING Then
            Label_Ls(idx).Text = "# " & (idx + 1).ToString & "　" & Efn(idx)
            CType(ProgressBars(idx), ProgressBar).Maximum = Emx(idx)
            CType(ProgressBars(idx), ProgressBar).Value = Esz(idx)
            Label_Rs(idx).Text = Esz(idx).ToString("#,0") & "/" & Emx(idx).ToString("#,0")
            Me.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Writes the final name and byte counts into row iz and, for files whose path was found, adds
    ''' the file's associated icon.
    ''' </summary>
    Private Sub CompleteZLine(ByVal iz As Integer)
        Label_Ls(iz).Text = "# " & (iz + 1).ToString & "　" & Efn(iz)
        If Efn(iz).EndsWith("/") Then
            CType(ProgressBars(iz), ProgressBar).Value = 0
            Label_Rs(iz).Text = "0/0"
        Else
            ' Maximum is set before Value because a ProgressBar rejects a Value above its Maximum.
            CType(ProgressBars(iz), ProgressBar).Maximum = Emx(iz)
            CType(ProgressBars(iz), ProgressBar).Value = Esz(iz)
            Label_Rs(iz).Text = CType(ProgressBars(iz), ProgressBar).Value.ToString("#,0") & "/" & CType(ProgressBars(iz), ProgressBar).Maximum.ToString("#,0")
        End If
        Me.Refresh()
        If Not Efn(iz).EndsWith("/") Then
            If Not (Ept(iz) = "") Then
                ' The icon is drawn at 20 x 20 into a bitmap of the icon's own size; a 32 x 32
                ' icon gives a 32 x 32 bitmap holding a 20 x 20 picture, shown at the label's
                ' top-left while its text stays right-aligned.
                Dim icon As System.Drawing.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Ept(iz))
                Dim bmp As New Bitmap(icon.Width, icon.Height)
                Dim g As Graphics = Graphics.FromImage(bmp)
                Dim image As Image = icon.ToBitmap
                g.InterpolationMode = Drawing2D.InterpolationMode.Low
                g.DrawImage(image, 0, 0, 20, 20)
                image.Dispose()
                g.Dispose()
                Label_Rs(iz).ImageAlign = ContentAlignment.TopLeft
                Label_Rs(iz).Image = bmp
                Me.Refresh()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Adds row ix, registers its controls in the row arrays and fills them from entry ix. The
    ''' first check skips the row while entry ix has not started (a later tick retries); the second
    ''' skips it after completion, when no entry ix will follow.
    ''' </summary>
    Private Sub MyNewLine(ByVal ix As Integer)
        If (ix = Efn.Length) And (ix = idx) Then Exit Sub
        If (ix = idx) And CMPLT Then Exit Sub
        Me.TableLayoutPanel1.RowCount = ix + 1
        Dim myRStyle As New RowStyle(SizeType.Absolute, 20)
        ' When fewer styles exist than rows, AutoSize styles pad up to index ix so the fixed
        ' 20-pixel style lands exactly at ix.
        If Me.TableLayoutPanel1.RowStyles.Count > ix Then
            TableLayoutPanel1.RowStyles(ix) = myRStyle
        Else
            While TableLayoutPanel1.RowStyles.Count < ix
                TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.AutoSize))
            End While
            TableLayoutPanel1.RowStyles.Add(myRStyle)
        End If
        ' Names follow the designer pattern; row 5 gets Label_L005, ProgressBar005 and Label_R005.
        Dim WLabel_L As New Label With {.Name = String.Format("Label_L{0:000}", ix)}
        Dim WLabel_R As New Label With {.Name = String.Format("Label_R{0:000}", ix)}
        Dim WProgBar = New ProgressBar With {.Name = String.Format("ProgressBar{0:000}", ix)}
        ' ------------
        ReDim Preserve Label_Ls(ix)
        Label_Ls(ix) = WLabel_L
        ReDim Preserve Label_Rs(ix)
        Label_Rs(ix) = WLabel_R
        ReDim Preserve ProgressBars(ix)
        ProgressBars(ix) = WProgBar
        Me.TableLayoutPanel1.Controls.Add(WLabel_L, 0, ix)
        Me.TableLayoutPanel1.Controls.Add(WProgBar, 1, ix)
        Me.TableLayoutPanel1.Controls.Add(WLabel_R, 2, ix)
        ' ------------------------------------
        WLabel_L.Dock = DockStyle.Fill
        WProgBar.Dock = DockStyle.Fill
        WLabel_R.Dock = DockStyle.Fill
        WLabel_L.TextAlign = ContentAlignment.MiddleLeft
        WLabel_L.Font = System.Windows.Forms.SystemInformation.MenuFont
        WLabel_R.TextAlign = ContentAlignment.MiddleRight
        WLabel_R.Font = System.Windows.Forms.SystemInformation.MenuFont
        ' --------
        Label_Ls(ix).Text = "# " & (ix + 1).ToString & "　" & Efn(ix)
        ' Maximum again comes before Value so the bar accepts the byte count.
        CType(ProgressBars(ix), ProgressBar).Maximum = Emx(ix)
        CType(ProgressBars(ix), ProgressBar).Value = Esz(ix)
        Label_Rs(ix).Text = Esz(ix).ToString("#,0") & "/" & Emx(ix).ToString("#,0")
        ' Scrolling keeps the newest row visible as the list grows.
        Me.Panel1.ScrollControlIntoView(Label_Ls(ix))
        Me.Refresh()
        ' --------
    End Sub
End Class
